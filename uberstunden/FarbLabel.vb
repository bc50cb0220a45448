'Farbiges Label (Farbstreifen im Hauptfenster und Kopfzeile im Notizen-Fenster)
Public Class FarbLabel
    Inherits Label
End Class
