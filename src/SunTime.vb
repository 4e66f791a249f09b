''' <summary>
''' Computes a sunrise or sunset time for a date and place by refining a guessed fraction of the
''' day. getSuntime starts at 0.25 day for sunrise or 0.7083 for sunset. Each pass turns day count
''' plus guess into T and gets right ascension and declination from calc_ramda, calc_e, calc_alpha
''' and calc_delta. It also gets a rotation angle from calc_theta, a target altitude from calc_r and
''' calc_k, and the needed hour angle from calc_tk. The gap between needed and current hour angle,
''' over 360, is added to the guess. d2time turns the final fraction into a Date on the asked day.
''' </summary>
Public Class SunTime

    Public Enum SunStatus
        Sunset
        Sunrise
    End Enum

    ''' <summary>
    ''' None uses the radius, refraction and parallax terms in calc_k; Include replaces them with a
    ''' fixed -7.36111° term.
    ''' </summary>
    Public Enum Twilight
        None ' 0°00′ほぼ日本
        Include ' 市民薄明-6度
    End Enum


    ''' <summary>
    ''' 日の出の出る時刻を求める
    ''' </summary>
    ''' <param name="p_year">西暦年</param>
    ''' <param name="p_month">月</param>
    ''' <param name="p_day">日</param>
    ''' <param name="p_longitude">観測地点の経度</param>
    ''' <param name="p_latitude">観測地点の緯度</param>
    ''' <param name="p_sunStatus">日出か日没か</param>
    ''' <param name="p_twilight">薄明(α)未実装</param>
    ''' <returns>算出された日の出の時刻</returns>
    Public Shared Function getSuntime(ByVal p_year As Integer, ByVal p_month As Integer, ByVal p_day As Integer, ByVal p_sunStatus As SunStatus, ByVal p_twilight As Twilight, Optional ByVal p_longitude As Double = 0, Optional ByVal p_latitude As Double = 0) As Date

        ' 初期値の設定
        Dim c_k As Double = 0.017453277777777776
        ' So, RR and Po go to calc_k in degrees. With r = 1 they give a target altitude of
        ' 0.0024428 - 0.266994 - 0.585556 ≈ -0.8501°.
        Dim So As Double = 0.266994
        Dim RR As Double = 0.585556
        Dim Po As Double = 0.0024428
        ' A constant added to the day count before T is formed.
        Dim d As Double = 0.0007407407407407407
        Dim X As Double = 135.7717
        Dim Y As Double = 35.0081

        Dim Th As Double
        ' First guesses: 0.25 day is 06:00 and 0.7083333 day is 17:00.
        If p_sunStatus = SunStatus.Sunrise Then
            Th = 0.25
        Else
            Th = 0.7083333333333334
        End If

        ' X and Y replace an argument of exactly 0, so a place on the equator or the zero meridian
        ' cannot be asked for.
        If p_longitude = 0 Then p_longitude = X
        If p_latitude = 0 Then p_latitude = Y

        ' Day count on which 2000-01-01 is -0.875 and 2000-03-01 is 59.125.
        Dim JK As Double = calc_JK(p_year, p_month, p_day)
        Dim diff As Double = 1

        Dim T, ramda, r, e, alpha, delta, k, tk, theta As Double


        ' The loop repeats while the step, either way, is above 0.00005 day (about 4.3 s). A NaN
        ' step ends it.
        Do While (Math.Abs(diff) > 0.00005)
            ' T counts units of 365.25 days, which matches per-year rates such as 360.00769 in
            ' calc_ramda.
            T = ((JK + Th + d) / 365.25)
            ramda = calc_ramda(T, c_k)
            r = calc_r(T, c_k)
            e = calc_e(T)
            alpha = calc_alpha(T, c_k)
            delta = calc_delta(T, c_k)
            theta = calc_theta(T, Th, p_longitude)
            k = calc_k(r, So, RR, Po, p_twilight)
            tk = calc_tk(c_k, k, delta, p_latitude, p_sunStatus)

            ' theta - alpha is the Sun's hour angle at the guessed time, and the step is how far
            ' the needed angle tk lies from it, turned into days by /360. Needing -91.04° against
            ' a current -95° gives 3.96/360 ≈ 0.011 day, about 16 minutes later.
            diff = theta - alpha
            diff = (tk - diff) / 360
            ' theta - alpha may be a whole turn out, so whole days are taken off the step; Th
            ' then stays on the asked day.
            diff = diff - Math.Round(diff)
            Th = Th + diff

        Loop

        ' Only a fraction of 1 or more is folded back here; a negative one is left for the day
        ' shift below.
        If Th >= 1 Then Th = Th - Fix(Th)

        Dim hj As Integer
        Dim mj As Integer
        Dim bj As Integer

        ' Splits the fraction into clock units; 0.5625 gives 13 h 30 min 0 s, which are then added
        ' to midnight of the asked date.
        d2time(Th, hj, mj, bj)
        Dim w As New Date(p_year, p_month, p_day, 0, 0, 0)
        w = w.AddHours(hj)
        w = w.AddMinutes(mj)
        w = w.AddSeconds(bj)


        Dim a1Day = New Date(p_year, p_month, p_day, 0, 0, 0)

        Dim sec As Long = 86400

        ' Shifts w by whole 86400-second days until it lies between midnight and the next
        ' midnight. A fraction of -0.1 first gives 21:36 on the day before, and one shift moves it
        ' to 21:36 on the asked date.
        If (w < a1Day) Then
            While w < a1Day
                w = w.AddSeconds(sec)
            End While
        ElseIf (w > a1Day.AddSeconds(sec)) Then
            While w > a1Day.AddSeconds(sec)
                w = w.AddSeconds(sec * -1)
            End While
        End If

        Return w
    End Function

    ''' <summary>
    ''' Counts 365 days per year and 30 per month, plus Fix(3(M+1)/5) for uneven month lengths, with
    ''' January and February as months 13 and 14 of the year before. For 2000-03-01: 0 + 90 + 1 -
    ''' 33.875 + 2 = 59.125.
    ''' </summary>
    Private Shared Function calc_JK(ByVal Y As Integer, ByVal M As Integer, ByVal D As Integer) As Double
        ' 年変換
        Y = Y - 2000

        ' 月変換
        If M < 3 Then
            M = M + 12
            Y = Y - 1
        End If

        Dim JK As Double
        JK = JK + (365 * Y + 30 * M + D - 33.875 + Fix(3 * (M + 1) / 5))
        ' A leap day is added every 4 years, with no century rule. Int rounds down, so years
        ' before 2000 count their leap days too.
        JK = JK + Int(Y / 4)

        Return JK
    End Function

    '''<summary>
    ''' 太陽視黄経
    '''</summary>
    '''<param name="T">世紀数</param>
    '''<param name="pai">パイ</param>
    Private Shared Function calc_ramda(ByVal T As Double, ByVal pai As Double) As Double
        Dim ramda As Double
        ramda = 280.4603 + 360.00769 * T
        ramda = ramda + (1.9146 - 0.00005 * T) * Math.Sin((357.538 + 359.991 * T) * pai)
        ramda = ramda + 0.02 * Math.Sin((355.05 + 719.981 * T) * pai)
        ramda = ramda + 0.0048 * Math.Sin((234.95 + 19.341 * T) * pai)
        ramda = ramda + 0.002 * Math.Sin((247.1 + 329.64 * T) * pai)
        ramda = ramda + 0.0018 * Math.Sin((297.8 + 4452.67 * T) * pai)
        ramda = ramda + 0.0018 * Math.Sin((251.3 + 0.2 * T) * pai)
        ramda = ramda + 0.0015 * Math.Sin((343.2 + 450.37 * T) * pai)
        ramda = ramda + 0.0013 * Math.Sin((81.4 + 225.18 * T) * pai)
        ramda = ramda + 0.0008 * Math.Sin((132.5 + 659.29 * T) * pai)
        ramda = ramda + 0.0007 * Math.Sin((153.3 + 90.38 * T) * pai)
        ramda = ramda + 0.0007 * Math.Sin((206.8 + 30.35 * T) * pai)
        ramda = ramda + 0.0006 * Math.Sin((29.8 + 337.18 * T) * pai)
        ramda = ramda + 0.0005 * Math.Sin((207.4 + 1.5 * T) * pai)
        ramda = ramda + 0.0005 * Math.Sin((291.2 + 22.81 * T) * pai)
        ramda = ramda + 0.0004 * Math.Sin((234.9 + 315.56 * T) * pai)
        ramda = ramda + 0.0004 * Math.Sin((157.3 + 299.3 * T) * pai)
        ramda = ramda + 0.0004 * Math.Sin((21.1 + 720.02 * T) * pai)
        ramda = ramda + 0.0003 * Math.Sin((352.5 + 1079.97 * T) * pai)
        ramda = ramda + 0.0003 * Math.Sin((329.7 + 44.43 * T) * pai)

        ' Brings ramda into [0, 360) by whole turns, so 725.3 becomes 5.3; an exact 0 stays 0.
        If (ramda > 0) Then

            Do While (ramda >= 360)
                ramda = ramda - 360
            Loop

        Else

            Do While (ramda < 0)
                ramda = 360 + ramda
            Loop
        End If

        Return ramda
    End Function

    '''<summary>
    ''' 太陽距離半径
    '''</summary>
    ''' <param name="T">実数</param>
    ''' <param name="pai">角度をradianに変換する係数</param>
    ''' <returns>算出結果</returns>
    Private Shared Function calc_r(ByVal T As Double, ByVal pai As Double) As Double
        Dim r As Double

        r = (0.007256 - 0.0000002 * T) * Math.Sin((267.54 + 359.991 * T) * pai)
        r = r + 0.000091 * Math.Sin((265.1 + 719.98 * T) * pai)
        ' sin(90°) is 1, so this term is a constant 0.00003.
        r = r + 0.00003 * Math.Sin((90) * pai)
        r = r + 0.000013 * Math.Sin((27.8 + 4452.67 * T) * pai)
        r = r + 0.000007 * Math.Sin((254 + 450.4 * T) * pai)
        r = r + 0.000007 * Math.Sin((156 + 329.6 * T) * pai)
        ' The series is a base-10 logarithm, and Math.Pow turns it back, which keeps r between
        ' about 0.983 and 1.017.
        r = Math.Pow(10, r)
        Return r
    End Function

    '''<summary>
    ''' 黄道傾角
    ''' </summary>
    ''' <param name="T">引数[世紀数]</param>
    '''<returns>計算結果</returns>
    Private Shared Function calc_e(ByVal T As Double) As Double
        Dim e As Double
        e = 23.439291 - 0.000130042 * T

        Return e
    End Function

    '''<summary>
    ''' 赤経
    '''</summary>
    Private Shared Function calc_alpha(ByVal T As Double, ByVal pai As Double) As Double
        Dim alpha As Double
        Dim ramda As Double
        Dim e As Double

        ramda = calc_ramda(T, pai)
        e = calc_e(T)

        ' Atan returns -90° to 90°, so whole 180° steps put alpha in the same half circle as
        ' ramda. For ramda 200°, atan(tan 20° × cos 23.44°) ≈ 18.46°, and adding 180 gives
        ' 198.46°.
        alpha = Math.Atan(Math.Tan(ramda * pai) * Math.Cos(e * pai)) / pai

        If ramda < 180 Then

            Do While (alpha < 0)
                alpha = alpha + 180
            Loop

            Do While (alpha >= 180)
                alpha = alpha - 180
            Loop

        ElseIf ramda >= 180 Then
            Do While (alpha < 180)
                alpha = alpha + 180
            Loop

            Do While (alpha >= 360)
                alpha = alpha - 180
            Loop
        End If
        Return alpha
    End Function

    '''<summary>
    ''' 視位置表示
    '''</summary>
    '''<param name="T">世紀数[12時の世紀数]</param>
    '''<param name="d">小数</param>
    '''<param name="X">観測地点の経度</param>
    Private Shared Function calc_theta(ByVal T As Double, ByVal d As Double, ByVal X As Double) As Double
        Dim theta As Double

        ' 360 * d adds the guessed day fraction as part of a turn, and X adds the longitude, so a
        ' later guess or a place further east gives a larger angle; the result is then reduced to
        ' [0, 360).
        theta = 325.4606 + 360.007700536 * T + 0.00000003879 * T * T + 360 * d + X

        If (theta < 0) Then
            Do While (theta < 0)
                theta = theta + 360
            Loop
        ElseIf theta >= 360 Then
            Do While theta >= 360
                theta = theta - 360
            Loop
        End If
        Return theta
    End Function

    '''<summary>
    ''' 以下振幅と呼ばれる赤緯δ
    '''</summary>
    '''<param name="T">世紀数</param>
    '''<param name="pai">パイ</param>
    Private Shared Function calc_delta(ByVal T As Double, ByVal pai As Double) As Double
        Dim delta As Double
        Dim ramda As Double
        Dim e As Double

        ramda = calc_ramda(T, pai)
        e = calc_e(T)

        ' Asin keeps delta between -e and e, reaching those bounds when sin(ramda) is ±1.
        delta = Math.Asin(Math.Sin(ramda * pai) * Math.Sin(e * pai)) / pai

        Return delta
    End Function

    '''<summary>
    ''' 時hourに対する振幅
    ''' </summary>
    ''' <param name="r">太陽距離半径</param>
    ''' <param name="So">太陽半視直径 : 0.2644 ≒ 0°16′」</param>
    ''' <param name="RR">大気差 : 0.5667 ≒ 0°34′」</param>
    ''' <param name="Po">視差       : 0.002442 ≒ 0°08.8′」</param>
    Private Shared Function calc_k(ByVal r As Double, ByVal So As Double, ByVal RR As Double, ByVal Po As Double, ByVal flag2 As Twilight) As Double
        Dim k As Double
        Dim k1 As Double
        Dim k2 As Double

        k1 = So / r
        k2 = Po / r

        ' Dividing by r scales both the radius and the parallax terms. Include drops So and RR,
        ' giving k = Po/r - 7.36111, about -7.3587° at r = 1.
        If flag2 = Twilight.None Then
            k = k2 - k1 - RR
        Else
            k = k2 - 7.36111
        End If

        Return k
    End Function

    '''<summary>
    ''' 地方中時Tk
    ''' </summary>
    '''<param name="pai">パイ</param>
    '''<param name="Y">観測地点の緯度[°]</param>
    Private Shared Function calc_tk(ByVal pai As Double _
                   , ByVal k As Double _
                   , ByVal delta As Double _
                   , ByVal Y As Double _
                   , ByVal flag As SunStatus) As Double
        Dim Tk As Double

        ' HACK 強引にここでラジアンに変換してます、まともにはラジアン
        Y = Y * pai ' 観測地点の緯度(単位ラジアン)


        Dim T1 As Double
        T1 = Math.Sin(k * pai)
        T1 = T1 - Math.Sin(delta * pai) * Math.Sin(Y)

        Dim T2 As Double = Math.Cos(delta * pai) * Math.Cos(Y)



        ' T3 is the cosine of the hour angle at which the Sun reaches altitude k. At latitude 35°,
        ' with delta 0 and k -0.85°, T3 ≈ -0.0181 and Tk ≈ 91.04°.
        Dim T3 = T1 / T2

        ' When T3 lies outside -1 to 1, as in polar day or night, Acos gives NaN, and that NaN
        ' becomes the step.
        Tk = Math.Acos(T3) / pai

        ' Acos returns 0° to 180°, so sunrise takes the negative hour angle and sunset the
        ' positive one.
        If flag = SunStatus.Sunrise Then
            If Tk > 0 Then
                Tk = Tk * -1
            End If
        Else
            If Tk < 0 Then
                Tk = Tk * -1
            End If
        End If

        Return Tk
    End Function

    '''<summary>
    ''' 少数を時分秒に変換
    '''</summary>
    Private Shared Sub d2time(ByVal d As Double _
                      , ByRef hour As Integer _
                      , ByRef min As Integer _
                      , ByRef second As Integer)
        ' Whole days are dropped first, so 1.25 gives the same time as 0.25.
        If d >= 1 Then
            d = d - Fix(d)
        End If

        ' Each unit comes from the leftover fraction of the unit above it; 0.5625 gives 13.5 h,
        ' then 30 min and 0 s.
        Dim sh As Double = d * 24
        Dim sm As Double = (sh - Fix(sh)) * 60
        Dim ss As Double = (sm - Fix(sm)) * 60

        hour = Fix(sh)
        min = Fix(sm)
        second = Fix(ss)

        If second >= 60 Then
            second = second - 60
            min = min + 1
        End If

        If min >= 60 Then
            min = min - 60
            hour = hour + 1
        End If
    End Sub

End Class
