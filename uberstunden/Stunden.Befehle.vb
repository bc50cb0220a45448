Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class Stunden

    '---------------------------------Start und Einstellungen---------------------------------

    'Größe und Position vom letzten Schließen wiederherstellen
    Private Sub setttings()
        'Menü und Leisten in der Schrift des Fensters: Mono nimmt sonst 11 Punkt, das Menü verdeckt
        'die Monatsauswahl und die Suchfelder rutschen aus ihren Leisten
        For Each leiste As ToolStrip In {MenuStrip1, BindingNavigator1, DatumToolStrip1, NotizenToolStrip, Datum1ToolStrip, KwToolStrip, StundenabfragToolStrip}
            leiste.Font = Me.Font
        Next
        'Mono misst leere Suchfelder in den Leisten mit der Breite 0
        For Each feld As ToolStripTextBox In {WochentagToolStripTextBox, NotizenToolStripTextBox, DatumToolStripTextBox, KWToolStripTextBox}
            feld.TextBox.MinimumSize = New Size(80, 0)
        Next
        'Mono gibt gebundenen Spalten keinen ValueType; DataGridView_ExportTXT richtet sich danach
        For Each spalte As DataGridViewColumn In ÜberstundenDataGridView.Columns
            If spalte.DataPropertyName <> "" Then spalte.ValueType = _MyDatabase_1DataSet.überstunden.Columns(spalte.DataPropertyName).DataType
        Next
        If Not My.Settings.Formsize1.IsEmpty Then
            Me.StartPosition = FormStartPosition.Manual
            Me.Size = My.Settings.Formsize1
            Me.Location = My.Settings.Formposition1
        End If
    End Sub

    'Hauptfenster sperren, solange ein Dialog offen ist. Mono gibt ein Fenster, das in seinem Load gesperrt wird,
    'nie wieder für Maus und Tasten frei; darum gilt eine Sperre aus dem Load erst, wenn das Fenster gezeigt ist
    Dim gezeigt, gesperrt As Boolean

    Friend Sub einschalten(ByVal ein As Boolean)
        gesperrt = Not ein
        If gezeigt Then Me.Enabled = ein
    End Sub

    Private Sub Stunden_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        gezeigt = True
        einschalten(Not gesperrt)
    End Sub

    '---------------------------------Tabelle und Summen---------------------------------

    'Eine mit AddNew angefügte Zeile wird die aktuelle (Mono rückt die Position sonst nicht nach)
    Private Sub ÜberstundenBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ÜberstundenBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(ÜberstundenBindingSource(e.NewIndex), DataRowView).IsNew Then
            ÜberstundenBindingSource.Position = e.NewIndex
        End If
    End Sub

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

    'Nach dem Kalender wieder den Monat nummer anzeigen (bei 0 lädt Form2 danach selbst mit allakt)
    Friend Sub calreturn(ByVal nummer As Integer)
        If ComboBox1.SelectedIndex <> nummer Then
            ComboBox1.SelectedIndex = nummer
        ElseIf nummer > 0 Then
            ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
        End If
    End Sub

    'Tabelle in die Datenbank speichern
    Friend Sub Tabspeichern()
        Me.Validate()
        'Validate tut unter Mono nichts: eine in der Notizenbox getippte Notiz selbst in die Zeile schreiben
        If RichTextBox2.Modified Then RichTextBox2.DataBindings("Text").WriteValue()
        RichTextBox2.Modified = False
        Me.ÜberstundenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_1DataSet)
        'Beide Notizenfelder zeigen danach die gespeicherte Notiz (Mono frischt gebundene Felder sonst nicht auf)
        Me.ÜberstundenBindingSource.CurrencyManager.Refresh()
    End Sub

    'Was Form2 in die Felder geschrieben hat in die aktuelle Zeile übernehmen und speichern
    Friend Sub formTabspeichern()
        For Each feld As Control In {KwTextBox, MonatTextBox, DatumTextBox, WochentagTextBox, ÜberstundenTextBox, ArbeitzeitTextBox, _
                                     NotizenTextBox, Zahl4TextBox, Zahl1Label1, Zahl3Label2, Label17}
            feld.DataBindings("Text").WriteValue()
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

    '---------------------------------Suchen, Aktualisieren, Speichern, Löschen---------------------------------

    'Suche nach Wochentag
    Private Sub DatumToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatumToolStripButton1.Click
        Dim wochentag As String = WochentagToolStripTextBox.Text
        Me.ÜberstundenTableAdapter.datum(Me._MyDatabase_1DataSet.überstunden, wochentag)
        summen(CInt(Me.ÜberstundenTableAdapter.allestunddatum(wochentag)), Me.ÜberstundenTableAdapter.stundDatum(wochentag).GetValueOrDefault, TextBox2, TextBox5, TextBox1)
    End Sub

    'Suche nach Datum (01.01.2008)
    Private Sub Datum1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Datum1ToolStripButton.Click
        Dim datum As Date = CDate(DatumToolStripTextBox.Text)
        Me.ÜberstundenTableAdapter.Datum1(Me._MyDatabase_1DataSet.überstunden, datum)
        summen(Me.ÜberstundenTableAdapter.allestundDatum1(datum).GetValueOrDefault, spaltensumme("Zahl1"), TextBox2, TextBox5, TextBox1)
    End Sub

    'Suche nach Kalenderwoche
    Private Sub KwToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KwToolStripButton.Click
        Dim kw As String = KWToolStripTextBox.Text
        Me.ÜberstundenTableAdapter.Kw(Me._MyDatabase_1DataSet.überstunden, kw)
        summen(CInt(Me.ÜberstundenTableAdapter.allestundKW(kw)), Me.ÜberstundenTableAdapter.stundKW(kw).GetValueOrDefault, TextBox2, TextBox5, TextBox1)
    End Sub

    'Suche nach einem Stück der Notizen
    Private Sub NotizenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotizenToolStripButton.Click
        Dim notiz As String = "%" & NotizenToolStripTextBox.Text & "%"
        Me.ÜberstundenTableAdapter.Notizen(Me._MyDatabase_1DataSet.überstunden, notiz)
        summen(Me.ÜberstundenTableAdapter.allestundNotizen(notiz).GetValueOrDefault, Me.ÜberstundenTableAdapter.stundNotizen(notiz).GetValueOrDefault, TextBox2, TextBox5, TextBox1)
    End Sub

    'Alle Tage mit Überstunden
    Private Sub StundenabfragToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StundenabfragToolStripButton.Click
        Me.ÜberstundenTableAdapter.stundenabfrag(Me._MyDatabase_1DataSet.überstunden)
        summen(spaltensumme("Zahl3"), spaltensumme("Zahl1"), TextBox2, TextBox5, TextBox1)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        allakt()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, SpeichernToolStripButton1.Click, ToolStripMenuItem1.Click
        Tabspeichern()
    End Sub

    'Zelle löschen: die aktuelle Zeile
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ÜberstundenBindingSource.RemoveCurrent()
    End Sub

    'Mono markiert beim Rechtsklick nur noch die Zeile unter dem Zeiger, bevor das Kontextmenü aufgeht: darum hier
    'die Zeilen aller markierten Zellen merken (ganze Zeilen, oder einzelne Zellen, seit das Notizenfenster offen war)
    Dim markiert As New List(Of DataRow)

    Private Sub ÜberstundenDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ÜberstundenDataGridView.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            markiert = ÜberstundenDataGridView.SelectedCells.Cast(Of DataGridViewCell).Select(Function(zelle) CType(zelle.OwningRow.DataBoundItem, DataRowView).Row).Distinct.ToList
        End If
    End Sub

    'markierte Zellen löschen: alle Zeilen mit markierten Zellen
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        For Each zeile As DataRow In markiert
            zeile.Delete()
        Next
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    '---------------------------------Notizenbox, Notizendateien, Notizenfenster---------------------------------

    'Notizenbox in die aktuelle Zeile übernehmen und speichern
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RichTextBox2.DataBindings("Text").WriteValue()
        Tabspeichern()
    End Sub

    Private Sub RückgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RückgToolStripMenuItem.Click
        RichTextBox2.Undo()
    End Sub

    Private Sub AuschneidenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuschneidenToolStripMenuItem.Click
        RichTextBox2.Cut()
    End Sub

    Private Sub ZwischenablageKopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZwischenablageKopierenToolStripMenuItem.Click
        RichTextBox2.Copy()
    End Sub

    Private Sub ZwischenablageEinfügenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZwischenablageEinfügenToolStripMenuItem.Click
        RichTextBox2.Paste()
    End Sub

    Private Sub ZwischenablageMarkierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZwischenablageMarkierenToolStripMenuItem.Click
        RichTextBox2.SelectAll()
    End Sub

    Private Sub LöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LöschenToolStripMenuItem.Click
        RichTextBox2.SelectedText = ""
    End Sub

    'Dateidialog mit diesem Filter und leerem Namen zeigen; True, wenn eine Datei gewählt wurde
    Private Function dateiGewählt(ByVal dialog As FileDialog, ByVal filter As String) As Boolean
        dialog.Filter = filter
        dialog.FileName = ""
        Return dialog.ShowDialog() = Windows.Forms.DialogResult.OK
    End Function

    'Textdatei als Notiz der aktuellen Zeile laden
    Private Sub NotizenLadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotizenLadenToolStripMenuItem.Click
        If dateiGewählt(OpenFileDialog1, "Textdateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*") Then
            RichTextBox2.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
            RichTextBox2.DataBindings("Text").WriteValue()
        End If
    End Sub

    'Notiz der aktuellen Zeile als Textdatei speichern
    Private Sub NotizenSpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotizenSpeichernToolStripMenuItem.Click
        If dateiGewählt(SaveFileDialog1, "Textdateien (*.txt)|*.txt") Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, RichTextBox2.Text, False)
        End If
    End Sub

    Private Sub NotizenFensterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotizenFensterToolStripMenuItem.Click
        notiz = New Notizen
        notiz.hitt = ÜberstundenBindingSource.Position
        einschalten(False)
        notiz.Show()
        notiz.oFrm1 = Me    'erst nach dem Laden, wie bei Dialog1
    End Sub

    '---------------------------------Exportieren---------------------------------

    Private Sub AlscsvSpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlscsvSpeichernToolStripMenuItem.Click
        If dateiGewählt(SaveFileDialog1, "CSV-Dateien (*.csv)|*.csv") Then
            DataGridView_ExportTXT(ÜberstundenDataGridView, SaveFileDialog1.FileName)
        End If
    End Sub

    'Die sichtbaren Spalten des Grids als Tabelle in eine PDF-Datei
    Private Sub AlspdfSpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlspdfSpeichernToolStripMenuItem.Click
        If Not dateiGewählt(SaveFileDialog1, "PDF-Dateien (*.pdf)|*.pdf") Then Exit Sub
        Dim spalten = ÜberstundenDataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(spalte) spalte.Visible).ToList
        Dim schrift As iTextSharp.text.Font = FontFactory.GetFont(FontFactory.HELVETICA, 8)
        Dim fett As iTextSharp.text.Font = FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 8)
        Dim tabelle As New PdfPTable(spalten.Count)
        tabelle.WidthPercentage = 100
        tabelle.HeaderRows = 1
        For Each spalte In spalten
            tabelle.AddCell(New Phrase(spalte.HeaderText, fett))
        Next
        For Each zeile As DataGridViewRow In ÜberstundenDataGridView.Rows
            For Each spalte In spalten
                tabelle.AddCell(New Phrase(CStr(zeile.Cells(spalte.Index).FormattedValue), schrift))
            Next
        Next
        Using datei As New IO.FileStream(SaveFileDialog1.FileName, IO.FileMode.Create)
            Dim dokument As New Document(PageSize.A4.Rotate(), 20, 20, 20, 20)
            PdfWriter.GetInstance(dokument, datei)
            dokument.Open()
            dokument.Add(tabelle)
            dokument.Close()
        End Using
    End Sub

    '---------------------------------Optionen, Spalten, About---------------------------------

    'Arbeitszeiten einstellen
    Private Sub ZeitenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZeitenToolStripMenuItem.Click
        einschalten(False)
        Form3 = New Dialog1
        Form3.oFrm1 = Me
        Form3.Show()
    End Sub

    Private Sub FarbeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FarbeToolStripMenuItem1.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FarbLabel1.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub AusblendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusblendenToolStripMenuItem.Click
        Opti = New Optionen
        Opti.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        about = New AboutBox1
        about.ShowDialog()
    End Sub

    'Spalte ein- oder ausblenden; die Einträge stehen in der Reihenfolge der Spalten 1 bis 7
    Private Sub MonatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonatToolStripMenuItem.Click, _
            DatumToolStripMenuItem.Click, WochentagToolStripMenuItem.Click, ArbeitzeitToolStripMenuItem.Click, PauseToolStripMenuItem.Click, _
            ÜberstundenToolStripMenuItem.Click, NotizenToolStripMenuItem1.Click
        Dim spalte As DataGridViewColumn = spaltevon(sender)
        spalte.Visible = Not spalte.Visible
        spaltenanzeige(sender)
    End Sub

    Private Sub AusblendenToolStripMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusblendenToolStripMenu.Click
        For Each eintrag As ToolStripMenuItem In AusblendenToolStripMenu.DropDownItems
            spaltenanzeige(eintrag)
        Next
    End Sub

    Private Function spaltevon(ByVal eintrag As ToolStripMenuItem) As DataGridViewColumn
        Return ÜberstundenDataGridView.Columns(AusblendenToolStripMenu.DropDownItems.IndexOf(eintrag) + 1)
    End Function

    'Haken und rote Flagge: Spalte ausgeblendet; grüne Flagge: Spalte angezeigt
    Private Sub spaltenanzeige(ByVal eintrag As ToolStripMenuItem)
        eintrag.Checked = Not spaltevon(eintrag).Visible
        eintrag.Image = If(eintrag.Checked, My.Resources.flag_red, My.Resources.flag_green)
    End Sub

End Class
