''' <summary>
''' First and last day of the month of a "d-M-yyyy" text.
''' </summary>
Public Class CalculoFechas
    Public Function FirstDayOfMonth(ByVal Fecha As String) As Date
        Dim d As Date = Date.ParseExact(Fecha, "d-M-yyyy", Globalization.CultureInfo.InvariantCulture)
        Return New Date(d.Year, d.Month, 1)
    End Function

    Public Function LastDayOfMonth(ByVal Fecha As String) As Date
        Return FirstDayOfMonth(Fecha).AddMonths(1).AddDays(-1)
    End Function
End Class
