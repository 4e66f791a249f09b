' Builds, saves and restores lists of named holidays keyed by a yyyymmdd integer.
' LoadByPerlScripts runs a Perl script through the command shell for a date range and turns its
' "date,name" output lines into Holiday objects. Serialize writes such a list to a binary file
' named by ResourceName. Deserialize restores a list from an embedded resource of that name, or
' from the file when the resource entry is absent.
Imports System.IO
Imports System.Reflection
Imports System.Resources
Imports System.Runtime.Serialization.Formatters.Binary

<Serializable> Public Class Holiday
    ''' <summary>
    ''' A yyyymmdd integer such as 20240105, so numeric order matches calendar order.
    ''' </summary>
    Property [Date] As Integer
    Property Name As String
    ''' <summary>
    ''' Serialize and Deserialize share this value as both the output file name and the resource
    ''' key, so changing it redirects both.
    ''' </summary>
    Public Shared ResourceName As String = "HolidayDat"

    Public Sub New(ByVal p_Date As Integer, p_Name As String)

        Me.Date = p_Date
        Me.Name = p_Name

    End Sub

    ''' <summary>
    ''' Pads the year to 4 digits and the month and day to 2, then returns the concatenation
    ''' converted to Integer: "2024-1-5" gives 20240105. With fewer than three hyphen-separated
    ''' parts the array index fails.
    ''' </summary>
    Public Shared Function HyphenDate2Int(ByVal p_hyphenDate As String) As Integer
        Dim l_array As String()
        l_array = Split(p_hyphenDate, "-")
        HyphenDate2Int = (l_array(0).PadLeft(4, "0") & _
                              l_array(1).PadLeft(2, "0") & l_array(2).PadLeft(2, "0"))
    End Function

    Public Shared Sub LoadByPerlScripts(ByVal p_fromDate As Date, ByVal p_toDate As Date, ByRef p_holidays As Generic.List(Of Holiday))


        ' =============================================================================
        ' スクリプトコマンドの組み立て
        ' =============================================================================
        Dim lResult As String = ""

        Dim l_holidays = New Generic.List(Of Holiday)

        ' パスは固定で良し
        Dim l_dirname As String = MyTools.CommonProc.GetProjectPath & "\Perlスクリプト"

        Dim l_argument As String

        ' Dates are formatted with spaces, so each becomes three script arguments such as 2024 01
        ' 05, while the quoted path stays one argument.
        l_argument = String.Format("perl ""{0}\Holiday.pl"" {1} {2}", _
                          l_dirname, _
                          p_fromDate.ToString("yyyy MM dd"), _
                          p_toDate.ToString("yyyy MM dd"))

        Dim l_command As String = String.Format("/c {0} /w", _
                                                l_argument)


        ' =============================================================================
        ' コマンド実行
        ' =============================================================================
        Call proc_call_perlscript(l_command, lResult, l_dirname)


        ' =============================================================================
        ' 結果をパース
        ' =============================================================================
        Dim arrLines() As String
        Dim l_list As Generic.List(Of String)


        ' Blank lines are skipped. Only lines with exactly two comma-separated fields become
        ' holidays, so a name containing a comma is dropped.
        arrLines = Split(lResult, vbCrLf)
        l_list = New Generic.List(Of String)(arrLines)

        For Each line In l_list
            If Trim(line) = "" Then

            Else
                Dim work() As String
                work = Split(line, ",")

                If work.Length = 2 Then

                    l_holidays.Add(New Holiday(HyphenDate2Int(work(0)), _
                                               work(1)))

                End If
            End If
        Next

        ' Replaces the caller's list; when no line is valid, the caller receives an empty list.
        p_holidays = l_holidays

    End Sub

    Private Shared Sub proc_call_perlscript(ByVal p_argumants As String, ByRef p_result As String, Optional p_dir As String = "")

        Dim objProcessStartInfo As ProcessStartInfo
        Dim objProcess As Process

        Dim lResult As String

        objProcessStartInfo = New ProcessStartInfo
        With objProcessStartInfo
            .FileName = System.Environment.GetEnvironmentVariable("ComSpec")
            .RedirectStandardInput = False
            .RedirectStandardOutput = True
            ' Redirecting standard output requires UseShellExecute to be False.
            .UseShellExecute = False
            .CreateNoWindow = True

            ' 作業ディレクトリを変える場合
            If p_dir <> "" Then
                .WorkingDirectory = p_dir

            End If

            .Arguments = p_argumants

        End With


        objProcess = System.Diagnostics.Process.Start(objProcessStartInfo)

        ' 実行結果を取得
        lResult = objProcess.StandardOutput.ReadToEnd()
        ' Output is read to the end before waiting, so the child cannot stall on a full pipe
        ' buffer while this call waits.
        objProcess.WaitForExit()
        objProcess.Dispose()

        p_result = lResult

    End Sub

    ' =============================================================================
    ' シリアライズ、デシリアライズ
    ' =============================================================================
    Public Shared Sub Serialize(ByVal p_holidays As Generic.List(Of Holiday))

        Dim l_formatter As BinaryFormatter
        l_formatter = New BinaryFormatter()

        ' Using で、自動的にStreamをCloseする
        Using l_stream As New FileStream( _
            ResourceName, _
            FileMode.Create, _
            FileAccess.Write _
        )
            ' FileMode.Create overwrites any existing file, and the relative name resolves against
            ' the current directory.
            l_formatter.Serialize(l_stream, p_holidays)
        End Using

    End Sub

    ''' <summary>
    ''' リソースまたはファイルから、データをデシリアライズする
    ''' </summary>
    Public Shared Sub Deserialize(ByRef p_holidays As Generic.List(Of Holiday))
        Dim l_formatter As BinaryFormatter
        Dim l_assembly As System.Reflection.Assembly
        Dim l_rm As ResourceManager
        Dim l_stream As Stream

        ' フォーマッタクラスのインスタンスを生成する

        l_formatter = New BinaryFormatter()

        ' バイナリファイルを開く

        l_assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' GetObject throws if the "<assembly name>.Resources" set itself is missing; it returns
        ' Nothing only when the set exists without this entry.
        l_rm = New System.Resources.ResourceManager( _
                    l_assembly.GetName.Name & ".Resources", l_assembly)

        If l_rm.GetObject(ResourceName) Is Nothing Then
            l_stream = New FileStream(ResourceName, FileMode.Open)
        Else
            ' The resource entry must be a byte array holding the serialized list.
            l_stream = New MemoryStream(CType(l_rm.GetObject(ResourceName), Byte()))
        End If


        Using l_stream

            ' バイナリファイルから、オブジェクトを復元する

            p_holidays = CType(l_formatter.Deserialize(l_stream), _
                                Global.System.Collections.Generic.List(Of Holiday))

        End Using



    End Sub

End Class
