''' <summary>
''' Holds a yyyymmdd target so that FindByDate can act as a predicate matching a Holiday with that
''' Date.
''' </summary>
Public Class HolidayFinder

    Property [Date] As Integer

    Public Sub New()
        Me.Date = 0
    End Sub

    Public Sub New(ByVal p_Date As Integer)
        Me.Date = p_Date
    End Sub

    Function FindByDate(ByVal p_Holiday As Holiday) As Boolean
        Return (p_Holiday.Date = Me.Date)
    End Function

End Class
