'DateTimePicker, der seine Hintergrundfarbe zeigt (Form2 färbt damit die Überstunden)
Public Class ExtendedDateTimePicker
    Inherits DateTimePicker

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        'Textfeld ohne die Auf-/Ab-Knöpfe rechts
        Dim textfeld As New Rectangle(2, 2, ClientSize.Width - 20, ClientSize.Height - 4)
        Using pinsel As New SolidBrush(BackColor)
            e.Graphics.FillRectangle(pinsel, textfeld)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, textfeld, ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
    End Sub
End Class
