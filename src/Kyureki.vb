' Converts a Gregorian date to its Japanese lunisolar month and day and its rokuyou label.
' getKyureki reads the month and day from JapaneseLunisolarCalendar and renumbers months at and
' after a leap month. It then picks the label from (month + day) mod 6.
Imports System.Globalization

Public Class Kyureki

    Structure KyurekiType
        Public Kyureki As String
        Public Rokuyou As String
    End Structure
    Public Shared Function getKyureki(p_date As DateTime) As KyurekiType

        Dim l_rekio As Globalization.JapaneseLunisolarCalendar

        l_rekio = New Globalization.JapaneseLunisolarCalendar()

        Dim l_month As Integer
        Dim l_day As Integer
        Dim l_firstofyear As DateTime

        ' 旧暦日付の取得
        l_month = l_rekio.GetMonth(p_date)
        l_day = l_rekio.GetDayOfMonth(p_date)

        ' 旧暦元旦の取得
        l_firstofyear = l_rekio.AddDays(p_date, 1 - l_rekio.GetDayOfYear(p_date))

        ' 閏の設定、設定されるのは日付の小さいほう
        Dim l_leapmonth As Integer
        Dim l_leapmonth_str As String

        ' Looks up the leap month for the lunar year that contains p_date, found through that
        ' year's first day.
        l_leapmonth = l_rekio.GetLeapMonth( _
            l_rekio.GetYear(l_firstofyear), _
            l_rekio.GetEra(l_firstofyear))

        l_leapmonth_str = ""
        ' GetMonth counts the leap month as a month number of its own, so months from it onward
        ' shift down by one. With leap month 5, month 5 shows as 閏4 and month 6 shows as 5.
        If l_leapmonth > 0 Then
            If l_month = l_leapmonth Then
                l_leapmonth_str = "閏"
            End If

            If l_month - l_leapmonth >= 0 Then
                l_month = l_month - 1
            End If

        End If

        ' 6曜の設定
        Dim l_roukuyou As Integer
        ' Uses the renumbered month; for example, month 1 day 1 gives 2.
        l_roukuyou = (l_month + l_day) Mod 6

        ' 旧暦の月と日付を足し、6で割ったあまりにより求める
        ' 0:大安 1:赤口 2:先勝 3:友引 4:先負 5:仏滅
        Dim l_roukuyou_str As String
        l_roukuyou_str = ""
        Select Case l_roukuyou
            Case 0
                l_roukuyou_str = "大安"
            Case 1
                l_roukuyou_str = "赤口"
            Case 2
                l_roukuyou_str = "先勝"
            Case 3
                l_roukuyou_str = "友引"
            Case 4
                l_roukuyou_str = "先負"
            Case 5
                l_roukuyou_str = "仏滅"

        End Select


        ' Month and day are space-padded to width 2, as in " 4月 5日", with 閏 prefixed for a leap
        ' month.
        getKyureki.Kyureki = String.Format("{0}{1}月{2}日", _
                                 l_leapmonth_str, _
                                 l_month.ToString.PadLeft(2, " "), _
                                 l_day.ToString.PadLeft(2, " "))


        getKyureki.Rokuyou = l_roukuyou_str

    End Function

End Class
