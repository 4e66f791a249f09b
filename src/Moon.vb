' Holds the moon's age and phase for each yyyymmdd date, and builds, saves and restores lists of
' them. LoadByPerlScripts runs two Perl scripts over the same range. The first yields "date,age"
' lines that create one Moon per date with phase None. The second yields "date,phase" lines whose
' dates are looked up in that list through MoonFinder to set the phase. Serialize and Deserialize
' store and restore a list under ResourceName in the same way as Holiday.
Imports System.IO
Imports System.Reflection
Imports System.Resources
Imports System.Runtime.Serialization.Formatters.Binary

<Serializable> _
Public Class Moon

    ''' <summary>
    ''' None marks a date without a phase event, and PhaseName shows it as an empty string.
    ''' </summary>
    Enum MoonPhaseEnum
        Shingetu = 0
        Jyougen = 1
        Mangetu = 2
        Kagen = 3
        None = 4
    End Enum


    Property [Date] As Integer
    ''' <summary>
    ''' Age is kept as an Int16 count of tenths: setting 12.34 stores 123, which reads back as 12.3.
    ''' Values outside -3276.8 to 3276.7 overflow on conversion.
    ''' </summary>
    Private _Age As Int16

    Property PhaseEnum As MoonPhaseEnum

    Public Shared ResourceName As String = "MoonDat"

    Public Sub New(ByVal p_Date As Integer, p_Age As Double, p_Phase As MoonPhaseEnum)

        Me.Date = p_Date
        ' Uses the same tenths scaling as the Age setter.
        Me._Age = p_Age * 10 ' 暫定
        Me.PhaseEnum = p_Phase

    End Sub

    ReadOnly Property PhaseName As String
        Get
            Select Case Me.PhaseEnum

                Case MoonPhaseEnum.Shingetu
                    Return "新月"
                Case MoonPhaseEnum.Jyougen
                    Return "上弦"
                Case MoonPhaseEnum.Mangetu
                    Return "満月"
                Case MoonPhaseEnum.Kagen
                    Return "下弦"
                Case MoonPhaseEnum.None
                    Return ""
                ' Any value outside the five enum members shows as "*".
                Case Else
                    Return "*"
            End Select
        End Get
    End Property

    Property Age As Double
        Get
            Return _Age / 10  ' すべてを精密な数字として扱う。
        End Get

        Set(ByVal value As Double)
            _Age = value * 10
        End Set
    End Property


    ' =============================================================================
    ' シリアライズ、デシリアライズ
    ' =============================================================================
    Public Shared Sub Serialize(ByVal p_moons As Generic.List(Of Moon))

        Dim l_formatter As BinaryFormatter
        l_formatter = New BinaryFormatter()

        ' Using で、自動的にStreamをCloseする
        Using l_stream As New FileStream( _
            ResourceName, _
            FileMode.Create, _
            FileAccess.Write _
        )
            ' FileMode.Create overwrites the file named by ResourceName in the current directory.
            l_formatter.Serialize(l_stream, p_moons)
        End Using
    End Sub

    ''' <summary>
    ''' リソースまたはファイルから、データをデシリアライズする
    ''' </summary>
    Public Shared Sub Deserialize(ByRef p_moons As Generic.List(Of Moon))
        Dim l_formatter As BinaryFormatter
        Dim l_assembly As System.Reflection.Assembly
        Dim l_rm As ResourceManager
        Dim l_stream As Stream

        ' フォーマッタクラスのインスタンスを生成する

        l_formatter = New BinaryFormatter()

        ' バイナリファイルを開く

        l_assembly = System.Reflection.Assembly.GetExecutingAssembly()

        ' Uses the byte-array entry named ResourceName from "<assembly name>.Resources" when
        ' present, and otherwise opens the file of that name. GetObject throws if the resource set
        ' itself is missing.
        l_rm = New System.Resources.ResourceManager( _
                    l_assembly.GetName.Name & ".Resources", l_assembly)

        If l_rm.GetObject(ResourceName) Is Nothing Then
            l_stream = New FileStream(ResourceName, FileMode.Open)
        Else
            l_stream = New MemoryStream(CType(l_rm.GetObject(ResourceName), Byte()))
        End If


        ' The cast fails unless the stored data is a List(Of Moon).
        Using l_stream

            ' バイナリファイルから、オブジェクトを復元する

            p_moons = CType(l_formatter.Deserialize(l_stream), _
                                Global.System.Collections.Generic.List(Of Moon))

        End Using
    End Sub

    ''' <summary>
    ''' Same conversion as Holiday.HyphenDate2Int: "2024-1-5" becomes 20240105.
    ''' </summary>
    Public Shared Function HyphenDate2Int(ByVal p_hyphenDate As String) As Integer
        Dim l_array As String()
        l_array = Split(p_hyphenDate, "-")
        HyphenDate2Int = (l_array(0).PadLeft(4, "0") & _
                              l_array(1).PadLeft(2, "0") & l_array(2).PadLeft(2, "0"))
    End Function

    Public Shared Sub LoadByPerlScripts(ByVal p_fromDate As Date, ByVal p_toDate As Date, ByRef p_moons As Generic.List(Of Moon))

        ' =============================================================================
        ' スクリプトコマンドの組み立て
        ' =============================================================================
        Dim lResult As String = ""

        Dim l_moons = New Generic.List(Of Moon)

        ' One finder is reused for every phase line, and its Date is reset before each lookup.
        Dim l_finder = New MoonFinder

        ' パスは固定で良し
        Dim l_dirname As String = MyTools.CommonProc.GetProjectPath & "\Perlスクリプト"

        Dim l_argument As String


        ' 月齢の取得
        l_argument = String.Format("perl ""{0}\MoonPhase_getAge.pl"" {1} {2}", _
                          l_dirname, _
                          p_fromDate.ToString("yyyy MM dd"), _
                          p_toDate.ToString("yyyy MM dd"))

        ' Each date is passed as three space-separated arguments. The shell runs everything after
        ' /c as the command line, including the trailing /w.
        Dim l_command As String = String.Format("/c {0} /w", _
                                                l_argument)

        ' =============================================================================
        ' コマンド実行
        ' =============================================================================
        Call proc_call_perlscript(l_command, lResult)


        ' =============================================================================
        ' 結果をパース
        ' =============================================================================
        Dim arrLines() As String
        Dim l_list As Generic.List(Of String)

        ' Only lines with exactly two fields create a Moon; the age text is converted to Double
        ' when passed to the constructor.
        arrLines = Split(lResult, vbCrLf)
        l_list = New Generic.List(Of String)(arrLines)

        For Each line In l_list
            If Trim(line) = "" Then

            Else
                Dim work() As String
                work = Split(line, ",")

                If work.Length = 2 Then
                    ' 月相は Noneを設定しておく
                    l_moons.Add(New Moon(HyphenDate2Int(work(0)), _
                                               work(1), _
                                               MoonPhaseEnum.None))

                End If
            End If
        Next

        ' 月相の取得
        l_argument = String.Format("perl ""{0}\MoonPhase_getPhase.pl"" {1} {2}", _
                          l_dirname, _
                          p_fromDate.ToString("yyyy MM dd"), _
                          p_toDate.ToString("yyyy MM dd"))

        l_command = String.Format("/c {0} /w", _
                                  l_argument)

        ' lResult is overwritten by the phase script's output, so the age output is no longer held
        ' after this call.
        Call proc_call_perlscript(l_command, lResult)

        arrLines = Split(lResult, vbCrLf)
        l_list = New Generic.List(Of String)(arrLines)

        For Each line In l_list
            If Trim(line) = "" Then

            Else
                Dim work() As String
                work = Split(line, ",")

                l_finder.Date = HyphenDate2Int(work(0))

                Dim l_aMoon As Moon

                l_aMoon = l_moons.Find(AddressOf l_finder.FindByDate)

                ' A phase date that is absent from the age output is only reported with "!" on the
                ' console and is otherwise ignored.
                If l_aMoon Is Nothing Then
                    Console.WriteLine("!")
                Else

                    ' Unrecognised phase text leaves the Moon at None. If a date appears twice,
                    ' the later line sets the final phase.
                    Select Case work(1)
                        Case "Shingetu"
                            l_aMoon.PhaseEnum = MoonPhaseEnum.Shingetu
                        Case "Jyougen"
                            l_aMoon.PhaseEnum = MoonPhaseEnum.Jyougen
                        Case "Mangetu"
                            l_aMoon.PhaseEnum = MoonPhaseEnum.Mangetu
                        Case "Kagen"
                            l_aMoon.PhaseEnum = MoonPhaseEnum.Kagen
                    End Select

                End If

            End If
        Next

        ' Replaces the caller's list with the newly built one.
        p_moons = l_moons

    End Sub

    ''' <summary>
    ''' Launches the shell the same way as the Holiday helper, but sets no working directory. Output
    ''' is read fully before WaitForExit so the child cannot stall on a full pipe.
    ''' </summary>
    Private Shared Sub proc_call_perlscript(ByVal p_argumants As String, ByRef p_result As String)

        Dim objProcessStartInfo As ProcessStartInfo
        Dim objProcess As Process

        Dim lResult As String

        objProcessStartInfo = New ProcessStartInfo
        With objProcessStartInfo
            .FileName = System.Environment.GetEnvironmentVariable("ComSpec")
            .RedirectStandardInput = False
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .Arguments = p_argumants

        End With


        objProcess = System.Diagnostics.Process.Start(objProcessStartInfo)

        ' 実行結果を取得
        lResult = objProcess.StandardOutput.ReadToEnd()
        objProcess.WaitForExit()
        objProcess.Dispose()

        p_result = lResult

    End Sub

End Class
