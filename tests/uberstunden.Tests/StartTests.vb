Imports uberstunden

'Start, erster Start, Beenden
Public Class StartTests

    ''' <summary>
    ''' Days are inserted out of date order, and the grid must show them sorted by Datum.
    ''' </summary>
    <Fact>
    Public Sub Start_zeigt_die_gespeicherten_Tage_sortiert_mit_Summen()
        NeuerOrdner()
        ' The working directory is moved away, so the database must be found through DataDirectory
        ' and not relative to the current folder.
        Environment.CurrentDirectory = Path.GetTempPath()   'gestartet aus einem anderen Ordner
        Tag(New Date(2026, 3, 10), 480, 30)
        Tag(New Date(2026, 3, 2), 465, 15)
        Dim fenster = HauptfensterZeigen()
        Assert.Equal({"02.03.2026", "10.03.2026"}, Spalte(fenster, "Datum"))
        ' Ist is 465 + 480 = 945 minutes, which is 15,75 hours. Über is 15 + 30 = 45 minutes,
        ' which is 0,75 hours. Soll is ist minus über, 900 minutes or 15,00 hours, written with a
        ' decimal comma.
        Assert.Equal("15,75", fenster.TextBox3.Text)
        Assert.Equal("15,00", fenster.TextBox6.Text)
        Assert.Equal("0,75", fenster.TextBox4.Text)
        ' Index 0 of ComboBox1 stands for all months, as ComboBox1_SelectedIndexChanged treats it.
        Assert.Equal(13, fenster.ComboBox1.Items.Count)
        Assert.Contains("KW: ", fenster.label6.Text)
        Assert.Contains(Format(Now, "D"), fenster.label6.Text)
        Assert.Contains("Die Größe ist : 8 KB", fenster.ToolStripStatusLabel2.Text)
        Assert.Same(fenster.ComboBox1, fenster.PictureBox1.Parent)
        Assert.True(fenster.MenuStrip1.Right < fenster.ComboBox1.Left + fenster.ComboBox1.Width \ 2)
        Assert.True(fenster.KWToolStripTextBox.Width >= 80)
        Assert.True(fenster.Enabled)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Erster_Start_öffnet_die_Arbeitszeiten_und_sperrt_das_Hauptfenster()
        NeuerOrdner()
        ' An empty mofr setting is what the test uses to start the program as on a first start.
        uberstunden.My.MySettings.Default.mofr = ""
        Dim fenster As New Stunden
        Dim gesperrt, dialog, eingaben As Boolean
        ' BeginInvoke runs the checks after the Shown handlers, when the lock requested during
        ' Load has been applied.
        AddHandler fenster.Shown, Sub() fenster.BeginInvoke(New MethodInvoker(
            Sub()
                gesperrt = Not fenster.Enabled
                dialog = fenster.Form3.Visible
                fenster.Form3.Cancel_Button.PerformClick()
                ' Besides Enabled, the native window must accept mouse and keys again once the
                ' dialog is cancelled.
                eingaben = fenster.Enabled AndAlso NimmtEingaben(fenster)
                fenster.Close()
            End Sub))
        'in der Nachrichtenschleife wie beim Programmstart
        Application.Run(fenster)
        Assert.True(gesperrt)
        Assert.True(dialog)
        Assert.True(eingaben)
    End Sub

    <Fact>
    Public Sub Exit_speichert_und_der_nächste_Start_stellt_die_Größe_wieder_her()
        Dim ordner = NeuerOrdner()
        Tag(New Date(2026, 3, 2), 465, 15)
        Dim fenster = HauptfensterZeigen()
        fenster.Size = New Size(900, 600)
        fenster.Location = New Point(30, 40)
        fenster.RichTextBox2.Text = "vor dem Ende"
        ' The note is saved before Exit, and the database file must still hold it after the window
        ' is disposed.
        fenster.Button1.PerformClick()
        fenster.ExitToolStripMenuItem.PerformClick()
        Assert.True(fenster.IsDisposed)
        Assert.Equal("vor dem Ende", Gespeichert(ordner).Rows(0)("Notizen"))
        Dim neu = HauptfensterZeigen()
        ' A new main window must open with the size and position the previous one had when it was
        ' closed.
        Assert.Equal(New Size(900, 600), neu.Size)
        Assert.Equal(New Point(30, 40), neu.Location)
        neu.Close()
    End Sub
End Class
