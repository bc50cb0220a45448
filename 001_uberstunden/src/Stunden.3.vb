Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class Stunden

    '---------------------------------Start und Einstellungen---------------------------------

    'Größe und Position vom letzten Schließen wiederherstellen
    Private Sub setttings()
        oFrm1 = Me      'für DataGridView_ExportTXT im Module1
        MenuStrip1.Font = Me.Font       'sonst reicht das Menü unter Mono über die Monatsauswahl
        If Not My.Settings.Formsize1.IsEmpty Then
            Me.Size = My.Settings.Formsize1
            Me.Location = My.Settings.Formposition1
        End If
    End Sub

    'Hauptfenster sperren, solange ein Dialog offen ist
    Friend Sub einschalten(ByVal ein As Boolean)
        Me.Enabled = ein
    End Sub

    '---------------------------------Tabelle und Summen---------------------------------

    'Alle Zeilen laden und die Summen der ganzen Tabelle anzeigen
    Friend Sub allakt()
        Me.ÜberstundenTableAdapter.Fill(Me._MyDatabase_1DataSet.überstunden)
        allst = CInt(Me.ÜberstundenTableAdapter.allestund())
        suma = CInt(Me.ÜberstundenTableAdapter.ScalarQuery())
        summen(allst, suma, TextBox3, TextBox6, TextBox4)
        summen(allst, suma, TextBox2, TextBox5, TextBox1)
    End Sub

    'Ist-, Soll- und Überstunden als Stunden aus den gespeicherten Minuten (Soll = Ist - Überstunden)
    Private Sub summen(ByVal ist As Integer, ByVal über As Integer, ByVal istBox As TextBox, ByVal sollBox As TextBox, ByVal überBox As TextBox)
        istBox.Text = Format(ist / 60, "0.00")
        sollBox.Text = Format((ist - über) / 60, "0.00")
        überBox.Text = Format(über / 60, "0.00")
    End Sub

    'Summe einer Spalte über die angezeigten Zeilen
    Private Function spaltensumme(ByVal spalte As String) As Integer
        Dim summe As Object = Me._MyDatabase_1DataSet.überstunden.Compute("Sum(" & spalte & ")", "")
        Return If(IsDBNull(summe), 0, CInt(summe))
    End Function

    'Monat wählen: 0 = alle Monate, sonst nur die Zeilen und Summen dieses Monats
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex = 0 Then
            allakt()
        Else
            Dim monat As String = ComboBox1.Text
            Me.ÜberstundenTableAdapter.monat(Me._MyDatabase_1DataSet.überstunden, monat)
            allsum = CInt(Me.ÜberstundenTableAdapter.allestundMonat(monat))
            suma = Me.ÜberstundenTableAdapter.stundMonat(monat).GetValueOrDefault
            summen(allsum, suma, TextBox2, TextBox5, TextBox1)
        End If
    End Sub

    'Nach dem Kalender wieder den Monat nummer anzeigen
    Friend Sub calreturn(ByVal nummer As Integer)
        If ComboBox1.SelectedIndex = nummer Then
            ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
        Else
            ComboBox1.SelectedIndex = nummer
        End If
    End Sub

    'Tabelle in die Datenbank speichern
    Friend Sub Tabspeichern()
        Me.Validate()
        Me.ÜberstundenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_1DataSet)
    End Sub

    'Was Form2 in die Felder geschrieben hat in die aktuelle Zeile übernehmen und speichern
    Friend Sub formTabspeichern()
        Dim felder() As Control = {KwTextBox, MonatTextBox, DatumTextBox, WochentagTextBox, ÜberstundenTextBox, ArbeitzeitTextBox, _
                                   NotizenTextBox, Zahl4TextBox, Zahl1Label1, Zahl3Label2, Label17}
        Dim texte() As String = felder.Select(Function(feld) feld.Text).ToArray()
        For i As Integer = 0 To felder.Length - 1
            felder(i).Text = texte(i)
            felder(i).DataBindings("Text").WriteValue()
        Next
        Tabspeichern()
    End Sub

    '---------------------------------Kalender---------------------------------

    'Kalender öffnen: Datum der aktuellen Zeile (sonst heute), alle geladenen Tage fett
    Friend Sub öffneform2()
        oFrm2 = New Form2
        oFrm2.oFrm1 = Me
        oFrm2.mcalDates = Today
        If ÜberstundenBindingSource.Current IsNot Nothing AndAlso Not IsDBNull(ÜberstundenBindingSource.Current("Datum")) Then
            oFrm2.mcalDates = ÜberstundenBindingSource.Current("Datum")
        End If
        oFrm2.combonummer = ComboBox1.SelectedIndex
        For Each zeile As DataRow In Me._MyDatabase_1DataSet.überstunden.Select()
            oFrm2.EMonthCalendar.AddBoldedDate(zeile("Datum"))
        Next
        einschalten(False)
        oFrm2.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, KalenderToolStripMenuItem.Click
        öffneform2()
    End Sub

    '---------------------------------Notizen---------------------------------

    'Notiz der angeklickten Zeile in der Notizenbox bearbeiten
    Private Sub editnot()
        RichTextBox2.Focus()
        RichTextBox2.SelectionStart = RichTextBox2.TextLength
    End Sub

End Class
