'Kalender, der auch unter Mono Click und DoubleClick meldet (für den Doppelklick auf ein Datum in Form2)
Public Class EMonthCalendar
    Inherits MonthCalendar

    Public Sub New()
        SetStyle(ControlStyles.StandardClick Or ControlStyles.StandardDoubleClick, True)
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        Me.New()
        container.Add(Me)
    End Sub
End Class
