' Holds prefecture entries, each with a number, a name and a link, scraped from a fixed web page,
' and saves and restores lists of them. LoadByHtml downloads the page, cuts out its image-map
' block and splits it into area tags. proc_parse_line then pulls each tag's prec_no, alt text and
' href. Serialize and Deserialize store and restore a list as a binary file or embedded resource
' named by ResourceName, in the same way as Holiday and Moon.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Resources
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Text.RegularExpressions

<Serializable> _
Public Class Prefecture

    Property Prec_no As Integer
    Property Name As String
    Property URL As String

    ''' <summary>
    ''' This is the page LoadByHtml downloads; its image map supplies every entry.
    ''' </summary>
    Public Shared AllPrefecturesURL As String = _
        "http://www.data.jma.go.jp/obd/stats/etrn/select/prefecture00.php?prec_no=63&prec_ch=%95%BA%8C%C9%8C%A7&block_no=&block_ch=&year=&month=&day=&view="
    Public Shared ResourceName As String = "PrefectureDat"

    Public Sub New(ByVal p_code As Integer, _
                   p_name As String, _
                   p_URL As String)
        Me.Prec_no = p_code
        Me.Name = p_name
        Me.URL = p_URL

    End Sub

    ''' <summary>
    ''' Overwrites the file named by ResourceName in the current directory with the binary form of
    ''' the list.
    ''' </summary>
    Public Shared Sub Serialize(ByVal p_prefectures As Generic.List(Of Prefecture))

        Dim l_formatter As BinaryFormatter
        l_formatter = New BinaryFormatter()

        ' Using で、自動的にStreamをCloseする
        Using l_stream As New FileStream( _
            ResourceName, _
            FileMode.Create, _
            FileAccess.Write _
        )
            l_formatter.Serialize(l_stream, p_prefectures)
        End Using

    End Sub

    Public Shared Sub Deserialize(ByRef p_prefectures As Generic.List(Of Prefecture))
        Dim l_formatter As BinaryFormatter
        Dim l_stream As Stream
        Dim l_assembly As System.Reflection.Assembly
        Dim l_rm As ResourceManager

        ' フォーマッタクラスのインスタンスを生成する

        l_formatter = New BinaryFormatter()

        ' バイナリファイルを開く

        l_assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' Prefers a byte-array entry named ResourceName in "<assembly name>.Resources" and
        ' otherwise opens the file of that name. GetObject throws if the resource set itself is
        ' missing.
        l_rm = New System.Resources.ResourceManager( _
                    l_assembly.GetName.Name & ".Resources", l_assembly)

        If l_rm.GetObject(ResourceName) Is Nothing Then
            l_stream = New FileStream(ResourceName, FileMode.Open)
        Else
            l_stream = New MemoryStream(CType(l_rm.GetObject(ResourceName), Byte()))
        End If

        Using l_stream

            ' バイナリファイルから、オブジェクトを復元する
            p_prefectures = CType(l_formatter.Deserialize(l_stream), _
                                Global.System.Collections.Generic.List(Of Prefecture))
        End Using
    End Sub

    ''' <summary>
    ''' If the download or the parse throws, the caller's list is left unchanged; it is replaced
    ''' only at the end.
    ''' </summary>
    Public Shared Sub LoadByHtml(ByRef p_prefectures As Generic.List(Of Prefecture))

        Dim l_client As New WebClient
        Dim l_content As String

        Using l_client
            l_content = l_client.DownloadString(AllPrefecturesURL)
        End Using

        '<map name="point">
        '<area shape="rect" coords="571,95,608,136" href="/obd/stats/etrn/select/prefecture.php?prec_no=77&amp;block_no=&amp;block_ch=&amp;year=&amp;month=&amp;day=&amp;view=" alt="室蘭">

        Dim l_str As String

        ' Lazily takes everything after the map's opening tag up to the first following </div>,
        ' and Singleline lets the dot span newlines. With no match the group is empty, and the
        ' result is an empty list.
        l_str = "<map name=""point"">(?<w_str>.*?)</div>"

        Dim l_reg As Regex
        l_reg = New Regex(l_str, _
                          RegexOptions.Singleline Or RegexOptions.IgnoreCase)

        Dim l_match As Match = l_reg.Match(l_content)

        Dim l_stContent As String
        l_stContent = l_match.Groups("w_str").Value

        ' Tabs and line breaks are removed so that each area tag lies on one line before
        ' splitting.
        l_stContent = Replace(l_stContent, ControlChars.Tab, "")
        l_stContent = Replace(l_stContent, ControlChars.Lf, "")
        l_stContent = Replace(l_stContent, ControlChars.Cr, "")
        l_stContent = Replace(l_stContent, ControlChars.CrLf, "")

        l_stContent = Trim(l_stContent)

        Dim l_prefectures = New Generic.List(Of Prefecture)

        ' Splitting on "<area shape" leaves one piece per area tag, plus whatever came before the
        ' first tag. Blank pieces are skipped.
        Dim l_result() As String = Split(Trim(l_stContent), "<area shape")
        Dim w_line As String

        Dim l_temp() As String

        '<map name="point">
        '<area shape="rect" coords="571,95,609,136" href="/obd/stats/etrn/select/prefecture00.php?prec_no=78&amp;block_no=&amp;block_ch=&amp;year=&amp;month=&amp;day=&amp;view=" alt="室蘭">

        '<area shape="rect" coords="519,179,556,220" href="/obd/stats/etrn/select/prefecture00.php?prec_no=80&amp;block_no=&amp;block_ch=&amp;year=&amp;month=&amp;day=&amp;view=" alt="網走">
        Dim a_prefecture As Prefecture

        For Each w_line In l_result
            w_line = Trim(w_line)

            If w_line <> "" Then
                l_temp = proc_parse_line(w_line)
                ' 各地 チェックなし 1地方 例外

                If l_temp.Length = 3 Then
                    ' Only pieces that split into exactly three fields are kept, so a name or link
                    ' containing a comma drops the entry. CInt needs the number text to be an
                    ' integer.
                    a_prefecture = New Prefecture(CInt(l_temp(0)), _
                                                  l_temp(1), _
                                                  l_temp(2))
                    l_prefectures.Add(a_prefecture)
                End If
            End If
        Next

        p_prefectures = l_prefectures

    End Sub

    ''' <summary>
    ''' Returns the number, name and href of one area tag by joining them with commas and splitting
    ''' again. The greedy .* between href and alt means the last alt on the tag is taken. A failed
    ''' match contributes an empty field. The href is kept exactly as written, relative and with
    ''' &amp;amp; entities left undecoded.
    ''' </summary>
    Private Shared Function proc_parse_line(ByVal p_str As String) As String()

        Dim l_str As String

        l_str = "href=""(?<w_str_URL>.*?)"".*alt=""(?<w_str_name>.*?)"""

        Dim l_reg As Regex

        l_reg = New Regex(l_str, _
                          RegexOptions.Singleline Or RegexOptions.IgnoreCase)

        Dim l_match As Match = l_reg.Match(p_str)

        ' Lazy match up to the first "&"; e.g. "prec_no=77&amp;" gives "77".
        l_str = "prec_no=(?<w_str_code>.*?)&"

        l_reg = New Regex(l_str, _
                          RegexOptions.Singleline Or RegexOptions.IgnoreCase)

        ' Without prec_no this match fails and its group yields an empty string. The Group itself
        ' is formatted below, and its ToString gives the captured text, the same as .Value.
        Dim l_match_code As Match = l_reg.Match(p_str)

        ' 正確にパースできなかった場合は、空文字が設定される
        proc_parse_line = Split(Trim(String.Format("{0},{1},{2}", _
                                                   l_match_code.Groups("w_str_code"), _
                                                   l_match.Groups("w_str_name"), _
                                                   l_match.Groups("w_str_URL").Value)), ",")

    End Function
End Class
