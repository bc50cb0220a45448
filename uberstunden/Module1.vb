' Builds the current date with its week number, writes the first eight columns of a DataGridView
' to a delimited text file, and names German public holidays for a date. The three export
' overloads all end in the four-argument version, which defaults to a comma separator and no
' quoting. IstFeiertag first checks the fixed-date holidays and only then asks HolOsterdatum for
' Easter Sunday to test the movable ones.
Imports System.Data.SqlServerCe
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Module Module1
    Dim feiertag, tach As String
    Friend oFrm1 As Stunden
    Friend oFrm2 As Form2
    Public Sub testen(ByRef kw As String, ByRef zeit As String)
        'Meine neue Testroutine
        Dim datum As Date
        Dim week As String
        ' The "D" specifier gives the long date pattern of the current culture; the next line
        ' parses that text back, so the time of day is dropped.
        zeit = String.Format("{0:D}", DateTime.Now)
        datum = zeit
        ' Week 1 is the week containing 1 January, with weeks starting on Sunday, so 1 January is
        ' always in week 1.
        week = DatePart(DateInterval.WeekOfYear, datum, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        kw = "KW: " & week
    End Sub

    Function DataGridView_ExportTXT(ByVal DataGridView1 As DataGridView, ByVal Filename As String) As Boolean
        ' Defaults are a comma separator and unquoted text.
        Return DataGridView_ExportTXT(DataGridView1, Filename, ",", False)
    End Function
    Function DataGridView_ExportTXT(ByVal DataGridView1 As DataGridView, ByVal Filename As String, ByVal FieldSep As String) As Boolean
        Return DataGridView_ExportTXT(DataGridView1, Filename, FieldSep, False)
    End Function
    Function DataGridView_ExportTXT(ByVal DataGridView1 As DataGridView, ByVal Filename As String, ByVal FieldSep As String, ByVal QuoteText As Boolean) As Boolean
        ' Stays False unless every row is written without an exception.
        DataGridView_ExportTXT = False

        Dim OutFile As System.IO.StreamWriter = Nothing

        Try
            ' False overwrites any existing file; Encoding.Default is the system's ANSI code page.
            OutFile = My.Computer.FileSystem.OpenTextFileWriter(Filename, False, System.Text.Encoding.Default)
        Catch exFile As Exception
            MsgBox("Textdatei konnte nicht erstellt werden!" & vbNewLine & exFile.Message, MsgBoxStyle.Exclamation)
        End Try
        If Not (OutFile Is Nothing) Then
            Try
                With DataGridView1
                    Dim ColIndex, I As Integer
                    Dim CellValue As String

                    'Spaltenkopfzeile
                    For ColIndex = 1 To 8
                        ' The separator goes before each column but the first. Exactly eight
                        ' columns are read, so a grid with fewer columns raises an exception,
                        ' which the Catch below reports, and the function returns False.
                        If ColIndex > 1 Then OutFile.Write(FieldSep)
                        OutFile.Write(.Columns(ColIndex - 1).HeaderText)
                    Next ColIndex
                    OutFile.WriteLine()

                    'für alle Zeilen
                    For I = 1 To .RowCount
                        'für alle Spalten
                        For ColIndex = 1 To 8
                            If ColIndex > 1 Then OutFile.Write(FieldSep)

                            'Werte der Spalten formatieren
                            If .Columns(ColIndex - 1).ValueType Is GetType(String) OrElse .Columns(ColIndex - 1).
                                    ValueType Is GetType(Date) Then
                                If QuoteText Then
                                    CellValue = """"c & .Rows(I - 1).Cells(ColIndex - 1).Value & """"c
                                Else
                                    CellValue = .Rows(I - 1).Cells(ColIndex - 1).Value
                                End If
                            ElseIf .Columns(ColIndex - 1).ValueType Is GetType(Boolean) Then
                                ' Booleans are written as -1 and 0, the numeric values of True and
                                ' False.
                                CellValue = IIf(CBool(.Rows(I - 1).Cells(ColIndex - 1).Value), "-1", "0")
                            Else
                                ' Str always uses a period as the decimal point and puts a leading
                                ' space before non-negative numbers, which Trim removes, e.g. 7.5
                                ' becomes " 7.5" and then "7.5".
                                CellValue = Str(.Rows(I - 1).Cells(ColIndex - 1).Value).Trim
                            End If
                            OutFile.Write(CellValue)
                        Next ColIndex
                        OutFile.WriteLine()
                    Next I
                End With

                DataGridView_ExportTXT = True
            Catch exExport As Exception
                MsgBox("Fehler beim Erstellen der Exportdatei!" & vbNewLine & exExport.Message, MsgBoxStyle.Exclamation)
            End Try
            ' The file is closed even after an export error, so partly written output stays on
            ' disk.
            OutFile.Close()
            OutFile = Nothing
        End If

    End Function


    ''' <summary>
    ''' feiertag is set only when a holiday matches; otherwise the caller's value is left unchanged.
    ''' Datum is compared including its time, so it must be at midnight to match.
    ''' </summary>
    Public Sub IstFeiertag(ByRef Datum As Date, ByRef feiertag As String)
        Dim jahr As Integer, ostersonntag As Date
        jahr = Year(Datum)

        'feststehende Feiertage
        If Datum = CDate("01.01." & jahr) Then
            feiertag = "Neujahr"
        ElseIf Datum = CDate("01.05." & jahr) Then
            feiertag = "Maifeiertag"
        ElseIf Datum = CDate("03.10." & jahr) Then
            feiertag = "Tag der Deutschen Einheit"
        ElseIf Datum = CDate("25.12." & jahr) Then
            feiertag = "1. Weihnachtstag"
        ElseIf Datum = CDate("26.12." & jahr) Then
            feiertag = "2. Weihnachtstag"
        Else
            'die vom Osterdatum abhängigen Feiertage 
            ostersonntag = HolOsterdatum(Year(Datum))
            ' The offsets from Easter Sunday are: Good Friday -2, Easter Monday +1, Ascension +39,
            ' Whit Sunday +49 and Whit Monday +50. For example, Easter on 31 March 2024 puts
            ' Ascension on 9 May.
            If Datum = DateTime.FromOADate(ostersonntag.ToOADate - 2) Then
                feiertag = "Karfreitag"
            ElseIf Datum = ostersonntag Then
                feiertag = "Ostersonntag"
            ElseIf Datum = DateTime.FromOADate(ostersonntag.ToOADate + 1) Then
                feiertag = "Ostermontag"
            ElseIf Datum = DateTime.FromOADate(ostersonntag.ToOADate + 39) Then
                feiertag = "Christi Himmelfahrt"
            ElseIf Datum = DateTime.FromOADate(ostersonntag.ToOADate + 49) Then
                feiertag = "Pfingstsonntag"
            ElseIf Datum = DateTime.FromOADate(ostersonntag.ToOADate + 50) Then
                feiertag = "Pfingstmontag"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses Gauss's Easter formula with the constants 24 and 5. For 2024: A=10, B=0, C=1, D=214 Mod
    ''' 30=4, E=33 Mod 7=5, and Tag=22+4+5=31, which gives 31 March.
    ''' </summary>
    Function HolOsterdatum(ByRef Jahr As Short) As Date
        Dim A As Short, B As Short, C As Short, D As Short, E As Short
        Dim Tag As Short, Mon As Short

        A = Jahr Mod 19
        B = Jahr Mod 4
        C = Jahr Mod 7
        D = (19 * A + 24) Mod 30
        E = (2 * B + 4 * C + 6 * D + 5) Mod 7
        Tag = 22 + D + E
        Mon = 3
        If Tag > 31 Then
            ' A day past 31 March moves into April: 22+D+E-31 = D+E-9.
            Tag = D + E - 9
            Mon = 4
        End If
        ' Gauss's two exceptions, checked after the change to April: 26 April becomes 19 April
        ' (2076), and 25 April with D = 28, E = 6 and A > 10 becomes 18 April (2049).
        If Tag = 26 And Mon = 4 Then
            Tag = 19
        ElseIf Tag = 25 And Mon = 4 And D = 28 And E = 6 And A > 10 Then
            Tag = 18
        End If
        Return DateSerial(Jahr, Mon, Tag)
    End Function

End Module
