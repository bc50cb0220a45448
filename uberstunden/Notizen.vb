' Edits the notes of one overtime row in its own window, with oFrm1 and hitt set from outside
' before the form loads. Load fills the table and selects row hitt. The save button copies the
' text back to the owner and writes the dataset to the database. Text can also be loaded from or
' saved to a plain text file. On close, the window's size and position go to settings and the
' owner is called back.
Imports System.Drawing.Drawing2D

Public Class Notizen
    ''' <summary>
    ''' Button3 and FormClosed use this without a null check, so it must be set before they run; the
    ''' navigator handler skips its work while it is Nothing.
    ''' </summary>
    Friend oFrm1 As Stunden
    ''' <summary>
    ''' Row position shared by the binding source and the owner's grid; read in Load and updated
    ''' after saving or navigating.
    ''' </summary>
    Friend hitt As Integer
    Private Sub SetBackgroundHatchBrush(ByVal e As System.Windows.Forms.PaintEventArgs, _
            ByVal Style As _
            System.Drawing.Drawing2D.HatchStyle, _
            ByVal ForeColor As System.Drawing.Color, _
            ByVal BackColor As System.Drawing.Color)

        ' Fills from the origin a rectangle the size of the form's client area; the painted
        ' control's Graphics clips it to that control's bounds, and Using disposes the brush
        ' afterwards.
        With e.Graphics()
            Dim nW As Integer = Me.ClientRectangle.Width
            Dim nH As Integer = Me.ClientRectangle.Height

            Using hBrush As Brush = _
            New System.Drawing.Drawing2D.HatchBrush(Style, _
            ForeColor, BackColor)

                ' Draw a rectangle and fill it with the brush.
                .FillRectangle(hBrush, 0, 0, nW, nH)

            End Using

        End With
    End Sub

    ''' <summary>
    ''' Mono leaves ContainerControl.Validate empty. ValidateChildren does its work, so the notes
    ''' box reaches its row before Tabelle speichern saves.
    ''' </summary>
    Private Shadows Function Validate() As Boolean
        Return ValidateChildren()
    End Function

    Private Sub Notizen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stored so that the next Load restores the same size and position.
        My.Settings.FormsizeNot = Me.Size
        My.Settings.FormPositionNot = Me.Location
        oFrm1.einschalten(True)
        oFrm1.allakt()
    End Sub

    Private Sub notizen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = My.Settings.FormsizeNot
        Me.Location = My.Settings.FormPositionNot
        ' The table is filled first so that setting Position refers to a loaded row.
        Me.ÜberstundenTableAdapter.Fill(Me._MyDatabase_1DataSet.überstunden)
        Me.ÜberstundenBindingSource.Position = hitt
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Inhalt As String = ""
        Dim txt As String = ""
        With OpenFileDialog1
            .Filter = "Text(*.txt)|*.txt| Texte (*.txt; *doc)|*.txt;*.doc| Alle Dateien (*.*)|*.*"
            .FilterIndex = 2
            .Title = "Wählen Sie eine Datei zum Öffnen aus"
            ' Clearing FileName means a cancelled dialog leaves it empty, which the check below
            ' treats as no selection.
            .FileName = ""
            .ShowDialog()
        End With
        If OpenFileDialog1.FileName <> "" Then
            Try
                ' File number 1 is released in Finally even when reading fails; every line gets
                ' CrLf appended, so the text always ends with a line break.
                FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
                Do While Not EOF(1)
                    txt = LineInput(1)
                    Inhalt = Inhalt & txt & vbCrLf
                Loop
                Me.ExtendedRichTextBox1.Text = Inhalt
            Catch
                MsgBox("Fehler beim Öffnen der Datei.")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dlgsave As New SaveFileDialog
        With dlgsave
            .InitialDirectory = Application.StartupPath
            .Filter = "Textdateien (*.txt)|*.txt"
            .Title = "Text-File"
            .ShowDialog()
            Try
                If .FileName <> "" Then
                    ' Output mode creates or overwrites the file, and PrintLine writes the whole
                    ' text followed by a line end.
                    FileOpen(1, .FileName, OpenMode.Output)
                    PrintLine(1, Me.ExtendedRichTextBox1.Text)
                    FileClose(1)
                    MsgBox("Es wird gespeichert unter: " & .FileName)
                Else
                    MsgBox("Abbruch")
                End If
            Catch ex As Exception
                FileClose(1)
                MessageBox.Show(ex.Message)
            End Try
        End With
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Validate and EndEdit commit the bound controls' edits into the dataset before UpdateAll
        ' writes it; the owner then saves, and its grid cell for the current row is marked red.
        oFrm1.NotizenTextBox.Text = Me.ExtendedRichTextBox1.Text
        Me.Validate()
        Me.ÜberstundenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_1DataSet)
        oFrm1.Tabspeichern()
        hitt = Me.ÜberstundenBindingSource.Position
        ' The binding source position is used directly as the grid row index, so both must list
        ' rows in the same order; position 3 marks grid cell (7, 3).
        oFrm1.ÜberstundenDataGridView.CurrentCell = oFrm1.ÜberstundenDataGridView(7, hitt)
        With oFrm1.ÜberstundenDataGridView.CurrentCell.Style
            .BackColor = Color.Red
            .ForeColor = Color.White
        End With
    End Sub

    Private Sub ÜberstundenBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles ÜberstundenBindingNavigator.RefreshItems
        If IsNothing(oFrm1) = False Then
            Try
                ' Only while the owner's menu item is unchecked, the old current cell is reset to
                ' black on white, hitt follows the navigator, and the new cell is marked white on
                ' black.
                If oFrm1.NotizenToolStripMenuItem1.CheckState = CheckState.Unchecked Then
                    With oFrm1.ÜberstundenDataGridView.CurrentCell.Style
                        .BackColor = Color.White
                        .ForeColor = Color.Black
                    End With
                    hitt = Me.ÜberstundenBindingSource.Position
                    oFrm1.ÜberstundenDataGridView.CurrentCell = oFrm1.ÜberstundenDataGridView(7, hitt)
                    oFrm1.ÜberstundenDataGridView.SelectionMode = DataGridViewSelectionMode.CellSelect
                    With oFrm1.ÜberstundenDataGridView.CurrentCell.Style
                        .BackColor = Color.Black
                        .ForeColor = Color.White
                    End With

                End If
            Catch ex As Exception
                ' Errors such as the owner grid having no current cell are shown, not raised.
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ExtendedRichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtendedRichTextBox1.TextChanged
        ' The box's MaxLength is 999; 120 characters typed leaves 879.
        Label1.Text = "Noch " & ExtendedRichTextBox1.MaxLength - ExtendedRichTextBox1.Text.Length & "  freie Zeichen"

    End Sub

    Private Sub MonatLabel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MonatLabel1.Paint
        ' Draws a 50 percent hatch in the control colour over a transparent background on every
        ' repaint of the label.
        SetBackgroundHatchBrush(e, HatchStyle.Percent50, SystemColors.Control, Color.Transparent)
    End Sub
End Class
