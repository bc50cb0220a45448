' Drives the main hours window. On load it calls setttings, points bank at MyDatabase.sdf and
' shows the file's dates and size, fills the month filter, shows today's week and time, and sorts
' the grid by its third column. If the update flag is false or mofr is blank, it calls
' einschalten(False) and opens Dialog1 as a setup dialog. On close it calls Tabspeichern and then
' stores the window size and position. Menu hovering mirrors item captions into SelectedItem, and
' grid clicks call editnot or öffneform2.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Windows.Forms.RichTextBoxStreamType
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class Stunden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' setttings runs first, so the My.Settings checks further down see whatever it has applied.
    ''' </summary>
    Private Sub Stunden_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setttings()

        'dieselbe Datei wie |DataDirectory| in meineBank: der DataDirectory-Ordner, sonst der Programmordner
        Dim Datenbank = My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.CombinePath(If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppDomain.CurrentDomain.BaseDirectory), "MyDatabase.sdf"))
        bank = Datenbank.FullName
        ' Length / 1024 is floating division with no rounding, so a 20480-byte file shows as 20 KB
        ' but a 20500-byte file shows as 20.01953125 KB.
        ToolStripStatusLabel2.Text = "Die Datenbank vom: " & Datenbank.CreationTime & " wurde zuletzt gespeichert am: " & Datenbank.LastWriteTime & "     Die Größe ist : " & Datenbank.Length / 1024 & " KB"

        combobild.ComboBox_AddPicture(Me, ComboBox1, PictureBox1)
        With ComboBox1.Items
            .Add("Alle Monate")
            .Add("Januar")
            .Add("Februar")
            .Add("März")
            .Add("April")
            .Add("Mai")
            .Add("Juni")
            .Add("Juli")
            .Add("August")
            .Add("September")
            .Add("Oktober")
            .Add("November")
            .Add("Dezember")
        End With
        ' Index 0 is "Alle Monate", so indices 1 to 12 line up with month numbers January to
        ' December.
        ComboBox1.SelectedIndex = 0
        Dim kalenderwoche As String = ""
        ' kalenderwoche starts empty, so the label shows no week text if testen leaves it unset.
        testen(kalenderwoche, zeit1)

        label6.Text = "Heute    " & kalenderwoche & "     " & zeit1

        ÜberstundenDataGridView.Sort(ÜberstundenDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)

        ' Or evaluates all three tests, and any one of them is enough: with update already True, a
        ' mofr value of "  :" still disables the form and opens the dialog.
        If My.MySettings.Default.update = False Or My.MySettings.Default.mofr = "" Or My.MySettings.Default.mofr = "  :" Then

            einschalten(False)

            Form3 = New Dialog1
            ' Show is modeless, so this handler goes on to upgrade and save the settings while the
            ' dialog is still open.
            Form3.Show()
            Form3.oFrm1 = Me
            ' Upgrade pulls settings from an earlier installed version; update is then set True
            ' and saved, so a later start skips this block unless mofr is still blank.
            My.MySettings.Default.Upgrade()
            My.MySettings.Default.update = True
            My.MySettings.Default.Save()

        End If

        ' With üStdlohn at 25, the label reads "(25%)".
        Label8.Text = "(" & My.MySettings.Default.üStdlohn & "%)"

    End Sub

    Private Sub Stunden_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Tabspeichern runs before the size and position are saved and before the form is
        ' disposed.
        Tabspeichern()

        With My.Settings
            .Formsize1 = Me.Size
            .FormPosition1 = Me.Location
            .Save()
        End With

        Me.Dispose()
    End Sub

    Private Sub MenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            KalenderToolStripMenuItem.MouseEnter, ExitToolStripMenuItem.MouseEnter, OptionenToolStripMenuItem.MouseEnter, _
            SpeichernToolStripMenuItem.MouseEnter, NotizenLadenToolStripMenuItem.MouseEnter, NotizenSpeichernToolStripMenuItem.MouseEnter, _
            ToolStripMenuItem4.MouseEnter, DateiToolStripMenuItem.MouseEnter, AlspdfSpeichernToolStripMenuItem.MouseEnter, _
            ZeitenToolStripMenuItem.MouseEnter, FarbeToolStripMenuItem1.MouseEnter, AlscsvSpeichernToolStripMenuItem.MouseEnter, _
            AboutToolStripMenuItem.MouseEnter, NotizenFensterToolStripMenuItem.MouseEnter, AusblendenToolStripMenuItem.MouseEnter, _
            AusblendenToolStripMenu.MouseEnter, MonatToolStripMenuItem.MouseEnter, DatumToolStripMenuItem.MouseEnter, _
            WochentagToolStripMenuItem.MouseEnter, ArbeitzeitToolStripMenuItem.MouseEnter, PauseToolStripMenuItem.MouseEnter, _
            ÜberstundenToolStripMenuItem.MouseEnter, NotizenToolStripMenuItem1.MouseEnter

        ' Every handled sender is a ToolStripMenuItem, so the cast holds; the caption stays in
        ' SelectedItem until MouseLeave clears it.
        SelectedItem.Text = CType(sender, System.Windows.Forms.ToolStripMenuItem).Text

    End Sub

    Private Sub MenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    KalenderToolStripMenuItem.MouseLeave, ExitToolStripMenuItem.MouseLeave, OptionenToolStripMenuItem.MouseLeave, _
    SpeichernToolStripMenuItem.MouseLeave, NotizenLadenToolStripMenuItem.MouseLeave, NotizenSpeichernToolStripMenuItem.MouseLeave, _
    ToolStripMenuItem4.MouseLeave, DateiToolStripMenuItem.MouseLeave, AlspdfSpeichernToolStripMenuItem.MouseLeave, _
    ZeitenToolStripMenuItem.MouseLeave, FarbeToolStripMenuItem1.MouseLeave, AlscsvSpeichernToolStripMenuItem.MouseLeave, _
    AboutToolStripMenuItem.MouseLeave, NotizenFensterToolStripMenuItem.MouseLeave, AusblendenToolStripMenuItem.MouseLeave, _
    AusblendenToolStripMenu.MouseLeave, MonatToolStripMenuItem.MouseLeave, DatumToolStripMenuItem.MouseLeave, _
    WochentagToolStripMenuItem.MouseLeave, ArbeitzeitToolStripMenuItem.MouseLeave, PauseToolStripMenuItem.MouseLeave, _
    ÜberstundenToolStripMenuItem.MouseLeave, NotizenToolStripMenuItem1.MouseLeave

        SelectedItem.Text = ("")

    End Sub
    Private Sub ÜberstundenDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ÜberstundenDataGridView.CellClick

        ' ColumnIndex is the column's collection index rather than its display position, so the
        ' check still finds the same column after the user drags columns into a new order.
        If ÜberstundenDataGridView.CurrentCell.ColumnIndex = 7 Then
            ÜberstundenDataGridView.AllowUserToOrderColumns = True
            editnot()
        End If
    End Sub

    'Mono meldet für Textzellen kein CellContentDoubleClick, nur CellDoubleClick; .NET meldet beide,
    'darum öffnet CellDoubleClick allein den Kalender einmal je Doppelklick
    Private Sub ÜberstundenDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ÜberstundenDataGridView.CellDoubleClick
        öffneform2()
    End Sub

End Class
