' Loads daily weather observations by downloading an observation page's HTML, cutting it down to
' table rows and cells with regular expressions, and turning each day row into a Weather record.
' LoadByHtml reads the station code and month from the URL and picks a column parser from the page
' type named in the URL. It passes each row through proc_parse_line and then to
' proc_parse_column_amd or proc_parse_column_sfc. LoadByHtml_OneYear repeats this for months 1 to
' 12. Serialize and Deserialize save and restore the whole list with binary serialization, and
' WeatherFinder supplies a predicate for locating one station's record on one date.
Option Explicit On
Option Strict On
Imports System
Imports System.Text
Imports System.IO
Imports System.Net
Imports System.Resources
Imports System.Reflection

''' <summary>
''' 気象情報の１日単位のデータを保持します。
''' </summary>
''' <remarks>観測データはシリアライズされて保存されます。</remarks>
<Serializable()> _
Public Class Weather
    Private _SpotCode As String
    ''' <summary>
    ''' Holds month * 100 + day as built by the column parsers, for example 305 for the 5th of
    ''' March; no year is included.
    ''' </summary>
    Private _Date As Integer
    ''' <summary>
    ''' Temperatures and precipitation are kept in tenths, so 12.3 is stored as 123; this limits
    ''' values to -3276.8 through 3276.7 and drops any finer digit.
    ''' </summary>
    Private _MaxTemperature As Int16
    Private _MinTemperature As Int16
    Private _AvgTemperature As Int16
    Private _Precipitation As Int16

    ''' <summary>
    ''' A complete sample query string; LoadByHtml_OneYear appends its own year, month, day, elm and
    ''' view parameters to whatever prefix it is given.
    ''' </summary>
    Public Shared SampleURL_Kobe_WithPrefix As String = "http://www.data.jma.go.jp/obd/stats/etrn/view/nml_sfc_d.php?prec_no=63&prec_ch=%95%BA%8C%C9%8C%A7&block_no=47770&block_ch=%90_%8C%CB&year=&month=1&day=&elm=normal&view="
    ''' <summary>
    ''' Used both as the file name and as the embedded resource key, so Serialize and Deserialize
    ''' must agree on it.
    ''' </summary>
    Public Shared ResourceName As String = "WeatherDat"

    ''' <summary>
    ''' 地域（観測地点）ID
    ''' </summary>
    Public Property SpotCode() As String
        Get
            Return Me._SpotCode
        End Get
        Set(ByVal Value As String)
            Me._SpotCode = Value
        End Set
    End Property
    ''' <summary>
    ''' 年月日
    ''' </summary>
    Public Property [Date]() As Integer
        Get
            Return Me._Date
        End Get
        Set(ByVal Value As Integer)
            Me._Date = Value
        End Set
    End Property
    Public Property MaxTemperature() As Double
        Get
            Return CDbl(Me._MaxTemperature) / 10.0
        End Get
        Set(ByVal Value As Double)
            ' The conversion to Int16 rounds to the nearest tenth with ties going to the even
            ' value, for example 12.34 becomes 123 and reads back as 12.3; a value beyond the
            ' Int16 range raises OverflowException.
            Me._MaxTemperature = CType(Value * 10.0, Int16)
        End Set
    End Property
    Public Property MinTemperature() As Double
        Get
            Return CDbl(Me._MinTemperature) / 10.0
        End Get
        Set(ByVal Value As Double)
            Me._MinTemperature = CType(Value * 10.0, Int16)
        End Set
    End Property
    Public Property AvgTemperature() As Double
        Get
            Return CDbl(Me._AvgTemperature) / 10.0
        End Get
        Set(ByVal Value As Double)
            Me._AvgTemperature = CType(Value * 10.0, Int16)
        End Set
    End Property
    Public Property Precipitation() As Double
        Get
            Return CDbl(Me._Precipitation) / 10.0
        End Get
        Set(ByVal Value As Double)
            Me._Precipitation = CType(Value * 10.0, Int16)
        End Set
    End Property

    ''' <summary>
    ''' Applies the same tenths conversion as the property setters, with the arguments in the order
    ''' maximum, minimum, average, precipitation.
    ''' </summary>
    Sub New(ByVal p_spotCode As String, ByVal p_date As Integer, _
            ByVal p_maxTemperature As Double, ByVal p_minTemperature As Double, _
            ByVal p_avgTemperature As Double, ByVal p_precipitation As Double)
        Me._SpotCode = p_spotCode
        Me._Date = p_date
        Me._MaxTemperature = CType(p_maxTemperature * 10.0, Int16)
        Me._MinTemperature = CType(p_minTemperature * 10.0, Int16)
        Me._AvgTemperature = CType(p_avgTemperature * 10.0, Int16)
        Me._Precipitation = CType(p_precipitation * 10.0, Int16)
    End Sub

    ''' <summary>
    ''' Objectをバイナリシリアライズ化
    ''' </summary>
    ''' <remarks>実行ファイルと同ディレクトリに作成します。</remarks>
    Public Shared Sub Serialize(ByVal p_weathers As List(Of Weather))
        Dim oFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' FileMode.Create overwrites an existing file, and the relative name resolves against the
        ' process's current directory.
        Using fs As New System.IO.FileStream(ResourceName, System.IO.FileMode.Create, IO.FileAccess.Write)
            oFormatter.Serialize(fs, p_weathers)
        End Using
    End Sub
    ''' <summary>
    '''  バイナリシリアライズによる保存からObjectを復元
    ''' </summary>
    ''' <remarks>埋め込みリソースから優先的に読み込みます。</remarks>
    Public Shared Sub Deserialize(ByRef p_weathers As List(Of Weather))
        Dim oFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim oAsm As System.Reflection.Assembly
        Dim oRM As ResourceManager

        oAsm = System.Reflection.Assembly.GetExecutingAssembly
        oRM = New ResourceManager(oAsm.GetName().Name & ".Resources", oAsm)
        Dim fs As Stream
        Dim oRes As Object

        ' A missing resource gives Nothing, and then the file written by Serialize is read
        ' instead; an embedded resource must be a byte array holding the same serialized list.
        oRes = oRM.GetObject(ResourceName)
        If oRes Is Nothing Then
            fs = New System.IO.FileStream(ResourceName, System.IO.FileMode.Open)
        Else
            fs = New System.IO.MemoryStream(CType(oRM.GetObject(ResourceName), Byte()))
        End If

        Using fs
            ' The result replaces the caller's reference rather than filling the list that was
            ' passed in.
            p_weathers = CType(oFormatter.Deserialize(fs), List(Of Weather))
        End Using
    End Sub
    Public Shared Sub LoadByHtml( _
            ByVal p_URL As String, _
            ByRef p_weathers As List(Of Weather))
        Dim sColumns As String()
        Dim sRows As String()
        Dim sTR As String
        Dim sPattern As String
        Dim oMatch As System.Text.RegularExpressions.Match
        Dim nMonth As Integer
        Dim obsType As Spot.ObservatoryEnumType

        Dim oWclient As New WebClient
        Dim sData As String

        If True Then
            Dim sObsType As String
            'URLから観測種別の判定(環境省と気象庁とで異なるため）
            sPattern = "nml_(?<w_str>.*?)_d.php"
            Dim oReg As New System.Text.RegularExpressions.Regex(sPattern, _
                System.Text.RegularExpressions.RegexOptions.IgnoreCase _
               Or System.Text.RegularExpressions.RegexOptions.Singleline)
            oMatch = oReg.Match(p_URL)
            sObsType = oMatch.Groups("w_str").Value
            ' The page type is the text between nml_ and _d.php in the URL; any value other than
            ' amd or sfc leaves obsType at its default, and that default then decides the parser
            ' Select below.
            Select Case sObsType
                Case "amd"
                    obsType = Spot.ObservatoryEnumType.Amedas
                Case "sfc"
                    obsType = Spot.ObservatoryEnumType.SFC
            End Select
        End If

        '今月データ抽出(規定URLにて月データを収録）
        sData = oWclient.DownloadString(New Uri(p_URL))

        '関係ないHTML領域を排除
        sPattern = "<table class=.* summary=.*><caption.*/caption>(?<w_str_01>.*?)</table>"
        Dim oReg2 As New System.Text.RegularExpressions.Regex( _
                sPattern, _
                System.Text.RegularExpressions.RegexOptions.IgnoreCase _
                Or System.Text.RegularExpressions.RegexOptions.Singleline)
        ' Keeps only the text between the table's caption and its closing tag; if nothing matches,
        ' sData becomes an empty string and no rows are produced.
        oMatch = oReg2.Match(sData)
        sData = oMatch.Groups("w_str_01").Value

        '行データ以外は削除するための前処理
        sPattern = "<tr class=""mtx"">"
        Dim oReg3 As New System.Text.RegularExpressions.Regex(sPattern, System.Text.RegularExpressions.RegexOptions.Singleline)
        ' Both forms of the row opening tag become the same <MTX> marker, so the later Split
        ' treats them alike.
        sData = oReg3.Replace(sData, "<MTX>")
        sPattern = "<tr class=""mtx"" style=""text-align:center"">"
        Dim oReg4 As New System.Text.RegularExpressions.Regex(sPattern, System.Text.RegularExpressions.RegexOptions.Singleline)
        sData = oReg4.Replace(sData, "<MTX>")

        '必要のない文字列の除去
        sData = Replace(sData, "&nbsp;", "")        '非改行空白
        sData = Replace(sData, "<br>", "")          '改行
        sData = Replace(sData, vbTab, "")           'タブ
        ' Removing line feeds makes the table a single line, so rows are separated only by the
        ' <MTX> markers.
        sData = Replace(sData, vbLf, "")            '改行（全行処理のため）

        ' Htmlから読み込み
        Dim weathers As List(Of Weather)
        weathers = New List(Of Weather)
        Dim pattern As String
        'block_no=(?<w_str>.*?)&
        Dim regBlockNo As System.Text.RegularExpressions.Regex
        Dim oMatchBlockNo As System.Text.RegularExpressions.Match
        'month=(?<w_str>.*?)&
        Dim regMonth As System.Text.RegularExpressions.Regex
        Dim oMatchMonth As System.Text.RegularExpressions.Match
        Dim spotCode As String
        Dim nReadMonth As Integer

        pattern = "block_no=(?<w_str>.*?)&"
        regBlockNo = New System.Text.RegularExpressions.Regex(pattern, _
            System.Text.RegularExpressions.RegexOptions.Singleline)
        oMatchBlockNo = regBlockNo.Match(p_URL)
        ' The station code and month come from the URL, not from the page; the month value must be
        ' numeric and followed by another &, or CInt throws.
        spotCode = oMatchBlockNo.Groups("w_str").Value
        pattern = "month=(?<w_str>.*?)&"
        regMonth = New System.Text.RegularExpressions.Regex(pattern, _
            System.Text.RegularExpressions.RegexOptions.Singleline)
        oMatchMonth = regMonth.Match(p_URL)
        nReadMonth = CInt(oMatchMonth.Groups("w_str").Value)
        ' Any text before the first marker becomes the first element; rows that are empty after
        ' trimming are skipped.
        sRows = Split(Trim(sData), "<MTX>")
        For Each sTR In sRows
            Dim oWeather As Weather

            sTR = Trim(sTR)
            If sTR = "" Then Continue For

            sColumns = proc_parse_line(sTR)

            Select Case obsType
                Case Spot.ObservatoryEnumType.Amedas
                    oWeather = proc_parse_column_amd(spotCode, nReadMonth, sColumns)
                Case Spot.ObservatoryEnumType.SFC
                    oWeather = proc_parse_column_sfc(spotCode, nReadMonth, sColumns)
                Case Else
                    oWeather = Nothing
            End Select


            ' The parsers return Nothing for rows whose first cell lacks 日, such as header rows,
            ' so only day rows are kept.
            If oWeather IsNot Nothing Then
                weathers.Add(oWeather)
            End If
        Next

        ' The caller receives a new list on each call, which LoadByHtml_OneYear relies on when it
        ' appends month by month.
        p_weathers = weathers
    End Sub
    ''' <summary>
    ''' 観測所の1行をフィールド毎に分割
    ''' </summary>
    ''' <remarks>月毎のデータより、１つの観測所の１行を取り出したものである必要がある。</remarks>
    Private Shared Function proc_parse_line(ByVal p_str As String) As String()
        Dim pattern As String
        Dim sStr As String

        ' Every cell and row tag turns into a comma; for example <td>1日</td><td>0.5</td></tr>
        ' becomes ,1日,,0.5,, and after the collapse and the leading-comma removal it is 1日,0.5,
        ' which splits into 1日, 0.5 and one empty trailing item.
        sStr = Replace(Trim(p_str), "<th>", ",")
        sStr = Replace(Trim(sStr), "<th >", ",")
        sStr = Replace(Trim(sStr), "</th>", ",")
        sStr = Replace(Trim(sStr), "<td>", ",")
        sStr = Replace(Trim(sStr), "</td>", ",")
        sStr = Replace(Trim(sStr), "</tr>", ",")
        pattern = ",{2,}"           '連続した区切り文字（データがない場合）を1つに
        Dim oReg As New System.Text.RegularExpressions.Regex(pattern, System.Text.RegularExpressions.RegexOptions.Singleline)
        ' Because runs of commas collapse, an empty cell keeps no slot of its own and the values
        ' after it move one position left.
        sStr = oReg.Replace(sStr, ",")
        '先頭の空白（区切り文字）を排除するため
        pattern = "^,"
        Dim oReg2 As New System.Text.RegularExpressions.Regex(pattern, System.Text.RegularExpressions.RegexOptions.Singleline)
        sStr = oReg2.Replace(sStr, "")
        Return Split(Trim(sStr), ",")
    End Function
    ''' <summary>
    ''' 観測所の１行から天候情報を取り出す（兵庫のsfcタイプ、東日本大震災のあった2011/3の形式に基づく）
    ''' </summary>
    ''' <param name="p_spotCode">観測所ID</param>
    ''' <param name="p_month">月</param>
    ''' <param name="p_columns">観測所の１行を区切り文字で分割したもの</param>
    ''' <remarks>2011年時点での上記地域の形式に基づく実装</remarks>
    Private Shared Function proc_parse_column_sfc(ByVal p_spotCode As String, _
            ByVal p_month As Integer, _
            ByVal p_columns As String()) As Weather
        Dim pattern As String
        Dim nDay As Integer

        pattern = "(?<w_str>.*?)日"
        Dim oReg As New System.Text.RegularExpressions.Regex(pattern, System.Text.RegularExpressions.RegexOptions.Singleline)

        ' Column 0 must contain 日; the text before it becomes the day, and a failed parse leaves
        ' nDay at 0.
        Dim oMatch = oReg.Match(p_columns(0))
        If Not oMatch.Success Then
            Return Nothing
        End If

        Int32.TryParse(oMatch.Groups("w_str").Value, nDay)

        ' Columns are read as 1 precipitation, 2 average, 3 maximum and 4 minimum; CDbl throws if
        ' any of them is not numeric, and day 5 of month 3 is stored as 305.
        Return New Weather(p_spotCode, p_month * 100 + nDay, _
                           CDbl(p_columns(3)), CDbl(p_columns(4)), CDbl(p_columns(2)), CDbl(p_columns(1)))
    End Function
    ''' <summary>
    ''' 観測所の１行から天候情報を取り出す（神戸、東京など;東日本大震災のあった2011/3の形式に基づく）
    ''' </summary>
    ''' <remarks>福島は観測点が異なること（1等海3角点では降水量のデータ取れない）に注意（確認済み）</remarks>
    Private Shared Function proc_parse_column_amd(ByVal p_spotCode As String, _
            ByVal p_month As Integer, _
            ByVal p_columns As String()) As Weather
        Dim pattern As String
        Dim nDay As Integer
        Dim nPrecipitation As Double

        pattern = "(?<w_str>.*?)日"
        Dim oReg As New System.Text.RegularExpressions.Regex(pattern, System.Text.RegularExpressions.RegexOptions.Singleline)

        Dim oMatch = oReg.Match(p_columns(0))
        If Not oMatch.Success Then
            Return Nothing
        End If

        Int32.TryParse(oMatch.Groups("w_str").Value, nDay)
        ' Unlike the sfc parser, a non-numeric precipitation cell is recorded as 0 instead of
        ' throwing; the temperature columns still go through CDbl.
        If Not Double.TryParse(p_columns(1), nPrecipitation) Then
            nPrecipitation = 0.0#
        End If

        Return New Weather(p_spotCode, p_month * 100 + nDay, _
                           CDbl(p_columns(3)), CDbl(p_columns(4)), CDbl(p_columns(2)), nPrecipitation)
    End Function
    ''' <summary>
    ''' 観測所の１年間のデータを一括で取り出す
    ''' </summary>
    ''' <remarks>URLにたいして年月を自動的に設定するので、他の観測所はこのメソッドを参照して再配置する。</remarks>
    Public Shared Sub LoadByHtml_OneYear(ByVal p_URL_prefix As String, _
                                         ByRef p_weathers As List(Of Weather))
        Dim weathers As New List(Of Weather)
        ' The passed list must already exist, since it is cleared before loading.
        p_weathers.Clear()
        For i As Integer = 1 To 12
            ' For i = 3 the prefix gets &year=&month=3&day=&elm=normal&view= appended, which also
            ' ends the month value with the & that LoadByHtml needs.
            Dim url As String = String.Format(p_URL_prefix & "&year=&month={0}&day=&elm=normal&view=", i)
            ' weathers is replaced by a fresh list on each call, so AddRange adds only the current
            ' month.
            LoadByHtml(url, weathers)
            p_weathers.AddRange(weathers)
        Next
    End Sub
End Class


''' <summary>
''' 天候情報の検索を行うためのクラス（仮）
''' </summary>
Public Class WeatherFinder
    Private _SpotCode As String
    Private _Date As Integer
    ''' <summary>
    ''' 無名のコンストラクタ　（デバッグ用）
    ''' </summary>
    Sub New()
        ' Starts with an empty code and date 0, to be set through the properties before searching.
        Me._SpotCode = ""
        Me._Date = 0
    End Sub
    ''' <summary>
    ''' 標準のコンストラクタ
    ''' </summary>
    Sub New(ByVal p_SpotCode As String, ByVal p_Date As Integer)
        Me._SpotCode = p_SpotCode
        Me._Date = p_Date
    End Sub
#Region "プロパティ"
    ''' <summary>
    ''' 場所（地域ID）
    ''' </summary>
    Public Property SpotCode() As String
        Get
            Return Me._SpotCode
        End Get
        Set(ByVal value As String)
            Me._SpotCode = value
        End Set
    End Property

    ''' <summary>
    ''' 検索に使用する日付
    ''' </summary>
    Public Property [Date]() As Integer
        Get
            Return Me._Date
        End Get
        Set(ByVal Value As Integer)
            Me._Date = Value
        End Set
    End Property
#End Region
#Region "検索"
    ''' <summary>
    ''' ラムダ式による検索（地域、日付）
    ''' </summary>
    Public Function FindBySpotAndDate(ByVal p_Weather As Weather) As Boolean
        ' Fits Predicate(Of Weather), for example list.Find(AddressOf finder.FindBySpotAndDate);
        ' _Date must use the same month * 100 + day form as Weather.Date, and And evaluates both
        ' comparisons.
        If p_Weather.SpotCode = Me._SpotCode And _
           p_Weather.Date = Me._Date Then
            Return True
        End If
        Return False
    End Function
#End Region
End Class
