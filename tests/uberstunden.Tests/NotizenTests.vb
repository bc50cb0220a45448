Imports uberstunden

'Notizenbox, Notizendateien, Notizenfenster
Public Class NotizenTests

    ''' <summary>
    ''' Two days are stored, and the second has the note "alt". The test clicks the Notizen cell of
    ''' grid row 1 and expects focus in RichTextBox2 with the caret after the existing note. It
    ''' appends " Arzt", and Button1 writes the note and saves it.
    ''' </summary>
    <Fact>
    Public Sub Klick_in_die_Notizenspalte_und_Aktualisieren_speichern_die_Notiz()
        Dim ordner = NeuerOrdner()
        Tag(New Date(2026, 3, 2), 465, 15)
        Tag(New Date(2026, 3, 3), 510, 60, "alt")
        Dim fenster = HauptfensterZeigen()
        Dim grid = fenster.ÜberstundenDataGridView
        grid.CurrentCell = grid(7, 1)
        ' Setting CurrentCell does not raise CellClick, so GridMeldet calls the grid's protected
        ' OnCellClick through reflection, as a real mouse click would.
        GridMeldet(grid, "OnCellClick", New DataGridViewCellEventArgs(7, 1))
        Assert.Same(fenster.RichTextBox2, fenster.ActiveControl)
        ' 3 is the length of "alt", so the caret must sit at the end of the note of the clicked
        ' row.
        Assert.Equal(3, fenster.RichTextBox2.SelectionStart)
        fenster.RichTextBox2.SelectedText = " Arzt"
        fenster.Button1.PerformClick()
        ' Gespeichert reads the database file itself, ordered by Datum. Row 0 is 2 March, which
        ' keeps the default note " " from Tag, and only 3 March carries the edited text.
        Assert.Equal({" ", "alt Arzt"}, Gespeichert(ordner).Rows.Cast(Of DataRow).Select(Function(z) CStr(z("Notizen"))))
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Das_Kontextmenü_bearbeitet_die_Notizenbox()
        NeuerOrdner()
        Tag(New Date(2026, 3, 2), 465, 15)
        Dim fenster = HauptfensterZeigen()
        Dim box = fenster.RichTextBox2
        ' Trailing line feeds the box may append are cut off, so the asserts compare only the
        ' typed text.
        Dim text = Function() box.Text.TrimEnd(ChrW(10))
        box.Text = "eins zwei"
        box.Select(0, 5)
        fenster.LöschenToolStripMenuItem.PerformClick()
        Assert.Equal("zwei", text())
        ' Undo takes back the deletion of "eins " done just before.
        fenster.RückgToolStripMenuItem.PerformClick()
        Assert.Equal("eins zwei", text())
        box.Select(0, 5)
        fenster.AuschneidenToolStripMenuItem.PerformClick()
        Assert.Equal("zwei", text())
        box.Select(4, 0)
        fenster.ZwischenablageEinfügenToolStripMenuItem.PerformClick()
        ' The cut put "eins " on the clipboard, and pasting it at position 4, the end of "zwei",
        ' gives "zweieins ".
        Assert.Equal("zweieins ", text())
        fenster.ZwischenablageMarkierenToolStripMenuItem.PerformClick()
        Assert.Equal(box.TextLength, box.SelectionLength)
        box.Select(0, 4)
        fenster.ZwischenablageKopierenToolStripMenuItem.PerformClick()
        Assert.Equal("zwei", Clipboard.GetText())
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Notizen_laden_und_speichern_mit_Umlauten()
        Dim ordner = NeuerOrdner()
        Tag(New Date(2026, 3, 2), 465, 15)
        Dim quelle = Path.Combine(ordner, "quelle.txt")
        Dim ziel = Path.Combine(ordner, "ziel.txt")
        File.WriteAllText(quelle, "Überstunden für Müller")
        Dim fenster = HauptfensterZeigen()
        ' BeimDialog answers the next modal dialog on a timer. Abbrechen cancels it, so the box
        ' keeps the stored note " ".
        BeimDialog(Abbrechen)
        fenster.NotizenLadenToolStripMenuItem.PerformClick()
        Assert.Equal(" ", fenster.RichTextBox2.Text)
        BeimDialog(Datei(quelle))
        fenster.NotizenLadenToolStripMenuItem.PerformClick()
        Assert.Equal("Überstunden für Müller", fenster.RichTextBox2.Text)
        ' Loading must also write the text through the binding into the Notizen column of the
        ' current row, not only into the box.
        Assert.Equal("Überstunden für Müller", CType(fenster.ÜberstundenBindingSource.Current, DataRowView)("Notizen"))
        BeimDialog(Datei(ziel))
        fenster.NotizenSpeichernToolStripMenuItem.PerformClick()
        ' Saving and reading back must keep the umlauts unchanged.
        Assert.Equal("Überstunden für Müller", File.ReadAllText(ziel))
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Notizenfenster_speichert_die_Notiz_der_dritten_Zeile()
        Dim ordner = NeuerOrdner()
        Tag(New Date(2026, 3, 2), 465, 15)
        Tag(New Date(2026, 3, 3), 510, 60)
        Tag(New Date(2026, 3, 9), 450, 0, "dritte")
        Dim fenster = HauptfensterZeigen()
        ' Position 2 selects the third row, 9 March, with the note "dritte".
        fenster.ÜberstundenBindingSource.Position = 2
        fenster.NotizenFensterToolStripMenuItem.PerformClick()
        ' DoEvents lets the notes window finish loading before its fields are read.
        Application.DoEvents()
        Dim notiz = fenster.notiz
        Assert.False(fenster.Enabled)
        ' The notes window opens on the same row, and the main window stays disabled while it is
        ' open.
        Assert.Equal(2, notiz.ÜberstundenBindingSource.Position)
        Assert.Equal("dritte", notiz.ExtendedRichTextBox1.Text)
        Dim quelle = Path.Combine(ordner, "öffnen.txt")
        File.WriteAllText(quelle, "Grüße" & vbCrLf & "aus Köln" & vbCrLf)
        BeimDialog(Datei(quelle))
        notiz.Button1.PerformClick()
        ' The file has CRLF line ends, and the box may hold them as LF, so CR is removed before
        ' comparing.
        Assert.Equal("Grüße" & vbLf & "aus Köln" & vbLf, notiz.ExtendedRichTextBox1.Text.Replace(vbCr, ""))
        notiz.ExtendedRichTextBox1.Text = "Notiz drei ä"
        notiz.Button3.PerformClick()
        ' Only the third row in the file changes, and the first two keep " ".
        Assert.Equal({" ", " ", "Notiz drei ä"}, Gespeichert(ordner).Rows.Cast(Of DataRow).Select(Function(z) CStr(z("Notizen"))))
        ' After saving, the Notizen cell of the third row is expected to be coloured red.
        Assert.Equal(Color.Red, fenster.ÜberstundenDataGridView(7, 2).Style.BackColor)
        Dim ziel = Path.Combine(ordner, "unter.txt")
        ' Two answers are given: first the save dialog gets the file name, then the next modal
        ' window that opens is closed.
        BeimDialog(Datei(ziel), Sub(meldung) meldung.Close())
        notiz.Button2.PerformClick()
        Assert.Equal("Notiz drei ä", File.ReadAllText(ziel).TrimEnd())
        notiz.Close()
        ' Closing the notes window must enable the main window again.
        Assert.True(fenster.Enabled)
        fenster.Close()
    End Sub
End Class
