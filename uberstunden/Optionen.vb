''' <summary>
''' Options dialog for holidays. On Load the two radio buttons mirror My.Settings.Radio12, with
''' RadioButton12 checked when it is set and RadioButton11 otherwise. OK stores RadioButton12's
''' state, saves the settings and returns OK. Cancel returns Cancel and leaves the settings
''' unchanged.
''' </summary>
Public Class Optionen

    Private Sub Optionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Feiertage: Radio12 gesetzt heißt, Form2 setzt die Zeiten eines Feiertags auf 0
        RadioButton12.Checked = My.Settings.Radio12
        RadioButton11.Checked = Not My.Settings.Radio12
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.Radio12 = RadioButton12.Checked
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
