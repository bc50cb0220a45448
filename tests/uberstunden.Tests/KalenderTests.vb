Imports uberstunden

'Kalender öffnen, ein Tag, mehrere Tage, Tag ändern, Feiertage, heute
Public Class KalenderTests

    Private Function KalenderÖffnen(ByVal fenster As Stunden) As Form2
        ' DoEvents lets the calendar form show before oFrm2 is used.
        fenster.Button2.PerformClick()
        Application.DoEvents()
        Return fenster.oFrm2
    End Function

    Private Sub Wählen(ByVal kalender As Form2, ByVal datum As Date)
        kalender.EMonthCalendar.SetDate(datum)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Kalender_öffnet_am_Datum_der_Zeile_mit_fetten_Tagen_und_sperrt_das_Hauptfenster()
        NeuerOrdner()
        Dim leer = HauptfensterZeigen()
        leer.KalenderToolStripMenuItem.PerformClick()
        ' With no rows, the calendar from the menu opens at today.
        Assert.Equal(Today, leer.oFrm2.mcalDates)
        leer.oFrm2.Close()
        leer.Close()
        Tag(New Date(2026, 3, 2), 465, 15)
        Tag(New Date(2026, 3, 9), 450, 0)
        Dim fenster = HauptfensterZeigen()
        fenster.ÜberstundenBindingSource.Position = 1
        fenster.ComboBox1.SelectedIndex = 3
        'Doppelklick auf das Datum der zweiten Zeile, wie Mono ihn meldet
        fenster.ÜberstundenDataGridView.CurrentCell = fenster.ÜberstundenDataGridView(2, 1)
        GridMeldet(fenster.ÜberstundenDataGridView, "OnCellDoubleClick", New DataGridViewCellEventArgs(2, 1))
        Dim kalender = fenster.oFrm2
        Assert.Equal(New Date(2026, 3, 9), kalender.EMonthCalendar.SelectionStart)
        Assert.Equal(3, kalender.combonummer)
        ' Every stored day is bolded; sorting keeps the check independent of the order in which
        ' they were bolded.
        Assert.Equal({New Date(2026, 3, 2), New Date(2026, 3, 9)}, kalender.EMonthCalendar.BoldedDates.OrderBy(Function(d) d))
        ' The main window stays disabled while the calendar is open and is enabled again by
        ' Cancel.
        Assert.False(fenster.Enabled)
        kalender.Cancel_Button.PerformClick()
        Assert.True(fenster.Enabled)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Ein_Tag_wird_mit_den_gerechneten_Werten_gespeichert()
        Dim ordner = NeuerOrdner()
        Dim fenster = HauptfensterZeigen()
        Dim kalender = KalenderÖffnen(fenster)
        Wählen(kalender, New Date(2026, 3, 2))
        ' Picker 6 is the end and picker 5 the pause. 08:00 to 16:30 is 510 minutes, less 45 is
        ' 465 in Zahl3. The target 08:00 to 16:00 less 30 is 450, so Zahl1 holds 465−450 = 15.
        kalender.ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, 16, 30, 0)
        kalender.ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, 0, 45, 0)
        kalender.Button1.PerformClick()
        Application.DoEvents()
        ' With CheckBox1 left as it is, saving one day closes and disposes the calendar.
        Assert.True(kalender.IsDisposed)
        Dim zeile = Gespeichert(ordner).Rows.Cast(Of DataRow).Single()
        Assert.Equal({"10", "März", "Montag", "0  Stunden  15  minuten ", "ist 08:00  bis 16:30  /soll 08:00  bis 16:00", "ist 45  /soll  30 minuten", " "},
                     {zeile("Kw"), zeile("Monat"), zeile("Wochentag"), zeile("Überstunden"), zeile("Arbeitzeit"), zeile("Zahl4"), zeile("Notizen")})
        Assert.Equal(New Date(2026, 3, 2), zeile("Datum"))
        Assert.Equal({15L, 465L}, {zeile("Zahl1"), zeile("Zahl3")})
        Assert.Equal({"Montag"}, Spalte(fenster, "Wochentag"))
        ' TextBox3 shows 465/60 = 7,75 and TextBox4 15/60 = 0,25.
        Assert.Equal("7,75", fenster.TextBox3.Text)
        Assert.Equal("0,25", fenster.TextBox4.Text)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Mehrere_Tage_werden_gespeichert_und_fett_der_Kalender_bleibt_offen()
        Dim ordner = NeuerOrdner()
        Tag(New Date(2026, 3, 4), 450, 0)
        Dim fenster = HauptfensterZeigen()
        Dim kalender = KalenderÖffnen(fenster)
        ' Unchecking CheckBox1 keeps the calendar open after each save. The bolded days grow to
        ' three, counting 4 March, which was already stored.
        kalender.CheckBox1.Checked = False
        For Each datum In {New Date(2026, 3, 2), New Date(2026, 3, 3)}
            Wählen(kalender, datum)
            kalender.Button1.PerformClick()
            Application.DoEvents()
        Next
        Assert.True(kalender.Visible)
        Assert.Equal(3, kalender.EMonthCalendar.BoldedDates.Length)
        Dim tabelle = Gespeichert(ordner)
        Assert.Equal({"Montag", "Dienstag", "Mittwoch"}, tabelle.Rows.Cast(Of DataRow).Select(Function(z) CStr(z("Wochentag"))))
        Assert.Equal({450L, 450L, 450L}, tabelle.Rows.Cast(Of DataRow).Select(Function(z) CLng(z("Zahl3"))))
        ' OK and Cancel after the saves must not add rows, so the file still holds three.
        kalender.OK_Button.PerformClick()
        kalender.Cancel_Button.PerformClick()
        Assert.Equal(3, Gespeichert(ordner).Rows.Count)
        Assert.Equal(3, Spalte(fenster, "Datum").Length)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Ein_gespeicherter_Tag_zeigt_seine_Zeiten_und_wird_geändert()
        Dim ordner = NeuerOrdner()
        Tag(New Date(2026, 3, 2), 450, 0)
        Tag(New Date(2026, 3, 3), 495, 45, "alt", "ist 07:30  bis 17:00  /soll 08:00  bis 16:00", "ist 45  /soll  30 minuten")
        Dim fenster = HauptfensterZeigen()
        Dim kalender = KalenderÖffnen(fenster)
        Wählen(kalender, New Date(2026, 3, 3))
        ' Selecting a stored day loads its start, end and pause into the pickers and its note into
        ' the tooltip. It disables Button1, so a change goes through OK.
        Assert.Equal({"07:30", "17:00", "00:45"}, {kalender.ExtendedDateTimePicker4.Text, kalender.ExtendedDateTimePicker6.Text, kalender.ExtendedDateTimePicker5.Text})
        Assert.Contains("Notizen: " & vbCrLf & "alt", kalender.ToolTip1.GetToolTip(kalender.EMonthCalendar))
        Assert.False(kalender.Button1.Enabled)
        kalender.ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, 18, 0, 0)
        kalender.OK_Button.PerformClick()
        Application.DoEvents()
        Dim tabelle = Gespeichert(ordner)
        Assert.Equal(2, tabelle.Rows.Count)
        Assert.Equal("ist 07:30  bis 18:00  /soll 08:00  bis 16:00", tabelle.Rows(1)("Arbeitzeit"))
        ' 07:30 to 18:00 is 630 minutes, less 45 is 585 in Zahl3, and 585−450 = 135 in Zahl1. The
        ' note and the other day stay as they were.
        Assert.Equal({585L, 135L, "alt"}, {tabelle.Rows(1)("Zahl3"), tabelle.Rows(1)("Zahl1"), tabelle.Rows(1)("Notizen")})
        Assert.Equal("ist 08:00  bis 16:00  /soll 08:00  bis 16:00", tabelle.Rows(0)("Arbeitzeit"))
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Feiertag_bekommt_seinen_Namen_und_mit_Radio12_keine_Zeiten()
        Dim ordner = NeuerOrdner()
        Dim fenster = HauptfensterZeigen()
        Wählen(KalenderÖffnen(fenster), New Date(2026, 12, 25))
        fenster.oFrm2.Button1.PerformClick()
        ' Radio12 is set directly on the settings. With it, a holiday gets 0 minutes and 00:00
        ' times, while without it 25 December still gets 450.
        uberstunden.My.MySettings.Default.Radio12 = True
        Wählen(KalenderÖffnen(fenster), New Date(2026, 12, 26))
        fenster.oFrm2.Button1.PerformClick()
        Dim tabelle = Gespeichert(ordner)
        Assert.Equal({"1. Weihnachtstag", "1. Weihnachtstag", 450L}, {tabelle.Rows(0)("Notizen"), tabelle.Rows(0)("Zahl2"), tabelle.Rows(0)("Zahl3")})
        Assert.Equal({"2. Weihnachtstag", "2. Weihnachtstag", 0L, 0L}, {tabelle.Rows(1)("Notizen"), tabelle.Rows(1)("Zahl2"), tabelle.Rows(1)("Zahl3"), tabelle.Rows(1)("Zahl1")})
        Assert.Equal("ist 00:00  bis 00:00  /soll 00:00  bis 00:00", tabelle.Rows(1)("Arbeitzeit"))
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Heute_springt_zum_heutigen_Tag()
        NeuerOrdner()
        Dim fenster = HauptfensterZeigen()
        Dim kalender = KalenderÖffnen(fenster)
        Wählen(kalender, New Date(2026, 3, 2))
        kalender.Button2.PerformClick()
        Assert.Equal(Today, kalender.EMonthCalendar.SelectionStart)
        kalender.Close()
        fenster.Close()
    End Sub

    ''' <summary>
    ''' The strings are read with CDate, so they need a culture that reads dd.MM.yyyy. Karfreitag is
    ''' Easter−2, Himmelfahrt Easter+39 and Pfingstmontag Easter+50; for 2024, 31.03 gives 29.03,
    ''' 09.05 and 20.05.
    ''' </summary>
    <Theory>
    <InlineData(2024, "31.03.2024", "29.03.2024", "09.05.2024", "20.05.2024")>
    <InlineData(2025, "20.04.2025", "18.04.2025", "29.05.2025", "09.06.2025")>
    <InlineData(2049, "18.04.2049", "16.04.2049", "27.05.2049", "07.06.2049")>
    <InlineData(2076, "19.04.2076", "17.04.2076", "28.05.2076", "08.06.2076")>
    Public Sub Ostern_und_die_Feiertage_daran(ByVal jahr As Short, ByVal ostern As String, ByVal karfreitag As String, ByVal himmelfahrt As String, ByVal pfingstmontag As String)
        Assert.Equal(CDate(ostern), HolOsterdatum(jahr))
        For Each paar In {({karfreitag, "Karfreitag"}), ({himmelfahrt, "Christi Himmelfahrt"}), ({pfingstmontag, "Pfingstmontag"}), ({"03.10." & jahr, "Tag der Deutschen Einheit"})}
            Dim name As String = ""
            IstFeiertag(CDate(paar(0)), name)
            Assert.Equal(paar(1), name)
        Next
        Dim werktag As String = ""
        ' IstFeiertag hands the name back through its second argument, and a working day leaves it
        ' empty.
        IstFeiertag(CDate("04.10." & jahr), werktag)
        Assert.Equal("", werktag)
    End Sub
End Class
