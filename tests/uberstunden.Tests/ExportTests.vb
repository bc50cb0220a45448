Imports uberstunden

'Export als CSV und PDF
Public Class ExportTests

    <Fact>
    Public Sub Csv_enthält_Kopfzeile_und_alle_Zeilen()
        Dim ordner = NeuerOrdner()
        DreiTage()
        Dim fenster = HauptfensterZeigen()
        Dim pfad = Path.Combine(ordner, "tage.csv")
        ' Cancelling the save dialog must not create a file. The second click answers the dialog
        ' with the path.
        BeimDialog(Abbrechen)
        fenster.AlscsvSpeichernToolStripMenuItem.PerformClick()
        Assert.False(File.Exists(pfad))
        BeimDialog(Datei(pfad))
        fenster.AlscsvSpeichernToolStripMenuItem.PerformClick()
        Dim zeilen = File.ReadAllLines(pfad)
        ' Empty notes come out as a single space, as stored. Overtime is written as text, for
        ' example "0  Stunden  60  minuten ".
        Assert.Equal({"Kw,Monat,Datum,Wochentag,Arbeitzeit,Pause,Überstunden,Notizen",
                      "10,März,02.03.2026,Montag,ist 08:00  bis 16:00  /soll 08:00  bis 16:00,ist 30  /soll  30 minuten,0  Stunden  15  minuten ,Besprechung Müller",
                      "10,März,03.03.2026,Dienstag,ist 08:00  bis 16:00  /soll 08:00  bis 16:00,ist 30  /soll  30 minuten,0  Stunden  60  minuten , ",
                      "11,März,09.03.2026,Montag,ist 08:00  bis 16:00  /soll 08:00  bis 16:00,ist 30  /soll  30 minuten,0  Stunden  0  minuten , "}, zeilen)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Pdf_enthält_die_Tabelle_der_Tage()
        Dim ordner = NeuerOrdner()
        DreiTage()
        Dim fenster = HauptfensterZeigen()
        Dim pfad = Path.Combine(ordner, "tage.pdf")
        ' After DatumToolStripMenuItem the PDF is expected to lack the dates but still hold both
        ' Monday rows. The split counts occurrences as pieces minus one.
        fenster.DatumToolStripMenuItem.PerformClick()
        BeimDialog(Datei(pfad))
        fenster.AlspdfSpeichernToolStripMenuItem.PerformClick()
        ' The check needs pdftotext on the path. "-layout" keeps the table's columns, and "-"
        ' sends the text to standard output, where it is read.
        Dim text = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pfad & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Assert.Contains("Wochentag", text)
        Assert.Contains("Überstunden", text)
        Assert.Contains("Müller", text)
        Assert.Equal(2, text.Split({"Montag"}, StringSplitOptions.None).Length - 1)
        Assert.DoesNotContain("02.03.2026", text)
        fenster.Close()
    End Sub
End Class
