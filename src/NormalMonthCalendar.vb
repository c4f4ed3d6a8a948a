''' <summary>
''' MonthCalendar subclass with no added behaviour, shared like NormalButton.
''' </summary>
Public Class NormalMonthCalendar
    Inherits MonthCalendar

End Class
