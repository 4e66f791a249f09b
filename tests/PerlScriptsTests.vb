''' <summary>
''' DatMaker01's Moon and Holiday tabs: the Perl scripts run through ComSpec (stubs/cmd), with the
''' current directory at src/bin/Debug.
''' </summary>
Public Class PerlScriptsTests

    ''' <summary>
    ''' Returns the holidays as date and name run together and separated by spaces, as in
    ''' 20190101元日.
    ''' </summary>
    Private Shared Function HolidayList(ByVal p_from As Date, ByVal p_to As Date) As String
        Dim l_holidays As New List(Of Holiday)
        ' The list is passed in and filled by the call.
        Holiday.LoadByPerlScripts(p_from, p_to, l_holidays)
        Return String.Join(" ", l_holidays.ConvertAll(Function(h) h.Date & h.Name))
    End Function

    <Fact>
    Public Sub Holiday_Lists2019And2020WithTheirMovedAndAddedDays()
        ' 2019 shows days between two holidays becoming 国民の休日 (4/30, 5/2) and Sunday holidays
        ' moved to Monday (5/6, 8/12, 11/4); 2020 lists 海の日 and スポーツの日 on 7/23 and 7/24 and 山の日 on
        ' 8/10.
        Assert.Equal("20190101元日 20190114成人の日 20190211建国記念の日 20190321春分の日 " &
                     "20190429昭和の日 20190430国民の休日 20190501天皇の即位の日 20190502国民の休日 " &
                     "20190503憲法記念日 20190504みどりの日 20190505こどもの日 20190506振替休日 " &
                     "20190715海の日 20190811山の日 20190812振替休日 20190916敬老の日 20190923秋分の日 " &
                     "20191014体育の日 20191022即位礼正殿の儀 20191103文化の日 20191104振替休日 20191123勤労感謝の日 " &
                     "20200101元日 20200113成人の日 20200211建国記念の日 20200223天皇誕生日 20200224振替休日 " &
                     "20200320春分の日 20200429昭和の日 20200503憲法記念日 20200504みどりの日 20200505こどもの日 " &
                     "20200506振替休日 20200723海の日 20200724スポーツの日 20200810山の日 20200921敬老の日 " &
                     "20200922秋分の日 20201103文化の日 20201123勤労感謝の日",
                     HolidayList(New Date(2019, 1, 1), New Date(2020, 12, 31)))
    End Sub

    <Fact>
    Public Sub Holiday_FollowsTheLawAsItStoodOnEachDate()
        ' Spaces at both ends let each entry be matched whole, as space, date and name, space.
        Dim l_list = " " & HolidayList(New Date(1976, 1, 1), New Date(2009, 12, 31)) & " "
        ' Before 2000 the fixed days; Happy Monday from 2000 and 2003; 海の日 from 1996.
        For Each l_day In {"19760115成人の日", "19761010体育の日", "19760915敬老の日", "19760429天皇誕生日",
                           "20000110成人の日", "20001009体育の日", "20020720海の日", "20030721海の日",
                           "20030915敬老の日", "19890429みどりの日", "20070429昭和の日", "19891223天皇誕生日",
                           "19890224昭和天皇の大喪の礼", "19901112即位礼正殿の儀", "19930609皇太子徳仁親王の結婚の儀",
                           "19761011振替休日", "19790924秋分の日", "19880320春分の日", "19880504国民の休日", "20080506振替休日", "20090922国民の休日"}
            Assert.Contains(" " & l_day & " ", l_list)
        Next
        ' Before 1996 no 海の日; before 2007 a Sunday between two holidays stays a Sunday, and a
        ' Sunday holiday moves only to the Monday.
        Assert.DoesNotContain("19950720", l_list)
        Assert.DoesNotContain("19860504", l_list)
    End Sub

    <Fact>
    Public Sub Moon_AgesAndPhasesOfOctober2020()
        Dim l_moons As New List(Of Moon)
        Moon.LoadByPerlScripts(New Date(2020, 10, 1), New Date(2020, 10, 31), l_moons)

        ' One Moon per day of October, 31 in all.
        Assert.Equal(31, l_moons.Count)
        ' Only days with a phase other than None are kept; October 2020 has two full moons.
        Dim l_phases = l_moons.FindAll(Function(m) m.PhaseEnum <> Moon.MoonPhaseEnum.None).ConvertAll(Function(m) m.Date & m.PhaseName)
        Assert.Equal({"20201002満月", "20201010下弦", "20201017新月", "20201023上弦", "20201031満月"}, l_phases.ToArray)

        ' The loop starts at 1 to compare each day's age with the day before: the age grows by
        ' about 1 a day, except on the new moon 10/17, where it restarts between 0 and 1.
        For i As Integer = 1 To l_moons.Count - 1
            If l_moons(i).Date = 20201017 Then
                Assert.InRange(l_moons(i).Age, 0, 1)
            Else
                Assert.InRange(l_moons(i).Age - l_moons(i - 1).Age, 0.9, 1.1)
            End If
        Next
        ' 10/1, the day before the full moon, is about 14 days old.
        Assert.InRange(l_moons(0).Age, 13.5, 14.5)
    End Sub

End Class
