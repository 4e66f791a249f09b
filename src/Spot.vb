' Models weather observation spots and builds lists of them from a prefecture page of the Japan
' Meteorological Agency statistics site. LoadByHtml cuts the prefecture heading and the point map
' out of the page, splits the map at each area tag, and uses proc_parse_line to turn each tag into
' 19 fields that feed the Spot constructor. Prec_No, Prec_ch and Block_ch parse the stored URL on
' every read, while Block_No is parsed once at construction. Lists are stored with
' BinaryFormatter, and loading prefers an embedded resource over the file. SpotFinder holds one
' search key for List.Find predicates.
Imports System.Text.RegularExpressions
Imports System.Net
Imports System.Reflection
Imports System.Resources
Imports System.IO

''' <summary>
''' BinaryFormatter needs this attribute, and it writes every field, _Block_No included.
''' </summary>
<Serializable()> Public Class Spot

#Region "データメンバ"

    ''' <summary>スポットの全国地方気象台等官署番号</summary>
    Private _Code As String

    ''' <summary>スポット名</summary>
    Private _Name As String

    ''' <summary>スポット名(かにゃ) Spotとして必要か要検討</summary>
    Private _KanaName As String

    ''' <summary>経度[°]</summary>
    Private _Longitude As Double

    ''' <summary>緯度[°]</summary>
    Private _Latitude As Double

    ''' <summary>標高</summary>
    Private _Altitude As Double

    ''' <summary>そのスポットが存在する都道府県名</summary>
    Private _PrefectureName As String


    ''' <summary>観測所 a:アメダス s:その他?</summary>
    Private _ObservatoryString As String

    ''' <summary>URL</summary>
    Private _URL As String

#End Region

#Region "共有メンバ"
    ''' <summary>HPの頭の部分</summary>
    Public Shared URLPrefix As String = "http://www.data.jma.go.jp/obd/stats/etrn/select/"

    ''' <summary>大阪のURLのサンプル prefixがついている</summary>
    Public Shared SampleURL_Osaka_WithPrefix As String = URLPrefix & "prefecture.php?prec_no=62&prec_ch=%91%E5%8D%E3%95%7B&block_no=&block_ch=&year=&month=&day=&view="

    ''' <summary>
    ''' Serves both as a file name in the current directory and as the key of an embedded resource:
    ''' Serialize writes the file, and Deserialize tries the resource first.
    ''' </summary>
    Public Shared ResourceName As String = "SpotDat"

    ''' <summary>
    ''' Plays the same double role for the reduced list written by SimpleSerialize.
    ''' </summary>
    Public Shared SimpleResourceName As String = "SimpleSpotDat"

#End Region


#Region "プロパティ"
    ''' <summary>全国地方気象台等官署番号</summary>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            _Code = value
        End Set
    End Property

    ''' <summary>スポット名(Name)</summary>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    ''' <summary>スポット名(Kana)</summary>
    Public Property KanaName() As String
        Get
            Return _KanaName
        End Get
        Set(ByVal value As String)
            _KanaName = value
        End Set
    End Property

    ''' <summary>経度[°]</summary>
    Public Property Longitude() As Double
        Get
            Return _Longitude
        End Get
        Set(ByVal value As Double)
            _Longitude = value
        End Set
    End Property

    ''' <summary>緯度[°]</summary>
    Public Property Latitude() As Double
        Get
            Return _Latitude
        End Get
        Set(ByVal value As Double)
            _Latitude = value
        End Set
    End Property

    ''' <summary>標高</summary>
    Public Property Altitude() As Double
        Get
            Return _Altitude
        End Get
        Set(ByVal value As Double)
            _Altitude = value
        End Set
    End Property

    ''' <summary>都道府県名</summary>
    Public Property PrefectureName() As String
        Get
            Return _PrefectureName
        End Get
        Set(ByVal value As String)
            _PrefectureName = value
        End Set
    End Property

    ''' <summary>観測所を判定するもの</summary>
    Public Enum ObservatoryEnumType
        Amedas
        SFC
    End Enum

    ''' <summary>
    ''' Only the exact string "a" maps to Amedas; "s", Nothing or any other value maps to SFC.
    ''' </summary>
    Public ReadOnly Property ObservatoryEnum() As ObservatoryEnumType
        Get
            If _ObservatoryString = "a" Then Return ObservatoryEnumType.Amedas
            Return ObservatoryEnumType.SFC
        End Get
    End Property

    ''' <summary>観測所の名前の定義</summary>
    Public Property ObservatoryString() As String
        Get
            Return _ObservatoryString
        End Get
        Set(ByVal value As String)
            ' Neither case does anything, so every value, not just "a" and "s", is stored as
            ' given.
            Select Case value
                Case "a"
                Case "s"
            End Select
            _ObservatoryString = value
        End Set
    End Property

    ''' <summary>URL(元データ)</summary>
    Public Property URL() As String
        Get
            Return _URL
        End Get
        Set(ByVal value As String)
            _URL = value
        End Set
    End Property

    ''' <summary>プレフィックス用1:全国地方気象台等官署番号(本当はそれではない)</summary>
    Public ReadOnly Property Prec_No() As Integer
        Get
            ' The lazy group stops at the first "&" after "prec_no=". A URL that ends with prec_no
            ' and has no "&" after it therefore does not match, and the result is 0.
            Dim pattern As String = "prec_no=(?<w_str>.*?)&"
            ' 以下のオプションは、Singleline は複数行に渡った場合対応でMultiline は行毎に対応です.
            Dim rgx As New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim m As Match = rgx.Match(_URL)
            If m.Success Then
                ' The captured text is converted to Integer on return.
                Return m.Groups("w_str").Value
            End If
            Return 0
        End Get
    End Property

    ''' <summary>プレフィックス用2:その他(わかりません、とりあえずDB用)</summary>
    Public ReadOnly Property Prec_ch() As String
        Get
            ' Returns the captured text exactly as it appears in the URL, with no URL decoding, or
            ' "" when nothing matches.
            Dim pattern As String = "prec_ch=(?<w_str>.*?)&"
            ' 以下のオプションは、Singleline は複数行に渡った場合対応でMultiline は行毎に対応です.
            Dim rgx As New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim m As Match = rgx.Match(_URL)
            If m.Success Then
                Return m.Groups("w_str").Value
            End If
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Filled once by the constructor. Setting URL later does not update it, and it keeps its value
    ''' when SimpleSerialize clears URL.
    ''' </summary>
    Private _Block_No As String
    ''' <summary>観測所番号(都道府県番号)</summary>
    Public ReadOnly Property Block_No() As String
        Get
            Return _Block_No
        End Get
    End Property

    ''' <summary>観測所名</summary>
    Public ReadOnly Property Block_ch() As String
        Get
            ' Uses the same lazy match as Prec_ch, so a block_ch with no "&" after it gives "".
            Dim pattern As String = "block_ch=(?<w_str>.*?)&"
            ' 以下のオプションは、Singleline は複数行に渡った場合対応でMultiline は行毎に対応です.
            Dim rgx As New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim m As Match = rgx.Match(_URL)
            If m.Success Then
                Return m.Groups("w_str").Value
            End If
            Return ""
        End Get
    End Property

#End Region

#Region "プロパティのような文字列"

    ''' <summary>
    ''' Gives "amd" for Amedas spots and "sfc" for all others, following the ObservatoryEnum rule.
    ''' </summary>
    Public ReadOnly Property ObservatoryURLString() As String
        Get
            If (Me.ObservatoryEnum = ObservatoryEnumType.Amedas) Then Return "amd"
            If (Me.ObservatoryEnum = ObservatoryEnumType.SFC) Then Return "sfc"
            Return Nothing
        End Get
    End Property

#End Region

#Region "メソッド"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="p_code">全国地方気象台等官署番号</param>
    ''' <param name="p_name">スポット名</param>
    ''' <param name="p_kanaName">スポット名かな</param>
    ''' <param name="p_longitude">経度</param>
    ''' <param name="p_latitude">緯度</param>
    ''' <param name="p_altitude">標高</param>
    ''' <param name="p_prefectureName">都道府県名</param>
    ''' <param name="p_observatoryString">観測所の種類アメダスか否か</param>
    ''' <param name="p_URL">URL</param>
    Public Sub New(ByVal p_code As String _
                     , ByVal p_name As String _
                     , ByVal p_kanaName As String _
                     , ByVal p_longitude As Double _
                     , ByVal p_latitude As Double _
                     , ByVal p_altitude As Double _
                     , ByVal p_prefectureName As String _
                     , ByVal p_observatoryString As String _
                     , ByVal p_URL As String)

        ' Values are stored without checks. LoadByHtml shows which parsed field feeds each
        ' parameter.
        Me._Code = p_code
        Me._Name = p_name
        Me._KanaName = p_kanaName
        Me._Longitude = p_longitude
        Me._Latitude = p_latitude
        Me._Altitude = p_altitude
        Me._PrefectureName = p_prefectureName
        Me._ObservatoryString = p_observatoryString

        Me._URL = p_URL

        ' Regex.Match throws on a Nothing input, so p_URL must be a string. If block_no= is
        ' missing or has no "&" after it, the failed group's Value is "", so _Block_No becomes "".
        Dim pattern As String = "block_no=(?<w_str>.*?)&"
        ' 以下のオプションは、Singleline は複数行に渡った場合対応でMultiline は行毎に対応です.
        Dim rgx As New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Dim m As Match = rgx.Match(_URL)
        Me._Block_No = m.Groups("w_str").Value


    End Sub

#Region "Xmlの吐き出しや読み込み 現在は未使用"

    ''' <summary>
    ''' 調べた複数のスポットの情報を吐き出すシーンは、
    ''' 選択画面ではないので、ここに作らない
    ''' </summary>
    Public Shared Sub Serialize(ByVal p_spots As List(Of Spot))

        ' FileMode.Create replaces any existing file of that name in the current directory.
        Dim obj As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

        ' ファイルストリームに書き込み
        Using fs As New System.IO.FileStream(ResourceName, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            obj.Serialize(fs, p_spots)
        End Using


    End Sub

    ''' <summary>
    ''' p_spots is ByRef, so the caller's variable is replaced with a newly read list.
    ''' </summary>
    Public Shared Sub Deserialize(ByRef p_spots As List(Of Spot))
        Dim obj As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

        ' 現在開かれている Assembly
        Dim m_assembly As Assembly = Assembly.GetExecutingAssembly()

        ' アセンブリ名 + ".Resources" という名前の ResourceManager を生成
        Dim m_rm As New ResourceManager(m_assembly.GetName().Name & ".Resources", m_assembly)

        ' Refers either to the file or to an in-memory copy of the embedded byte array; in both
        ' cases the Using block below closes it.
        Dim fs As Stream

        ' 今開かれているアセンブリからリソースを取得できなければ=
        If m_rm.GetObject(ResourceName) Is Nothing = True Then
            ' ファイルからストリームへ
            fs = New FileStream(ResourceName, FileMode.Open)
        Else
            ' リソースからストリームへ
            fs = New MemoryStream(DirectCast(m_rm.GetObject(ResourceName), Byte()))
        End If

        Using fs
            ' The stream must hold a List(Of Spot) as written by Serialize; DirectCast fails on
            ' any other type.
            p_spots = DirectCast(obj.Deserialize(fs), List(Of Spot))
        End Using
    End Sub

    ''' <summary>
    ''' Clears URL, PrefectureName and KanaName on the caller's own Spot objects before writing, so
    ''' those values are lost in memory too. After that, Prec_No, Prec_ch and Block_ch read an empty
    ''' URL and return 0 or "", while Block_No keeps its value.
    ''' </summary>
    Public Shared Sub SimpleSerialize(ByRef p_spots As List(Of Spot))

        ' 出力時に不要なものをクリア
        Dim w_Spot As Spot
        For Each w_Spot In p_spots
            w_Spot.URL = ""
            w_Spot.PrefectureName = ""
            w_Spot.KanaName = ""
        Next

        Dim obj As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        ' ファイルストリームに書き込み
        Using fs As New System.IO.FileStream(SimpleResourceName, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            obj.Serialize(fs, p_spots)
        End Using

    End Sub

    ''' <summary>
    ''' Mirrors Deserialize with SimpleResourceName. The spots it loads have empty URL,
    ''' PrefectureName and KanaName.
    ''' </summary>
    Public Shared Sub SimpleDeserialize(ByRef p_spots As List(Of Spot))
        Dim obj As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

        ' 現在開かれている Assembly
        Dim m_assembly As Assembly = Assembly.GetExecutingAssembly()

        ' アセンブリ名 + ".Resources" という名前の ResourceManager を生成
        Dim m_rm As New ResourceManager(m_assembly.GetName().Name & ".Resources", m_assembly)

        Dim fs As Stream

        ' 今開かれているアセンブリからリソースを取得できなければ=
        If m_rm.GetObject(SimpleResourceName) Is Nothing = True Then
            ' ファイルからストリームへ
            fs = New FileStream(SimpleResourceName, FileMode.Open)
        Else
            ' リソースからストリームへ
            fs = New MemoryStream(DirectCast(m_rm.GetObject(SimpleResourceName), Byte()))
        End If

        Using fs
            p_spots = DirectCast(obj.Deserialize(fs), List(Of Spot))
        End Using
    End Sub

#End Region


    ''' <summary>
    ''' テストベツ
    ''' </summary>
    Public Shared Sub LoadByHtml(ByVal p_URL As String, ByRef p_spots As List(Of Spot))

        ' *** ネットワークに繋げる
        Dim client As New WebClient()

        ' DownloadString blocks until the whole page has been read. It throws WebException on a
        ' network or HTTP failure, and p_spots is then left as it was.
        Dim DownloadString As String = client.DownloadString(p_URL)


        Dim pattern As String
        Dim rgx As Regex
        Dim m As Match

        ' ***** 都道府県名を抜き出す
        pattern = "<tr><td class=""nwtop"" colspan=""2"" style=""font-weight:bold; text-align:center"">(?<w_str>.*?)</td></tr>"
        rgx = New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        m = rgx.Match(DownloadString)
        ' If the heading is not found, the group's Value is "", and every spot gets an empty
        ' prefecture name.
        Dim w_PrefectureName As String = m.Groups("w_str").Value


        ' ***** href部分を抜き出す
        pattern = "<map name=""point"">(?<w_str>.*?)</map>"
        rgx = New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        m = rgx.Match(DownloadString)
        ' Only the first point map is read, because the lazy group ends at the first </map>.
        Dim w_HrefString As String = m.Groups("w_str").Value

        ' ***** 抜き取った文字列を綺麗にする
        w_HrefString = Replace(w_HrefString, vbTab, "")
        ' Tabs and line breaks are removed so that each area tag becomes one run of text for the
        ' split below.
        w_HrefString = Replace(w_HrefString, vbLf, "")
        w_HrefString = Replace(w_HrefString, vbCr, "")
        w_HrefString = Replace(w_HrefString, vbCrLf, "")
        w_HrefString = Trim(w_HrefString)


        ' ***** Splitでデータに解析
        Dim w_SpotList As New List(Of Spot)
        Dim w_ItemLine() As String
        Dim w_ItemLineList() As String

        Dim w_SpotFinder As New SpotFinder

        ' Splitting on "<area shape" leaves the text before the first tag as element 0; it and any
        ' other blank pieces are skipped by the check below.
        w_ItemLineList = Split(Trim(w_HrefString), "<area shape")
        Dim w_Line As String
        For Each w_Line In w_ItemLineList
            w_Line = Trim(w_Line)

            If Not w_Line = "" Then

                ' ***** データをSplit
                w_ItemLine = proc_parse_line(w_Line)


                ' Tags that do not give exactly 19 fields are dropped without notice. Field 0 is
                ' the name, 1 the URL, 2 the observatory kind, 3 the code and 5 the kana name;
                ' fields 8, 9 and 10 are longitude, latitude and altitude.
                If w_ItemLine.Length = 19 Then

                    w_SpotFinder.ChitenCD = w_ItemLine(3)
                    ' A linear search over the spots built so far, so when a code repeats only its
                    ' first tag is kept.
                    Dim foundSpotData = w_SpotList.Find(AddressOf w_SpotFinder.FindByCode)

                    ' 天神のときは、空っぽだったことがある...
                    If foundSpotData Is Nothing Then
                        ' CDbl cannot convert an empty string, so a missing altitude is set to 0
                        ' first.
                        If w_ItemLine(10) = "" Then
                            w_ItemLine(10) = "0"
                        End If
                        w_SpotList.Add(New Spot(w_ItemLine(3), w_ItemLine(0), w_ItemLine(5), CDbl(w_ItemLine(8)), CDbl(w_ItemLine(9)), CDbl(w_ItemLine(10)), w_PrefectureName, w_ItemLine(2), w_ItemLine(1)))
                    End If


                End If


            End If

        Next

        ' The caller's list reference is replaced even when no spot was found.
        p_spots = w_SpotList

    End Sub

    ''' <summary>
    ''' Builds one comma-separated string from the alt text, the href and the viewPoint arguments.
    ''' It then strips every single quote and space before splitting, so values lose their spaces
    ''' and a comma inside a value adds a field.
    ''' </summary>
    Private Shared Function proc_parse_line(ByVal p_str As String) As String()

        Dim pattern As String
        Dim rgx As Regex
        Dim m_Site As Match
        Dim m_Point As Match

        ' The .* between alt and href is greedy, so when a tag has several href attributes the
        ' last one is taken.
        pattern = "alt=""(?<w_str_01>.*?)"".*href=""(?<w_str_02>.*?)"""
        ' 以下のオプションは、Singleline は複数行に渡った場合対応でMultiline は行毎に対応です.
        rgx = New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        m_Site = rgx.Match(p_str)

        pattern = "viewPoint\((?<w_str_03>.*?)\)"
        ' 以下のオプションは、Singleline は複数行に渡った場合対応でMultiline は行毎に対応です.
        rgx = New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        m_Point = rgx.Match(p_str)

        ' A failed match adds empty text, so the line still splits, but into fewer than 19 fields.
        Dim w_str As String = String.Format("'{0}','{1}', {2}", m_Site.Groups("w_str_01"), m_Site.Groups("w_str_02"), m_Point.Groups("w_str_03").Value)
        w_str = Replace(w_str, "'", "")
        w_str = Replace(w_str, " ", "")

        Return Split(Trim(w_str), ",")

    End Function


#End Region

End Class


''' <summary>
''' Holds one search key at a time and offers predicate methods for List(Of Spot).Find. Set the
''' matching property first, then pass AddressOf the method, as LoadByHtml and SpotCounter.Name do.
''' </summary>
Public Class SpotFinder
    ''' <summary> FindByCodeで使用 </summary>
    Private _ChitenCD As String

    ''' <summary> FindByPrecNoで使用 </summary>
    Private _Prec_No As Integer

    ''' <summary> FindByBlock_Noで使用 </summary>
    Private _Block_No As String

    ''' <summary> FindByNameで使用 </summary>
    Private _Name As String

    ''' <summary>
    ''' Set to "a" or "s" only through ObservatoryEnum. Until then it is Nothing, which the getter
    ''' reads as SFC.
    ''' </summary>
    Private _ObservatoryString As String


    ''' <summary> FindByCodeで使用 </summary>
    Public Property ChitenCD() As String
        Get
            Return _ChitenCD
        End Get
        Set(ByVal value As String)
            _ChitenCD = value
        End Set
    End Property

    ''' <summary> FindByPrecNoで使用 </summary>
    Public Property Prec_no() As Integer
        Get
            Return _Prec_No
        End Get
        Set(ByVal value As Integer)
            _Prec_No = value
        End Set
    End Property

    ''' <summary> FindByBlock_Noで使用 </summary>
    Public Property Block_no() As String
        Get
            Return _Block_No
        End Get
        Set(ByVal value As String)
            _Block_No = value
        End Set
    End Property

    ''' <summary> FindByNameで使用 </summary>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property ObservatoryEnum() As Spot.ObservatoryEnumType
        Get
            If (Me._ObservatoryString = "a") Then Return Spot.ObservatoryEnumType.Amedas
            Return Spot.ObservatoryEnumType.SFC
        End Get
        Set(ByVal value As Spot.ObservatoryEnumType)
            If (value = Spot.ObservatoryEnumType.Amedas) Then
                Me._ObservatoryString = "a"
            Else
                Me._ObservatoryString = "s"
            End If
        End Set
    End Property


    Public Function FindByCode(ByVal p_spot As Spot) As Boolean
        ' VB's string = treats Nothing and "" as equal, so an unset ChitenCD matches spots whose
        ' Code is Nothing or empty.
        Return p_spot.Code = Me._ChitenCD
    End Function

    Public Function FindByPrecNo(ByVal p_spot As Spot) As Boolean
        ' Prec_No reruns its regex for each spot, so every search parses every URL in the list.
        Return p_spot.Prec_No = Me._Prec_No
    End Function

    Public Function FindByBlock_No(ByVal p_spot As Spot) As Boolean
        ' Compares against the Block_No parsed in Spot's constructor, not against the current URL.
        Return p_spot.Block_No = Me._Block_No
    End Function

    Public Function FindByName(ByVal p_spot As Spot) As Boolean
        Return p_spot.Name = Me._Name
    End Function

    Public Function FindByObservatoryEnum(ByVal p_spot As Spot) As Boolean
        ' Compares the derived kinds, so any two strings other than "a" count as the same kind.
        Return p_spot.ObservatoryEnum = Me.ObservatoryEnum
    End Function

End Class

''' <summary>
''' Pairs a block number with a count of how often it appears; the count is set by the caller and
''' never changed here.
''' </summary>
Public Class SpotCounter
    ''' <summary>地域コード</summary>
    Private _Block_No As String

    ''' <summary>出現数</summary>
    Private _Count As Integer

    ''' <summary>地域コード プロパティ</summary>
    Public Property Block_No() As String
        Get
            Return _Block_No
        End Get
        Set(ByVal value As String)
            _Block_No = value
        End Set
    End Property

    ''' <summary>地域名 プロパティ</summary>
    Public ReadOnly Property Name() As String
        Get
            Dim s As New SpotFinder
            s.Block_no = _Block_No
            ' Takes the first spot in MyDataSets.Spots with this block number. Find returns
            ' Nothing when there is none, and reading Name from it then throws
            ' NullReferenceException.
            Dim f As Spot = MyDataSets.Spots.Find(AddressOf s.FindByBlock_No)
            Return f.Name
        End Get
    End Property

    ''' <summary>出現数 プロパティ</summary>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value
        End Set
    End Property

    Public Sub New(ByVal p_Block_No As String, ByVal p_Count As Integer)
        _Block_No = p_Block_No
        _Count = p_Count
    End Sub

End Class
