Imports uberstunden
Imports uberstunden._MyDatabase_1DataSetTableAdapters

'Der TableAdapter über den Ersatz für SQL Server Compact, Monate, Suchen, Aktualisieren, Speichern, Löschen
Public Class DatenTests

    ''' <summary>
    ''' One row goes through insert, update, refill and delete by way of
    ''' TableAdapterManager.UpdateAll, and each save is expected to touch exactly one row. The
    ''' refill checks that the date, the note and the Long in Zahl3 come back from the file
    ''' unchanged.
    ''' </summary>
    <Fact>
    Public Sub Adapter_fügt_ein_ändert_und_löscht()
        NeuerOrdner()
        Dim adapter As New überstundenTableAdapter
        Dim daten As New _MyDatabase_1DataSet
        Dim manager As New TableAdapterManager With {.überstundenTableAdapter = adapter}
        Dim zeile = daten.überstunden.NewRow()
        zeile("Datum") = New Date(2026, 5, 4)
        zeile("Notizen") = "neu"
        zeile("Zahl3") = 450L
        daten.überstunden.Rows.Add(zeile)
        Assert.Equal(1, manager.UpdateAll(daten))
        zeile("Notizen") = "geändert"
        Assert.Equal(1, manager.UpdateAll(daten))
        adapter.Fill(daten.überstunden)
        ' Rows(0) can only be the saved row, because the database holds just that one row at this
        ' point.
        Assert.Equal("geändert", daten.überstunden.Rows(0)("Notizen"))
        Assert.Equal(New Date(2026, 5, 4), daten.überstunden.Rows(0)("Datum"))
        Assert.Equal(450L, daten.überstunden.Rows(0)("Zahl3"))
        ' Delete only marks the row as deleted. The following UpdateAll sends the DELETE, and a
        ' Fill that adds 0 rows shows the table in the file is empty.
        daten.überstunden.Rows(0).Delete()
        Assert.Equal(1, manager.UpdateAll(daten))
        Assert.Equal(0, adapter.Fill(daten.überstunden))
    End Sub

    ''' <summary>
    ''' Index 3 of ComboBox1 is expected to show only March, and index 0 every row: 3 rows are
    ''' stored, and a fourth day is added through the calendar.
    ''' </summary>
    <Fact>
    Public Sub Monat_zeigt_seine_Zeilen_und_bleibt_nach_dem_Kalender()
        NeuerOrdner()
        Tag(New Date(2026, 3, 2), 465, 15)
        Tag(New Date(2026, 3, 3), 510, 60)
        Tag(New Date(2026, 4, 1), 450, 0)
        Dim fenster = HauptfensterZeigen()
        fenster.ComboBox1.SelectedIndex = 3
        Assert.Equal({"März", "März"}, Spalte(fenster, "Monat"))
        ' The sums are minutes over 60: TextBox2 (465+510)/60 = 16,25, TextBox1 (15+60)/60 = 1,25,
        ' TextBox5 their difference 15,00. TextBox3 counts all three rows, (465+510+450)/60 =
        ' 23,75.
        Assert.Equal("16,25", fenster.TextBox2.Text)
        Assert.Equal("15,00", fenster.TextBox5.Text)
        Assert.Equal("1,25", fenster.TextBox1.Text)
        Assert.Equal("23,75", fenster.TextBox3.Text)
        fenster.öffneform2()
        Application.DoEvents()
        fenster.oFrm2.EMonthCalendar.SetDate(New Date(2026, 3, 4))
        fenster.oFrm2.Button1.PerformClick()
        Application.DoEvents()
        ' Saving a day from the calendar must keep the month filter, so the grid now holds three
        ' March rows. TextBox2 rises to 23,75 = (465+510+450)/60, so the new 4 March is stored
        ' with 450 minutes.
        Assert.Equal(3, fenster.ComboBox1.SelectedIndex)
        Assert.Equal(3, Spalte(fenster, "Monat").Length)
        Assert.Equal("23,75", fenster.TextBox2.Text)
        fenster.ComboBox1.SelectedIndex = 0
        Assert.Equal(4, Spalte(fenster, "Monat").Length)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Suche_nach_Wochentag()
        NeuerOrdner()
        DreiTage()
        Dim fenster = HauptfensterZeigen()
        fenster.WochentagToolStripTextBox.Text = "Montag"
        fenster.DatumToolStripButton1.PerformClick()
        ' The two Mondays are 2 and 9 March. 15,25 is (465+450)/60, and only the 2nd carries
        ' overtime, 15/60 = 0,25.
        Assert.Equal({"02.03.2026", "09.03.2026"}, Spalte(fenster, "Datum"))
        Assert.Equal("15,25", fenster.TextBox2.Text)
        Assert.Equal("0,25", fenster.TextBox1.Text)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Suche_nach_Datum()
        NeuerOrdner()
        DreiTage()
        Dim fenster = HauptfensterZeigen()
        fenster.DatumToolStripTextBox.Text = "03.03.2026"
        fenster.Datum1ToolStripButton.PerformClick()
        Assert.Equal({"Dienstag"}, Spalte(fenster, "Wochentag"))
        ' 3 March alone gives 510/60 = 8,50 in TextBox2 and 60/60 = 1,00 in TextBox1, leaving 7,50
        ' in TextBox5.
        Assert.Equal("8,50", fenster.TextBox2.Text)
        Assert.Equal("7,50", fenster.TextBox5.Text)
        Assert.Equal("1,00", fenster.TextBox1.Text)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Suche_nach_Kalenderwoche()
        NeuerOrdner()
        DreiTage()
        Dim fenster = HauptfensterZeigen()
        fenster.KWToolStripTextBox.Text = "10"
        fenster.KwToolStripButton.PerformClick()
        ' Week 10 holds the 2nd and 3rd of March 2026, while the 9th falls in week 11, as the CSV
        ' export also shows.
        Assert.Equal({"Montag", "Dienstag"}, Spalte(fenster, "Wochentag"))
        Assert.Equal("16,25", fenster.TextBox2.Text)
        Assert.Equal("1,25", fenster.TextBox1.Text)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Suche_nach_Notizen_auch_ohne_Treffer()
        NeuerOrdner()
        DreiTage()
        Dim fenster = HauptfensterZeigen()
        fenster.NotizenToolStripTextBox.Text = "Müll"
        fenster.NotizenToolStripButton.PerformClick()
        ' "Müll" matches a part of "Besprechung Müller". A search with no hit must empty the grid
        ' and reset all three sums to 0,00 rather than keep the previous ones.
        Assert.Equal({"Besprechung Müller"}, Spalte(fenster, "Notizen"))
        Assert.Equal("7,75", fenster.TextBox2.Text)
        Assert.Equal("0,25", fenster.TextBox1.Text)
        fenster.NotizenToolStripTextBox.Text = "gibt es nicht"
        fenster.NotizenToolStripButton.PerformClick()
        Assert.Empty(Spalte(fenster, "Notizen"))
        Assert.Equal({"0,00", "0,00", "0,00"}, {fenster.TextBox2.Text, fenster.TextBox5.Text, fenster.TextBox1.Text})
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Überstunden_abfragen()
        NeuerOrdner()
        DreiTage()
        Dim fenster = HauptfensterZeigen()
        fenster.StundenabfragToolStripButton.PerformClick()
        ' Only days with overtime are expected: 9 March has 0 overtime minutes and drops out, so
        ' the sums equal those of the first two days.
        Assert.Equal({"Montag", "Dienstag"}, Spalte(fenster, "Wochentag"))
        Assert.Equal("16,25", fenster.TextBox2.Text)
        Assert.Equal("15,00", fenster.TextBox5.Text)
        Assert.Equal("1,25", fenster.TextBox1.Text)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Alles_Aktualisieren_liest_neue_Zeilen()
        NeuerOrdner()
        DreiTage()
        Dim fenster = HauptfensterZeigen()
        ' This day is written after the window has loaded, so it appears only once Button6
        ' reloads. TextBox3 becomes (1425+60)/60 = 24,75 and TextBox4 (75+60)/60 = 2,25.
        Tag(New Date(2026, 3, 10), 60, 60)
        fenster.Button6.PerformClick()
        Assert.Equal(4, Spalte(fenster, "Datum").Length)
        Assert.Equal("24,75", fenster.TextBox3.Text)
        Assert.Equal("2,25", fenster.TextBox4.Text)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Speichern_schreibt_eine_getippte_Notiz_in_die_Datenbank()
        Dim ordner = NeuerOrdner()
        Tag(New Date(2026, 3, 2), 465, 15)
        Dim fenster = HauptfensterZeigen()
        ' The note is typed into the focused box through its selection, the way a user replaces
        ' text, before the save button is clicked.
        fenster.RichTextBox2.Focus()
        fenster.RichTextBox2.SelectAll()
        fenster.RichTextBox2.SelectedText = "Spätschicht"
        fenster.SpeichernToolStripButton1.PerformClick()
        Assert.Equal("Spätschicht", Gespeichert(ordner).Rows(0)("Notizen"))
        fenster.Close()
    End Sub

    'Rechtsklick auf eine Zelle, wie das Grid ihn bekommt
    Private Sub Rechtsklick(ByVal grid As DataGridView, ByVal spalte As Integer, ByVal zeile As Integer)
        ' The whole displayed cell rectangle is taken, and the click lands 5 pixels inside its
        ' top-left corner, so it hits that cell even at the grid's edge.
        Dim zelle = grid.GetCellDisplayRectangle(spalte, zeile, False)
        Dim maus As New MouseEventArgs(MouseButtons.Right, 1, zelle.X + 5, zelle.Y + 5, 0)
        For Each ereignis In {"OnMouseDown", "OnMouseUp"}
            GridMeldet(grid, ereignis, maus)
        Next
    End Sub

    <Fact>
    Public Sub Löschen_der_aktuellen_und_der_markierten_Zeilen()
        Dim ordner = NeuerOrdner()
        For Each monatstag In {2, 3, 4, 5, 9}
            Tag(New Date(2026, 3, monatstag), 450, 0)
        Next
        Dim fenster = HauptfensterZeigen()
        Dim grid = fenster.ÜberstundenDataGridView
        fenster.ÜberstundenBindingSource.Position = 0
        ' ToolStripMenuItem2 removes the current row, position 0, which is 2 March.
        fenster.ToolStripMenuItem2.PerformClick()
        Assert.Equal({"03.03.2026", "04.03.2026", "05.03.2026", "09.03.2026"}, Spalte(fenster, "Datum"))
        'ganze Zeilen markiert, Rechtsklick auf eine davon
        grid.ClearSelection()
        grid.Rows(0).Selected = True
        grid.Rows(1).Selected = True
        ' Column 2 holds the date. With rows 0 and 1 selected, ToolStripMenuItem3 removes both,
        ' the 3rd and 4th. The file still holds 5 rows until ToolStripMenuItem1 saves, and then 2
        ' remain.
        Rechtsklick(grid, 2, 1)
        fenster.ToolStripMenuItem3.PerformClick()
        Assert.Equal({"05.03.2026", "09.03.2026"}, Spalte(fenster, "Datum"))
        Assert.Equal(5, Gespeichert(ordner).Rows.Count)
        fenster.ToolStripMenuItem1.PerformClick()
        Assert.Equal(2, Gespeichert(ordner).Rows.Count)
        'nach dem Notizenfenster sind einzelne Zellen markiert
        fenster.NotizenFensterToolStripMenuItem.PerformClick()
        fenster.notiz.ÜberstundenBindingSource.MoveNext()
        fenster.notiz.Close()
        Assert.Equal(DataGridViewSelectionMode.CellSelect, grid.SelectionMode)
        grid.ClearSelection()
        ' With single cells selected in rows 0 and 1, both remaining rows are removed, and saving
        ' leaves an empty table.
        grid(2, 0).Selected = True
        grid(3, 1).Selected = True
        Rechtsklick(grid, 2, 0)
        fenster.ToolStripMenuItem3.PerformClick()
        fenster.ToolStripMenuItem1.PerformClick()
        Assert.Equal(0, Gespeichert(ordner).Rows.Count)
        fenster.Close()
    End Sub
End Class
