Imports System.Globalization
Imports HitArea = System.Windows.Forms.MonthCalendar.HitArea

Public Class Form2

    Dim culture As New System.Globalization.CultureInfo("de-DE", True)

    ''' <summary>
    ''' Weekday defaults as "HH:mm" text. *fr fills both start pickers, *sp both end pickers and *pa
    ''' both break pickers.
    ''' </summary>
    Dim mofr As String
    Dim diefr As String
    Dim mifr As String
    Dim dofr As String
    Dim frfr As String
    Dim safr As String
    Dim sofr As String
    Dim mosp As String
    Dim mospe As String
    Dim diesp As String
    Dim misp As String
    Dim dosp As String
    Dim frsp As String
    Dim sasp As String
    Dim sosp As String
    Dim mopa As String
    Dim diepa As String
    Dim mipa As String
    Dim dopa As String
    Dim frpa As String
    Dim sapa As String
    Dim sopa As String
    Dim houre As Integer
    Dim minn As Integer
    Dim x As Object
    Dim y As Object

    ''' <summary>
    ''' combonummer is passed to calreturn on close, and 0 also triggers allakt.
    ''' </summary>
    Friend combonummer As Integer
    Friend mcalDates As Date            'im form1 vorhanden
    Friend oFrm1 As Stunden             'im form1 
    Dim foundvor As String              'stück1 von sollwerte
    Dim foundnach As String             'stück2 von sollwerte
    Dim fund As String                  'Hilfsvariable
    Dim foundindex As Integer           'Hilfsvariable

    Dim monat As String
    Dim KW As String
    Dim KWa As String
    Dim monatday As String
    Dim Weekday As String
    Dim mont As String
    Dim kw1 As String
    Dim kurzdate As Date
    Dim kaw As String
    Dim zeit1 As String
    Dim arbeitzeit As String
    Dim arbeitzeit1 As String
    Dim nr1 As String
    Dim nr2 As String
    Dim nr3 As String
    Dim nr4 As String
    Dim nr5 As String
    Dim nr6 As String
    Dim nr7 As String
    Dim gesamty As Integer
    Dim xgesamt1 As Integer
    Dim feiertag As String

    Private Sub monat1()    'bekomme den ausgewählten tag in verschiedenen Formaten
        monat = Me.EMonthCalendar.SelectionStart.ToLongDateString
        Dim Datumdu As Date = Me.EMonthCalendar.SelectionStart
        kurzdate = String.Format("{0:d}", Datumdu) 'Hilfsvariable ausgewählt date 
        kurzdate = Datumdu
        monatday = String.Format("{0:dddd}", Datumdu)   'Hilfsvariable ausgewählt wochentag
        mont = String.Format("{0:MMMM}", Datumdu)   'auch für  behandlung edit in data ,Hilfsvariable ausgewählt monat
        ' ddate is parsed back from the long date text under the current culture.
        Dim ddate As Date = monat
        ' Weeks start on Sunday, and week 1 is the week holding 1 January. Saturday 1.1.2011 is KW
        ' 1 and Sunday 2.1.2011 is KW 2.
        KWa = DatePart(DateInterval.WeekOfYear, ddate, FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)     'holt kw von heute raus oder gesuchte kw
        KW = "KW:   " & KWa
        ' Weekday runs from 1 for Sunday to 7 for Saturday.
        Weekday = DatePart(DateInterval.Weekday, ddate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) 'holt den wochentag raus
        monat = KW & "  " & monat
        Label1.Text = monat
    End Sub

    ''' <summary>
    ''' Copies the results of the last hit() and monat1() into oFrm1's text boxes for the current
    ''' row, so a Current row must exist.
    ''' </summary>
    Public Sub test() 'zweite hilffunktio holt daten von Table und behandlung von notizen 
        oFrm1.MonatTextBox.Text = mont
        oFrm1.DatumTextBox.Text = kurzdate
        oFrm1.KwTextBox.Text = KWa
        oFrm1.ÜberstundenTextBox.Text = nr5
        oFrm1.WochentagTextBox.Text = monatday
        oFrm1.ArbeitzeitTextBox.Text = arbeitzeit
        oFrm1.Zahl1Label1.Text = nr6
        oFrm1.Zahl4TextBox.Text = nr3
        oFrm1.Zahl3Label2.Text = nr7 'die Zahl3Label2 heißt gesamtzeitspanne
        '***************************
        ' Wenn wert in notiz null ist dann füge den betrag + leerzeichen.
        If TypeOf oFrm1.ÜberstundenBindingSource.Current("Notizen") Is DBNull Then
            ' Only a DBNull note is written; a note that already has text is kept.
            oFrm1.NotizenTextBox.Text = oFrm1.ÜberstundenBindingSource.Current("Notizen") & " "
        End If

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'hier können die veränderten werte gespeichert werden.

        If CheckBox1.Checked = True Then        'hier können mehrtägige ereignisse oder Urlaube eingetragen werden
            '*********************************
            hit()
            test()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            oFrm1.formTabspeichern()        'hier wird das datum nach dem button enable betätigung gespeichert 
            oFrm1.TableAdapterManager.UpdateAll(oFrm1._MyDatabase_1DataSet)
            Me.Close()
        Else    'hier ist datumänderung !! checkbox false 
            '*********************************
            hit()
            test()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            oFrm1.formTabspeichern()        'hier wird das datum nach dem button enable betätigung gespeichert
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        'Dazu wird DialogResult der Wert DialogResult.Cancel zugewiesen,
        'ein Ereignis, welches bei Betätigung der Schaltfläche eintritt und man nicht abgefangen werden kann.
        'Wichtig ist dabei, dass man die OK- und Abbrechen-Schaltflächen immer mit diesem Wert verbindet..

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    'hilfsroutine führt annfügen durch, addnew execute
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Buttclk()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Call modul
        testen(kw1, zeit1)
        ' zeit1 is converted to a Date from text under the current culture.
        EMonthCalendar.SetDate(zeit1)
        isfett()

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load 'load
        'Klicken Sie im Menü Projekt auf Eigenschaften, anschließend auf die Registerkarte "Einstellungen".

        If My.Settings.Formsize.IsEmpty Then
            ' 552 x 450 equals MinimumSize.
            Me.Size = New Size(552, 450)    ' sonst wären die haken rausgefallen
        Else
            Me.Size = My.Settings.Formsize
        End If
        Me.Location = My.Settings.FormPosition
        ' Defaults are read only here, so settings changed while the dialog is open take effect
        ' the next time it loads.
        mofr = My.Settings.mofr
        diefr = My.Settings.diefr
        mifr = My.Settings.mifr
        dofr = My.Settings.dofr
        frfr = My.Settings.frfr
        safr = My.Settings.safr
        sofr = My.Settings.sofr
        mosp = My.Settings.mosp
        diesp = My.Settings.diesp
        misp = My.Settings.misp
        dosp = My.Settings.dosp
        frsp = My.Settings.frsp
        sasp = My.Settings.sasp
        sosp = My.Settings.sosp
        mopa = My.Settings.mopa
        diepa = My.Settings.diepa
        mipa = My.Settings.mipa
        dopa = My.Settings.dopa
        frpa = My.Settings.frpa
        sapa = My.Settings.sapa
        sopa = My.Settings.sopa

        ' SetDate throws when mcalDates lies outside the calendar's MinDate..MaxDate. mcalDates
        ' and oFrm1 must be set before the form is shown.
        Me.EMonthCalendar.SetDate(mcalDates)
        monat1()  'monat rauskriegen
    End Sub

    Private Sub Form2_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        hit()
        calendarroutine()
        isfett()

    End Sub


    'Calendar day changed() 
    Private Sub EMonthCalendar2_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles EMonthCalendar.DateChanged
        calendarroutine()
        isfett()
    End Sub

    Private Sub Form2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' oFrm1 is used here without a Nothing check, so it must be set before the form closes.
        oFrm1.einschalten(True)
        oFrm1.calreturn(combonummer)
        If combonummer = 0 Then
            oFrm1.allakt()
        End If
    End Sub

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing          'Formsize speichern wenn closed wird
        My.Settings.Formsize = Me.Size
        My.Settings.FormPosition = Me.Location
    End Sub


    'ausrechnungen ohne pause

    Private Sub hit()                       ' gesamty , arbeitzeit1; started on change date
        ' These three steps must run in this order. ArbeitzeitohnePausen sets gesamty.
        ' GesamtarbeitszeitPausen turns it into xgesamt1 and puts the bare break minutes in nr3.
        ' sollarbeit reads xgesamt1, rewrites nr3 and resets xgesamt1 to 0.
        Call ArbeitzeitohnePausen()
        Call GesamtarbeitszeitPausen()
        Call sollarbeit()
        ' gesamty is cleared so no value carries into a later call that skips
        ' ArbeitzeitohnePausen.
        gesamty = 0
        ' At this point nr3 holds the "ist ...  /soll ... minuten" text from sollarbeit.
        TextBox3.Text = nr3 & "    Pause"
    End Sub

    Private Sub ArbeitzeitohnePausen()
        'hier wird die Differenz zwischen anfang und ende der istarbeitszeit gerechnet
        Dim datum1 As Date = ExtendedDateTimePicker6.Value          'end
        Dim datum2 As Date = ExtendedDateTimePicker4.Value          'anfang
        Dim x As Integer                                            'ausrechnung
        Dim y As Integer
        Dim z As Integer
        Dim qAnfang As String
        Dim qEnde As String
        ' DateDiff by hour counts whole hours of the difference (08:30 to 16:15 gives 7), the
        ' minutes the full difference. For 08:00 to 16:30, x = 8, y = 510 and z = 30. An end before
        ' the start gives negative values.
        x = DateDiff(DateInterval.Hour, datum2, datum1, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        y = DateDiff(DateInterval.Minute, datum2, datum1, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        z = y Mod 60
        gesamty = y                     '4 evty
        qAnfang = String.Format("{0:t}", datum2)
        qEnde = String.Format("{0:t}", datum1)
        ' arbeitzeit1 is filled by sollarbeit, which runs after this step, so the soll part
        ' appended here comes from the previous hit() call. The "/" before "soll" is what
        ' gsmstunden later splits on.
        arbeitzeit = "ist " & qAnfang & "  bis " & qEnde & arbeitzeit1
        nr2 = x & "  Stunden  " & z & "  minuten   Gesamtzeitspanne"
        TextBox1.Text = nr2


    End Sub

    Private Sub GesamtarbeitszeitPausen()              ' routine voll arbeit 1*
        'berechnung gesamtarbeitzeit(1*-(minus)pause(3*-(minus)
        Dim x As Date                       'ExtendedDateTimePicker5.Value()
        Dim gminuten As Integer
        Dim g As Integer
        Dim h As Integer
        Dim st As Integer
        Dim mi As Integer

        x = ExtendedDateTimePicker5.Value()           'variabile ricerca ore pause

        mi = Minute(x)
        st = Hour(x)
        ' The break picker is read as a duration, so 00:45 gives 45 minutes.
        gminuten = (st * 60) + mi          '3*                  'quanto minuti sono le pause
        nr3 = gminuten
        xgesamt1 = gesamty - gminuten       '1*
        ' 465 gives "7  Stunden   45  minuten". A negative total gives hours truncated toward zero
        ' and negative minutes.
        h = xgesamt1 \ 60
        g = xgesamt1 - (h * 60)
        nr1 = h & "  Stunden   " & g & "  minuten   Gesamtarbeitzeit abzgl. Pausen"   'the string hours  minutes
        nr7 = xgesamt1              'this is frm1 in gesamtzahl gesamtzeitspanne
        TextBox4.Text = nr1

    End Sub

    Public Sub sollarbeit()                     '#routine soll arbeit
        Dim dstu As Date
        Dim dpause As Date                          'pausenzeit
        Dim dpausenzeit As Date                      'sollende
        Dim myMinute As Integer
        Dim myHour As Integer

        Dim pminuten As Integer
        Dim gsminuten As Integer
        Dim gsstunden As Integer
        Dim sa As Integer
        Dim so As Integer
        Dim diffminuten As Integer
        Dim b1 As Integer                       'for calc differenz
        Dim b2 As Integer
        Dim dvon As String
        Dim dbis As String
        Dim dpausen As String
        dstu = DateTimePicker1.Value
        dpause = DateTimePicker2.Value
        dpausenzeit = DateTimePicker3.Value
        myMinute = Minute(dpause)                              'die minuten aus der pausen zeit ausrechnen
        myHour = Hour(dpause)                                  'auch stunden

        pminuten = myHour * 60 + myMinute                  'pause minuten
        gsstunden = DateDiff(DateInterval.Hour, dstu, dpausenzeit, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        gsminuten = DateDiff(DateInterval.Minute, dstu, dpausenzeit, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        gsminuten = gsminuten - pminuten

        sa = gsminuten \ 60
        b1 = gsminuten - (sa * 60)

        ' Overtime is actual work minus planned work. Example: ist 08:00 to 16:30 with a 00:45
        ' break gives 465, and soll 08:00 to 16:00 with a 00:30 break gives 450. So diffminuten =
        ' 15 and nr5 = "0  Stunden  15  minuten ". A shortfall of 50 gives "0  Stunden  -50
        ' minuten", because \ truncates toward zero.
        diffminuten = xgesamt1 - gsminuten
        so = diffminuten \ 60
        b2 = diffminuten - (so * 60)
        dvon = String.Format("{0:t}", dstu)
        dbis = String.Format("{0:t}", dpausenzeit)
        dpausen = pminuten
        arbeitzeit1 = "  /soll " & dvon & "  bis " & dbis


        nr3 = "ist " & nr3 & "  /soll  " & dpausen & " minuten"      'minuten
        nr4 = sa & "  Stunden  " & b1 & "  minuten    Sollarbeitszeit"
        nr5 = so & "  Stunden  " & b2 & "  minuten "
        nr6 = diffminuten
        TextBox2.Text = nr4
        TextBox5.Text = nr5
        ' xgesamt1 is reset here, so calling sollarbeit without GesamtarbeitszeitPausen first
        ' yields diffminuten = -gsminuten.
        xgesamt1 = 0                        'ex gesamt2
    
        ' nr6 is text and the comparison converts it to a number, so only positive overtime turns
        ' the fields red.
        If nr6 > 0 Then         'gleich im kalender alles vergleichen; evtl mit color!
            TextBox5.ForeColor = Color.Red
            ExtendedDateTimePicker4.BackColor = Color.PeachPuff
            ExtendedDateTimePicker5.BackColor = Color.PeachPuff
            ExtendedDateTimePicker6.BackColor = Color.PeachPuff
        Else
            TextBox5.ForeColor = SystemColors.WindowText
            ExtendedDateTimePicker4.BackColor = Color.FloralWhite
            ExtendedDateTimePicker5.BackColor = Color.FloralWhite
            ExtendedDateTimePicker6.BackColor = Color.FloralWhite
        End If

    End Sub
    Private Sub Buttclk()       ' entweder entfernen oder hier hin speichern
        Dim gg As Date = kurzdate  'callout feiertag
        If CheckBox1.Checked = True Then      'effekt weil datetimepeaker gefüllt, aber addnew löscht es wegen mehrere tage urlaub
            '*********************************
            oFrm1.ÜberstundenBindingSource.AddNew()
            test()              'hier hatte gestanden: test
            ' feiertag is a class field. It is cleared so the check below does not see a name from
            ' an earlier call.
            feiertag = ""
            IstFeiertag(gg, feiertag)
            If feiertag > "" Then
                If My.Settings.Radio12 Then
                    Call timpickleer()
                End If


                ' Clearing the pickers reruns hit() through ValueChanged, so test() runs again to
                ' copy the new values. The holiday name is written after it so that it ends up as
                ' the note.
                test()          'rischio di errore  per avere effettuato dopo ??
                oFrm1.Label17.Text = feiertag
                oFrm1.NotizenTextBox.Text = feiertag
            End If

            oFrm1.formTabspeichern()        'hier wird das datum nach dem button enable betätigung gespeichert 
            Me.Button1.Enabled = False
            oFrm1.TableAdapterManager.UpdateAll(oFrm1._MyDatabase_1DataSet)
            Me.Close()
        Else
            ' Bolding the date is what isfett looks for to load stored times. In this branch
            ' nothing is written to the database and Close is not called, so further days can be
            ' added.
            EMonthCalendar.AddBoldedDate(kurzdate)                                   ' each klick is add bolded datum
            EMonthCalendar.UpdateBoldedDates()                                      ' this is the bolded update            
            oFrm1.ÜberstundenBindingSource.AddNew()                             'add record in oFrm1
            Me.Button1.Enabled = False                              'change button 
            Me.OK_Button.Enabled = True                             'change ok button
            hit()                       'berechnungen ohne speichern in db
            monat1()                                                            'hier kann ich was weglassen

            test()                      'hier werden alle wichtigen variabelnwerte weitergegeben und rechnungen geschlossen!!

            feiertag = ""
            IstFeiertag(gg, feiertag)
            If feiertag > "" Then
                If My.Settings.Radio12 Then
                    Call timpickleer()
                End If


                test()          'rischio di errore  per avere effettuato dopo ??
                oFrm1.Label17.Text = feiertag
                oFrm1.NotizenTextBox.Text = feiertag
            End If
            oFrm1.formTabspeichern()                                            'hier wird das datum nach dem button enable betätigung gespeichert

        End If
    End Sub
    Public Sub calendarroutine()     'Hilfsroutine zum kontrollieren newdatum in table
        Dim index As Integer
        If IsNothing(oFrm1) = False Then        'ohne variabile wenn nicht gesetzt denn 
            monat1()                                      'das datum wird aus dem kalender genommen

            ' Find moves the binding source onto the stored row for this date. test() and isfett
            ' read Current, so they depend on this position being set first.
            index = oFrm1.ÜberstundenBindingSource.Find("Datum", kurzdate)
            If index >= 0 Then        'Hilfsroutine zum kontrollieren newdatum in table
                oFrm1.ÜberstundenBindingSource.Position = index       'Suche das Datum
                ' The singular label is used when CheckBox1 is checked, the plural otherwise.
                If CheckBox1.Checked = False Then
                    Label5.Text = "Tage ändern"
                End If
                If CheckBox1.Checked = True Then
                    Label5.Text = "Tag ändern"
                End If


                Me.Button1.Enabled = False
                Me.OK_Button.Enabled = True
            Else                'hier button false
                If CheckBox1.Checked = False Then
                    Label5.Text = "Tage einfügen"
                End If
                If CheckBox1.Checked = True Then
                    Label5.Text = "Tag einfügen"
                End If
                Me.Button1.Enabled = True
                Me.OK_Button.Enabled = False
            End If
        End If
        'Variabeln weitergeben
        If monatday = "Freitag" Then
            Call stunde(frsp)
            ' The date 24.11.2008 only carries the time. All six pickers use the same date, so the
            ' DateDiff calls measure time of day only.
            DateTimePicker3.Value = New Date(2008, 11, 24, houre, minn, 0)
            ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(frfr)
            ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker1.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(frpa)
            ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker2.Value = New Date(2008, 11, 24, houre, minn, 0)    '24/11/2008 08:00:00
        ElseIf monatday = "Donnerstag" Then

            Call stunde(dosp)
            ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker3.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(dofr)
            ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker1.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(dopa)
            ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker2.Value = New Date(2008, 11, 24, houre, minn, 0)

        ElseIf monatday = "Mittwoch" Then
            Call stunde(misp)
            DateTimePicker3.Value = New Date(2008, 11, 24, houre, minn, 0)
            ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(mifr)
            ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker1.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(mipa)
            ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, houre, minn, 0)   
            DateTimePicker2.Value = New Date(2008, 11, 24, houre, minn, 0)

        ElseIf monatday = "Dienstag" Then
            Call stunde(diesp)
            DateTimePicker3.Value = New Date(2008, 11, 24, houre, minn, 0)
            ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(diefr)
            ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker1.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(diepa)
            ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker2.Value = New Date(2008, 11, 24, houre, minn, 0)

        ElseIf monatday = "Montag" Then
            Call stunde(mosp)
            DateTimePicker3.Value = New Date(2008, 11, 24, houre, minn, 0)
            ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(mofr)
            ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker1.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(mopa)
            ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker2.Value = New Date(2008, 11, 24, houre, minn, 0)

        ElseIf monatday = "Sonntag" Then
            Call stunde(sosp)
            DateTimePicker3.Value = New Date(2008, 11, 24, houre, minn, 0)
            ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(sofr)
            ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker1.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(sopa)
            ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker2.Value = New Date(2008, 11, 24, houre, minn, 0)

        ElseIf monatday = "Samstag" Then
            Call stunde(sasp)
            DateTimePicker3.Value = New Date(2008, 11, 24, houre, minn, 0)
            ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(safr)
            ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker1.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(sapa)
            ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, houre, minn, 0)
            DateTimePicker2.Value = New Date(2008, 11, 24, houre, minn, 0)    
        End If
    End Sub
    ''' <summary>
    ''' Expects "H:mm" text, so "07:30" gives houre 7 and minn 30. Text without ":" fails on x(1),
    ''' and non-numeric parts fail to convert. The results land in the fields houre and minn, so
    ''' each call must be followed directly by its New Date.
    ''' </summary>
    Private Sub stunde(ByVal stund As String)              'unterfunktion for the detail hours from hours and minutes
    
        'purtroppo la funzione non è modificabile per avere solo 2 sotto funzioni con due variabili e nessun ritorno
        x = Split(stund, ":")                       ' parse ":" mit array
        houre = x(0)                                    'ore
        minn = x(1)                                     'minuti
    End Sub

    ''' <summary>
    ''' Keeps the text before and after the first "/" in foundvor and foundnach. Further parts are
    ''' dropped, and text without "/" fails on y(1).
    ''' </summary>
    Private Sub gsmstunden(ByVal gstund As String)             'unterfunktion for summstunden
        'functione solo per dividere il dato in due parti
        y = Split(gstund, "/")                       ' parse "/" mit array
        foundvor = y(0)
        foundnach = y(1)
    End Sub

    ''' <summary>
    ''' Must run after calendarroutine, because it reads the row calendarroutine positioned and its
    ''' values overwrite the weekday defaults just set. IndexOf matches the exact Date, so a bolded
    ''' date must carry the same time part as SelectionStart.
    ''' </summary>
    Private Sub isfett()    'is bolded eben weil fett im Calendar auch für setsave
        Dim textz1 As String
        Dim textz2 As String
        Dim textz3 As Double
        Dim gg As Integer

        gg = Array.IndexOf(Me.EMonthCalendar.BoldedDates, Me.EMonthCalendar.SelectionStart)
        If gg > -1 Then
            Me.Button1.Enabled = False
            OK_Button.Enabled = True
            If IsNothing(oFrm1) = False Then
                Dim notiz As String
                Call gsmstunden(oFrm1.ÜberstundenBindingSource.Current("arbeitzeit"))
                Dim hours As String = oFrm1.ÜberstundenBindingSource.Current("Überstunden")
                notiz = oFrm1.ÜberstundenBindingSource.Current("Notizen")

                ToolTip1.SetToolTip(Me.EMonthCalendar, "Zeit: " & foundvor & _
                                    vbCrLf & "Überstunden: " & _
                                    hours & vbCrLf & "Notizen: " & vbCrLf & notiz _
                                    )
            Else
                ToolTip1.SetToolTip(Me.EMonthCalendar, "")
            End If
        End If

        ' The stored row is parsed back into the pickers only when the block above set foundvor,
        ' which happens only for a bolded date. foundvor is cleared at the end, so the next call
        ' starts empty. Example: arbeitzeit "ist 08:00  bis 16:30  /soll 08:00  bis 16:00" gives
        ' ist 08:00 to 16:30 and soll 08:00 to 16:00. zahl4 "ist 45  /soll  30 minuten" gives an
        ' ist break of 00:45 and a soll break of 00:30.
        If foundvor > "" Then
            textz2 = foundnach.Replace("soll", "")
            textz2 = (textz2.Replace("bis", "/"))

            textz1 = foundvor.Replace("ist", "")
            textz1 = textz1.Replace("bis", "/")
            Call gsmstunden(textz1)
            '***************************
            Call stunde(foundnach)
            ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, houre, minn, 0)  'tab ExtendedDateTimePicker
            Call stunde(foundvor)
            ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call gsmstunden(textz2)
            Call stunde(foundnach)
            DateTimePicker3.Value = New Date(2008, 11, 24, houre, minn, 0)
            Call stunde(foundvor)
            DateTimePicker1.Value = New Date(2008, 11, 24, houre, minn, 0)          
            Call gsmstunden(oFrm1.ÜberstundenBindingSource.Current("zahl4"))
            textz1 = foundvor.Replace("ist", "")
            textz2 = foundnach.Replace("soll", "")
            textz2 = (textz2.Replace("minuten", ""))

            textz3 = textz2 Mod 60  'resultat some minutes
            textz2 = CLng(textz2) \ 60          'some hours
            DateTimePicker2.Value = New Date(2008, 11, 24, textz2, textz3, 0)     'einsetzen soll pause

            textz3 = textz1 Mod 60          'ist minutes
            textz1 = CLng(textz1) \ 60      'ist hours
            ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, textz1, textz3, 0)   'einsetzten minuten

        End If

        foundvor = ""

    End Sub

    ''' <summary>
    ''' Each assignment fires ValueChanged and reruns hit(), leaving zero span, zero break and zero
    ''' overtime.
    ''' </summary>
    Private Sub timpickleer()      'leere timepicker routine for holidays each day
 
        ExtendedDateTimePicker6.Value = New Date(2008, 11, 24, 0, 0, 0)
        DateTimePicker3.Value = New Date(2008, 11, 24, 0, 0, 0)
        ExtendedDateTimePicker4.Value = New Date(2008, 11, 24, 0, 0, 0)
        DateTimePicker1.Value = New Date(2008, 11, 24, 0, 0, 0)
        ExtendedDateTimePicker5.Value = New Date(2008, 11, 24, 0, 0, 0)
        DateTimePicker2.Value = New Date(2008, 11, 24, 0, 0, 0)


    End Sub

    Private Sub ExtendedDateTimePicker6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtendedDateTimePicker6.ValueChanged
        hit()
    End Sub

    Private Sub ExtendedDateTimePicker5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtendedDateTimePicker5.ValueChanged
        hit()
    End Sub

    Private Sub ExtendedDateTimePicker4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtendedDateTimePicker4.ValueChanged
        hit()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        hit()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        hit()
    End Sub

    Private Sub DateTimePicker3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker3.ValueChanged
        hit()
    End Sub

    Private Sub EMonthCalendar2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMonthCalendar.MouseHover
        ToolTip1.SetToolTip(Me.EMonthCalendar, "")
    End Sub

    'Double-click Event for dates on calendar--Calendar.DoubleClick
    Private Sub EMonthCalendar2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMonthCalendar.DoubleClick
        Dim hti As System.Windows.Forms.MonthCalendar.HitTestInfo

        hti = sender.HitTest(sender.PointToClient(Control.MousePosition))
        If hti.HitArea = HitArea.Date Then
            ' Button1 is enabled only when calendarroutine found no row for the date.
            ' calendarroutine runs afterwards to reset the buttons for the new row.
            If Button1.Enabled = True Then      'nur wenn dates noch nicht in table sind
                Buttclk()
                calendarroutine()
            End If
        End If


    End Sub  

End Class
