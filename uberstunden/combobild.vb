Module combobild
    'Setzt das Bild der PictureBox an ihrer Stelle in die ComboBox
    Public Sub ComboBox_AddPicture(ByVal form As Form, ByVal combo As ComboBox, ByVal bild As PictureBox)
        Dim stelle As Point = combo.PointToClient(form.PointToScreen(bild.Location))
        form.Controls.Remove(bild)
        combo.Controls.Add(bild)
        bild.Location = stelle
        bild.BringToFront()
    End Sub
End Module
