'RichTextBox des Notizen-Fensters
Public Class ExtendedRichTextBox
    Inherits RichTextBox
End Class
