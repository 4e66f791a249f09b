''' <summary>
''' Names the solar term a date falls in, out of the 24 in c_SekkiStrings, and flags the day on
''' which one begins. getSekki turns the date into a whole day number with proc_YMDT2JD. It converts
''' that day and the next into elapsed time in units of 36525 days, and gets a longitude for each
''' from proc_Longitude_Sun, which sums cosine terms and reduces every angle with
''' proc_Normalization_Angle. Each longitude is floored to its 15° sector. The next day's sector
''' picks the name, and Flag is set when the two sectors differ. All members are Shared and keep no
''' state between calls.
''' </summary>
Public Class Sekki
    Public Class SekkiType
        Public Name As String
        ''' <summary>
        ''' True only when the longitude moves into a new 15° sector between the given day and the
        ''' next one.
        ''' </summary>
        Public Flag As Boolean
    End Class

    ''' <summary>
    ''' 角度を radian に変換する係数
    ''' </summary>
    Private Shared c_k As Double = System.Math.PI / 180
    ''' <summary>
    ''' Entry i names the sector that starts at 15*i degrees, so entry 0 starts at 0° and the 24
    ''' entries cover the whole circle.
    ''' </summary>
    Private Shared c_SekkiStrings() As String = New String() _
                                        {"春分", "清明", "穀雨", "立夏", "小満", "芒種" _
                                       , "夏至", "小暑", "大暑", "立秋", "処暑", "白露" _
                                       , "秋分", "寒露", "霜降", "立冬", "小雪", "大雪" _
                                       , "冬至", "小寒", "大寒", "立春", "雨水", "啓蟄"}


    ''' <summary>
    ''' YMDT から通日を求める
    ''' </summary>
    ''' <param name="p_year">西暦年</param>
    ''' <param name="p_month">月</param>
    ''' <param name="p_day">日</param>
    ''' <param name="p_hour">時</param>
    ''' <param name="p_min">分</param>
    ''' <param name="p_sec">秒</param>
    Private Shared Function proc_YMDT2JD(ByVal p_year As Integer _
                               , ByVal p_month As Integer _
                               , ByVal p_day As Integer _
                               , ByVal p_hour As Integer _
                               , ByVal p_min As Integer _
                               , ByVal p_sec As Integer) As Double


        ' ***** 入力時刻の通日を求める
        If (p_month < 3) Then
            ' January and February count as months 13 and 14 of the year before, so a leap day
            ' falls at the end of the counted year; 2001-02-10 is computed as year 2000, month 14.
            p_year = p_year - 1
            p_month = p_month + 12
        End If

        Dim Result As Integer
        ' Whole days before the month: 365.25 per year, plus the 400-year correction and minus the
        ' 100-year one, then 30.59 per month past March. Traced for 2000-03-01: 730500 + 5 - 20 +
        ' 30 + 1721088 = 2451603, and adding the day gives 2451604.
        Result = Fix(365.25 * p_year)
        Result = Result + Fix(p_year / 400)
        Result = Result - Fix(p_year / 100)
        Result = Result + Fix(30.59 * (p_month - 2))
        Result = Result + 1721088 ' ←なんのこっちゃ

        Result = Result + p_day

        ' ***** 時刻部分の通日を求める
        Dim w_time As Integer
        ' The time of day can only add whole days. Hours, minutes and seconds are each truncated,
        ' summed as hours and divided by 24, so any time before 24:00 adds 0 and the result stays
        ' a whole number.
        w_time = Fix(p_sec / 3600)
        w_time = w_time + Fix(p_min / 60)
        w_time = w_time + Fix(p_hour)
        w_time = Fix(w_time / 24)

        Result = Result + w_time

        Return Result

    End Function

    ''' <summary>
    ''' 角度の正規化 [ 0 度以上 360 度未満がいいらしい ]
    ''' </summary>
    ''' <param name="p_angle">正規化する角度</param>
    ''' <returns>正規化された角度</returns>
    Private Shared Function proc_Normalization_Angle(ByVal p_angle As Double) As Double

        Dim w_angle As Double

        ' A negative angle is mirrored, reduced and taken from 360: -30 gives 30, then 330. An
        ' exact negative multiple of 360, such as -360, comes back as 360.
        If p_angle < 0 Then
            w_angle = -(p_angle)
            Dim w As Double = Int(w_angle / 360)
            w_angle = w_angle - (360 * w)
            w_angle = 360 - w_angle
        Else
            ' Int floors the turn count, so 725 gives 2 turns and 725 - 720 = 5.
            w_angle = Int(p_angle / 360)
            w_angle = p_angle - (360 * w_angle)
        End If

        Return w_angle

    End Function

    ''' <summary>
    ''' 太陽の視黄経を求める
    ''' </summary>
    ''' <param name="p_t">世紀数</param>
    ''' <returns>太陽の視黄経[°]</returns>
    Private Shared Function proc_Longitude_Sun(ByVal p_t As Double) As Double

        Dim w_angel As Double
        Dim w_lon As Double

        ' Each term adds amplitude × cos(rate × t + phase). The angle is in degrees, is reduced
        ' first, and is turned to radians by c_k.
        w_angel = proc_Normalization_Angle(31557 * p_t + 161)
        w_lon = 0.0004 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(29930 * p_t + 48)
        w_lon = w_lon + 0.0004 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(2281 * p_t + 221)
        w_lon = w_lon + 0.0005 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(155 * p_t + 118)
        w_lon = w_lon + 0.0005 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(33718 * p_t + 316)
        w_lon = w_lon + 0.0006 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(9038 * p_t + 64)
        w_lon = w_lon + 0.0007 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(3035 * p_t + 110)
        w_lon = w_lon + 0.0007 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(65929 * p_t + 45)
        w_lon = w_lon + 0.0007 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(22519 * p_t + 352)
        w_lon = w_lon + 0.0013 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(45038 * p_t + 254)
        w_lon = w_lon + 0.0015 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(445267 * p_t + 208)
        w_lon = w_lon + 0.0018 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(19 * p_t + 159)
        w_lon = w_lon + 0.0018 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(32964 * p_t + 158)
        w_lon = w_lon + 0.002 * Math.Cos(c_k * w_angel)

        w_angel = proc_Normalization_Angle(71998.1 * p_t + 265.1)
        w_lon = w_lon + 0.02 * Math.Cos(c_k * w_angel)

        ' This term's amplitude falls with t as 1.9147 - 0.0048 t, applied as two additions on the
        ' same angle.
        w_angel = proc_Normalization_Angle(35999.05 * p_t + 267.52)
        w_lon = w_lon - 0.0048 * p_t * Math.Cos(c_k * w_angel)
        w_lon = w_lon + 1.9147 * Math.Cos(c_k * w_angel)

        ' The term that is linear in t is reduced before 280.4659 is added, and the sum of all
        ' terms goes through proc_Normalization_Angle once more.
        w_angel = proc_Normalization_Angle(36000.7695 * p_t)
        w_angel = proc_Normalization_Angle(w_angel + 280.4659)
        w_lon = proc_Normalization_Angle(w_lon + w_angel)

        Return w_lon

    End Function

    ''' <summary>
    ''' 節気を求める関数
    ''' </summary>
    ''' <param name="p_year">西暦年</param>
    ''' <param name="p_month">月</param>
    ''' <param name="p_day">日</param>
    Public Shared Function getSekki(ByVal p_year As Integer, ByVal p_month As Integer, ByVal p_day As Integer) As SekkiType

        ' ***** 返値の初期化
        Dim w_myValue As New SekkiType()

        Dim w_lon1 As Double    ' その日の太陽の視黄経
        Dim w_lon2 As Double    ' その翌日の太陽の視黄経

        Dim w_nitchu_normal As Double
        Dim w_nitchu_next As Double

        Dim w_jd As Double          ' 通日
        Dim w_daynum As Double      ' 端数
        Dim w_tz As Double

        ' ***** 入力時刻の通日を求める
        w_jd = proc_YMDT2JD(p_year, p_month, p_day, 0, 0, 0)
        ' proc_YMDT2JD returns a whole day, so w_daynum starts at 0. Subtracting 0.375 and adding
        ' 0.5 leaves 0.125 day (3 h) on top of the day number.
        w_nitchu_normal = Int(w_jd)
        w_daynum = w_jd - w_nitchu_normal
        w_daynum = w_daynum - 0.375
        w_tz = w_daynum + 0.5
        w_tz = w_tz / 36525
        ' Time is counted from day 2451545 in units of 36525 days; day 2451604 gives (59 + 0.125)
        ' / 36525 ≈ 0.0016188.
        w_tz = w_tz + ((w_nitchu_normal - 2451545.0#) / 36525)

        w_lon1 = proc_Longitude_Sun(w_tz)

        ' The next day is worked out the same way, so a sector change between the two results
        ' marks the given day.
        w_jd = w_jd + 1
        w_nitchu_next = Int(w_jd)
        w_daynum = w_jd - w_nitchu_next
        w_daynum = w_daynum - 0.375
        w_tz = w_daynum + 0.5
        w_tz = w_tz / 36525
        w_tz = w_tz + ((w_nitchu_next - 2451545.0#) / 36525)

        w_lon2 = proc_Longitude_Sun(w_tz)

        Dim w1, w2 As Double
        ' Flooring to 15° sectors sends 359.8° to 345 and 0.7° to 0. Those two days differ, so the
        ' name comes from sector 0, 春分, and Flag is set.
        w1 = 15 * Int(w_lon1 / 15)
        w2 = 15 * Int(w_lon2 / 15)

        ' Name is the same in both branches and comes from w2 / 15, which runs from 0 to 23; only
        ' Flag differs.
        If (w1 <> w2) Then
            w_myValue.Name = c_SekkiStrings(Fix(w2) / 15)
            w_myValue.Flag = True
        Else
            w_myValue.Name = c_SekkiStrings(Fix(w2) / 15)
            w_myValue.Flag = False
        End If

        Return w_myValue ' 後で関数型へ

    End Function

End Class
