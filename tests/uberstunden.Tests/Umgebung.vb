Imports System.Reflection
Imports uberstunden

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Gemeinsame Vorbereitung: eine Kopie der leeren Datenbank in einem eigenen Ordner, Arbeitszeiten gesetzt
Module Umgebung

    Friend Function NeuerOrdner() As String
        Dim ordner As String = Path.Combine(Path.GetTempPath(), "uberstunden-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ordner)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MyDatabase.sdf"), Path.Combine(ordner, "MyDatabase.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", ordner)
        Arbeitszeiten()
        Return ordner
    End Function

    'Montag bis Sonntag 08:00 bis 16:00, 30 Minuten Pause
    Friend Sub Arbeitszeiten()
        With uberstunden.My.MySettings.Default
            .update = True
            .mofr = "08:00" : .diefr = "08:00" : .mifr = "08:00" : .dofr = "08:00" : .frfr = "08:00" : .safr = "08:00" : .sofr = "08:00"
            .mosp = "16:00" : .diesp = "16:00" : .misp = "16:00" : .dosp = "16:00" : .frsp = "16:00" : .sasp = "16:00" : .sosp = "16:00"
            .mopa = "00:30" : .diepa = "00:30" : .mipa = "00:30" : .dopa = "00:30" : .frpa = "00:30" : .sapa = "00:30" : .sopa = "00:30"
            .Radio12 = False
        End With
    End Sub

    'Einen Tag über den TableAdapter des Programms eintragen (ist und über in Minuten)
    Friend Sub Tag(ByVal datum As Date, ByVal ist As Long, ByVal über As Long, Optional ByVal notiz As String = " ",
                   Optional ByVal arbeitzeit As String = "ist 08:00  bis 16:00  /soll 08:00  bis 16:00", Optional ByVal pause As String = "ist 30  /soll  30 minuten")
        Dim kw As Integer = DatePart(DateInterval.WeekOfYear, datum, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        Dim adapter As New _MyDatabase_1DataSetTableAdapters.überstundenTableAdapter
        adapter.Insert(CStr(kw), Format(datum, "MMMM"), datum, Format(datum, "dddd"), "0  Stunden  " & über & "  minuten ", notiz, arbeitzeit, über, ist, pause, Nothing)
    End Sub

    'Drei Tage im März, einer mit Notiz
    Friend Sub DreiTage()
        Tag(New Date(2026, 3, 2), 465, 15, "Besprechung Müller")
        Tag(New Date(2026, 3, 3), 510, 60)
        Tag(New Date(2026, 3, 9), 450, 0)
    End Sub

    'Hauptfenster wie beim Programmstart zeigen
    Friend Function HauptfensterZeigen() As Stunden
        Dim fenster As New Stunden
        fenster.Show()
        Application.DoEvents()
        Return fenster
    End Function

    'Eine geschützte On…-Methode des Grids aufrufen, wie das Grid selbst es bei Maus und Tasten tut
    Friend Sub GridMeldet(ByVal grid As DataGridView, ByVal methode As String, ByVal daten As EventArgs)
        GetType(DataGridView).GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {daten})
    End Sub

    'Ob das X-Fenster Maus und Tasten annimmt (Mono führt das in seiner Klasse Hwnd)
    Friend Function NimmtEingaben(ByVal fenster As Form) As Boolean
        Dim hwnd As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Hwnd")
        Return hwnd.GetProperty("Enabled").GetValue(hwnd.GetMethod("ObjectFromHandle").Invoke(Nothing, {fenster.Handle}))
    End Function

    'Die Zeilen der Datenbankdatei selbst, sortiert nach Datum
    Friend Function Gespeichert(ByVal ordner As String) As DataTable
        Dim tabelle As New DataTable
        Using verbindung As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(ordner, "MyDatabase.sdf"))
            Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM [überstunden] ORDER BY Datum, lfNr", verbindung)
                adapter.Fill(tabelle)
            End Using
        End Using
        Return tabelle
    End Function

    'Die angezeigten Daten einer Spalte des Grids
    Friend Function Spalte(ByVal fenster As Stunden, ByVal name As String) As String()
        Return fenster.ÜberstundenBindingSource.List.Cast(Of DataRowView).Select(Function(zeile) CStr(zeile(name))).ToArray
    End Function

    'Beantwortet die nächsten modalen Dialoge der Reihe nach, sobald sie offen sind
    Friend Sub BeimDialog(ByVal ParamArray antworten() As Action(Of Form))
        Dim erledigt As New List(Of Form)
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not erledigt.Contains(f))
                                 If dialog Is Nothing Then Return
                                 erledigt.Add(dialog)
                                 If erledigt.Count = antworten.Length Then uhr.Stop()
                                 antworten(erledigt.Count - 1)(dialog)
                             End Sub
        uhr.Start()
    End Sub

    'Antwort für einen Dateidialog: diesen Dateinamen bestätigen (Felder des Mono-Dialogs)
    Friend Function Datei(ByVal name As String) As Action(Of Form)
        Return Sub(f)
                   Dim dialog As Object = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                   Dim feld = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                   CType(feld("fileNameComboBox"), ComboBox).Text = name
                   CType(feld("openSaveButton"), Button).PerformClick()
               End Sub
    End Function

    Friend ReadOnly Abbrechen As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Cancel
End Module
