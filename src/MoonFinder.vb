''' <summary>
''' Wraps a yyyymmdd target so that FindByDate can serve as a List(Of Moon).Find predicate.
''' </summary>
Public Class MoonFinder

    Property [Date] As Integer

    Public Sub New()
        Me.Date = 0
    End Sub

    Public Sub New(ByVal p_Date As Integer)
        Me.Date = p_Date
    End Sub

    Function FindByDate(ByVal p_moon As Moon) As Boolean
        Return (p_moon.Date = Me.Date)
    End Function

End Class
