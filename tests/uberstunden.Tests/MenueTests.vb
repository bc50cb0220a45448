Imports uberstunden

'Arbeitszeiten, Spalten, Farbe, Einstellen, About
Public Class MenueTests

    <Fact>
    Public Sub Zeiten_speichert_eine_Montagszeit_die_der_Kalender_nimmt()
        NeuerOrdner()
        Dim fenster = HauptfensterZeigen()
        fenster.ZeitenToolStripMenuItem.PerformClick()
        Assert.False(fenster.Enabled)
        ' Only the time of day is read and saved as "07:15" in mofr. Emptied wage fields give 0
        ' for Stdlohn and üStdlohn.
        fenster.Form3.DateTimePicker1.Value = New Date(2008, 11, 24, 7, 15, 0)
        fenster.Form3.MaskedTextBox1.Text = ""
        fenster.Form3.NumericUpDown2.Text = ""
        fenster.Form3.OK_Button.PerformClick()
        Assert.True(fenster.Enabled)
        Assert.Equal("07:15", uberstunden.My.MySettings.Default.mofr)
        Assert.Equal({0, 0}, {uberstunden.My.MySettings.Default.Stdlohn, uberstunden.My.MySettings.Default.üStdlohn})
        fenster.ZeitenToolStripMenuItem.PerformClick()
        fenster.Form3.DateTimePicker1.Value = New Date(2008, 11, 24, 9, 0, 0)
        ' Cancel must keep the saved time, which the calendar then uses as Monday's start.
        fenster.Form3.Cancel_Button.PerformClick()
        Assert.Equal("07:15", uberstunden.My.MySettings.Default.mofr)
        fenster.Button2.PerformClick()
        fenster.oFrm2.EMonthCalendar.SetDate(New Date(2026, 3, 2))
        Assert.Equal("07:15", fenster.oFrm2.ExtendedDateTimePicker4.Text)
        fenster.oFrm2.Close()
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Spalten_aus_und_wieder_einblenden()
        NeuerOrdner()
        Dim fenster = HauptfensterZeigen()
        Dim spalten = fenster.ÜberstundenDataGridView.Columns
        fenster.NotizenToolStripMenuItem1.PerformClick()
        Assert.False(spalten(7).Visible)
        Assert.True(fenster.NotizenToolStripMenuItem1.Checked)
        fenster.MonatToolStripMenuItem.PerformClick()
        Assert.False(spalten(1).Visible)
        fenster.NotizenToolStripMenuItem1.PerformClick()
        Assert.True(spalten(7).Visible)
        Assert.Equal(CheckState.Unchecked, fenster.NotizenToolStripMenuItem1.CheckState)
        spalten(5).Visible = False
        fenster.AusblendenToolStripMenu.PerformClick()
        ' A checked item marks a hidden column, and item i stands for column i+1. Columns 1 and 5
        ' are hidden, so items 0 and 4 are checked. The checks are read from the columns when the
        ' menu opens, so the column hidden directly is counted too.
        Assert.Equal({True, False, False, False, True, False, False}, fenster.AusblendenToolStripMenu.DropDownItems.Cast(Of ToolStripMenuItem).Select(Function(e) e.Checked))
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Farbe_färbt_das_Farblabel()
        NeuerOrdner()
        Dim fenster = HauptfensterZeigen()
        Dim vorher = fenster.FarbLabel1.BackColor
        BeimDialog(Abbrechen)
        fenster.FarbeToolStripMenuItem1.PerformClick()
        Assert.Equal(vorher, fenster.FarbLabel1.BackColor)
        ' The callback sets the colour before answering OK, as a user picking orange would. Cancel
        ' must leave the label's colour unchanged.
        BeimDialog(Sub(f)
                       fenster.ColorDialog1.Color = Color.Orange
                       f.DialogResult = DialogResult.OK
                   End Sub)
        fenster.FarbeToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.Orange, fenster.FarbLabel1.BackColor)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub Einstellen_speichert_Radio12()
        NeuerOrdner()
        Dim fenster = HauptfensterZeigen()
        Dim angezeigt As Boolean = True
        ' The dialog first shows RadioButton12 unchecked. OK must write the new choice to Radio12.
        BeimDialog(Sub(f)
                       Dim optionen = CType(f, Optionen)
                       angezeigt = optionen.RadioButton12.Checked
                       optionen.RadioButton12.Checked = True
                       optionen.OK_Button.PerformClick()
                   End Sub)
        fenster.AusblendenToolStripMenuItem.PerformClick()
        Assert.False(angezeigt)
        Assert.True(uberstunden.My.MySettings.Default.Radio12)
        fenster.Close()
    End Sub

    <Fact>
    Public Sub About_zeigt_Name_und_Version()
        NeuerOrdner()
        Dim fenster = HauptfensterZeigen()
        Dim text As String = ""
        BeimDialog(Sub(f)
                       Dim about = CType(f, AboutBox1)
                       ' The product name and the version label are joined with a space and
                       ' compared as one string.
                       text = about.LabelProductName.Text & " " & about.LabelVersion.Text
                       about.OKButton.PerformClick()
                   End Sub)
        fenster.AboutToolStripMenuItem.PerformClick()
        Assert.Equal("Überstunden Version 1.0.0.0", text)
        fenster.Close()
    End Sub
End Class
