'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("GarteVioDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class GarteVioDataSet
    Inherits Global.System.Data.DataSet

    Private tablemainTbl As mainTblDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("mainTbl")) Is Nothing) Then
                MyBase.Tables.Add(New mainTblDataTable(ds.Tables("mainTbl")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property mainTbl() As mainTblDataTable
        Get
            Return Me.tablemainTbl
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As GarteVioDataSet = CType(MyBase.Clone, GarteVioDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("mainTbl")) Is Nothing) Then
                MyBase.Tables.Add(New mainTblDataTable(ds.Tables("mainTbl")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablemainTbl = CType(MyBase.Tables("mainTbl"), mainTblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablemainTbl) Is Nothing) Then
                Me.tablemainTbl.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "GarteVioDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GarteVioDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablemainTbl = New mainTblDataTable()
        MyBase.Tables.Add(Me.tablemainTbl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializemainTbl() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As GarteVioDataSet = New GarteVioDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    Public Delegate Sub mainTblRowChangeEventHandler(ByVal sender As Object, ByVal e As mainTblRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class mainTblDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnkeyDate As Global.System.Data.DataColumn

        Private columnymd As Global.System.Data.DataColumn

        Private columndayOfWeek As Global.System.Data.DataColumn

        Private columnholiday As Global.System.Data.DataColumn

        Private columnholidayFlag As Global.System.Data.DataColumn

        Private columnrokuyou As Global.System.Data.DataColumn

        Private columnsekkiName As Global.System.Data.DataColumn

        Private columnsekkiFlag As Global.System.Data.DataColumn

        Private columnmaxTemperature As Global.System.Data.DataColumn

        Private columnminTemperature As Global.System.Data.DataColumn

        Private columnavgTemperature As Global.System.Data.DataColumn

        Private columnprecipitation As Global.System.Data.DataColumn

        Private columnsunRise As Global.System.Data.DataColumn

        Private columnsunSet As Global.System.Data.DataColumn

        Private columnmoonAge As Global.System.Data.DataColumn

        Private columnmoonPhaseEnum As Global.System.Data.DataColumn

        Private columnmoonPhaseName As Global.System.Data.DataColumn

        Private columnkyureki As Global.System.Data.DataColumn

        Private columnyohou As Global.System.Data.DataColumn

        Private columnpercent As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "mainTbl"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property keyDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkeyDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ymdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnymd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dayOfWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndayOfWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property holidayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnholiday
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property holidayFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnholidayFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rokuyouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrokuyou
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property sekkiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsekkiName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property sekkiFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsekkiFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property maxTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaxTemperature
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property minTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminTemperature
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property avgTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavgTemperature
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property precipitationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecipitation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property sunRiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsunRise
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property sunSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsunSet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property moonAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoonAge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property moonPhaseEnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoonPhaseEnum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property moonPhaseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoonPhaseName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property kyurekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkyureki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property yohouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyohou
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercent
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As mainTblRow
            Get
                Return CType(Me.Rows(index), mainTblRow)
            End Get
        End Property

        Public Event mainTblRowChanging As mainTblRowChangeEventHandler

        Public Event mainTblRowChanged As mainTblRowChangeEventHandler

        Public Event mainTblRowDeleting As mainTblRowChangeEventHandler

        Public Event mainTblRowDeleted As mainTblRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddmainTblRow(ByVal row As mainTblRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddmainTblRow(ByVal keyDate As String, ByVal ymd As String, ByVal dayOfWeek As Short, ByVal holiday As String, ByVal holidayFlag As Boolean, ByVal rokuyou As String, ByVal sekkiName As String, ByVal sekkiFlag As Boolean, ByVal maxTemperature As Double, ByVal minTemperature As Double, ByVal avgTemperature As Double, ByVal precipitation As Double, ByVal sunRise As String, ByVal sunSet As String, ByVal moonAge As Double, ByVal moonPhaseEnum As Short, ByVal moonPhaseName As String, ByVal kyureki As String, ByVal yohou As String, ByVal percent As String) As mainTblRow
            Dim rowmainTblRow As mainTblRow = CType(Me.NewRow, mainTblRow)
            Dim columnValuesArray() As Object = New Object() {keyDate, ymd, dayOfWeek, holiday, holidayFlag, rokuyou, sekkiName, sekkiFlag, maxTemperature, minTemperature, avgTemperature, precipitation, sunRise, sunSet, moonAge, moonPhaseEnum, moonPhaseName, kyureki, yohou, percent}
            rowmainTblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmainTblRow)
            Return rowmainTblRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBykeyDate(ByVal keyDate As String) As mainTblRow
            Return CType(Me.Rows.Find(New Object() {keyDate}), mainTblRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As mainTblDataTable = CType(MyBase.Clone, mainTblDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mainTblDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnkeyDate = MyBase.Columns("keyDate")
            Me.columnymd = MyBase.Columns("ymd")
            Me.columndayOfWeek = MyBase.Columns("dayOfWeek")
            Me.columnholiday = MyBase.Columns("holiday")
            Me.columnholidayFlag = MyBase.Columns("holidayFlag")
            Me.columnrokuyou = MyBase.Columns("rokuyou")
            Me.columnsekkiName = MyBase.Columns("sekkiName")
            Me.columnsekkiFlag = MyBase.Columns("sekkiFlag")
            Me.columnmaxTemperature = MyBase.Columns("maxTemperature")
            Me.columnminTemperature = MyBase.Columns("minTemperature")
            Me.columnavgTemperature = MyBase.Columns("avgTemperature")
            Me.columnprecipitation = MyBase.Columns("precipitation")
            Me.columnsunRise = MyBase.Columns("sunRise")
            Me.columnsunSet = MyBase.Columns("sunSet")
            Me.columnmoonAge = MyBase.Columns("moonAge")
            Me.columnmoonPhaseEnum = MyBase.Columns("moonPhaseEnum")
            Me.columnmoonPhaseName = MyBase.Columns("moonPhaseName")
            Me.columnkyureki = MyBase.Columns("kyureki")
            Me.columnyohou = MyBase.Columns("yohou")
            Me.columnpercent = MyBase.Columns("percent")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnkeyDate = New Global.System.Data.DataColumn("keyDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkeyDate)
            Me.columnymd = New Global.System.Data.DataColumn("ymd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnymd)
            Me.columndayOfWeek = New Global.System.Data.DataColumn("dayOfWeek", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndayOfWeek)
            Me.columnholiday = New Global.System.Data.DataColumn("holiday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholiday)
            Me.columnholidayFlag = New Global.System.Data.DataColumn("holidayFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholidayFlag)
            Me.columnrokuyou = New Global.System.Data.DataColumn("rokuyou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrokuyou)
            Me.columnsekkiName = New Global.System.Data.DataColumn("sekkiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsekkiName)
            Me.columnsekkiFlag = New Global.System.Data.DataColumn("sekkiFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsekkiFlag)
            Me.columnmaxTemperature = New Global.System.Data.DataColumn("maxTemperature", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxTemperature)
            Me.columnminTemperature = New Global.System.Data.DataColumn("minTemperature", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminTemperature)
            Me.columnavgTemperature = New Global.System.Data.DataColumn("avgTemperature", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavgTemperature)
            Me.columnprecipitation = New Global.System.Data.DataColumn("precipitation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecipitation)
            Me.columnsunRise = New Global.System.Data.DataColumn("sunRise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsunRise)
            Me.columnsunSet = New Global.System.Data.DataColumn("sunSet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsunSet)
            Me.columnmoonAge = New Global.System.Data.DataColumn("moonAge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoonAge)
            Me.columnmoonPhaseEnum = New Global.System.Data.DataColumn("moonPhaseEnum", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoonPhaseEnum)
            Me.columnmoonPhaseName = New Global.System.Data.DataColumn("moonPhaseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoonPhaseName)
            Me.columnkyureki = New Global.System.Data.DataColumn("kyureki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkyureki)
            Me.columnyohou = New Global.System.Data.DataColumn("yohou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyohou)
            Me.columnpercent = New Global.System.Data.DataColumn("percent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnkeyDate}, True))
            Me.columnkeyDate.AllowDBNull = False
            Me.columnkeyDate.Unique = True
            Me.columnymd.AllowDBNull = False
            Me.columnymd.Caption = "日付,60"
            Me.columnholiday.Caption = "国民の祝日"
            Me.columnholidayFlag.DefaultValue = CType(False, Boolean)
            Me.columnrokuyou.Caption = "六曜"
            Me.columnsekkiName.Caption = "24節気"
            Me.columnsekkiFlag.Caption = "Hidden"
            Me.columnmaxTemperature.Caption = "最高気温"
            Me.columnminTemperature.Caption = "最低気温"
            Me.columnavgTemperature.Caption = "平均気温"
            Me.columnprecipitation.Caption = "降水量"
            Me.columnsunRise.Caption = "日の出"
            Me.columnsunSet.Caption = "日の入"
            Me.columnmoonAge.Caption = "月齢"
            Me.columnkyureki.Caption = "旧暦"
            Me.columnyohou.Caption = "予報"
            Me.columnpercent.Caption = "降水確率"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewmainTblRow() As mainTblRow
            Return CType(Me.NewRow, mainTblRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New mainTblRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(mainTblRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.mainTblRowChangedEvent) Is Nothing) Then
                RaiseEvent mainTblRowChanged(Me, New mainTblRowChangeEvent(CType(e.Row, mainTblRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.mainTblRowChangingEvent) Is Nothing) Then
                RaiseEvent mainTblRowChanging(Me, New mainTblRowChangeEvent(CType(e.Row, mainTblRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.mainTblRowDeletedEvent) Is Nothing) Then
                RaiseEvent mainTblRowDeleted(Me, New mainTblRowChangeEvent(CType(e.Row, mainTblRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.mainTblRowDeletingEvent) Is Nothing) Then
                RaiseEvent mainTblRowDeleting(Me, New mainTblRowChangeEvent(CType(e.Row, mainTblRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovemainTblRow(ByVal row As mainTblRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GarteVioDataSet = New GarteVioDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "mainTblDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class mainTblRow
        Inherits Global.System.Data.DataRow

        Private tablemainTbl As mainTblDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemainTbl = CType(Me.Table, mainTblDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property keyDate() As String
            Get
                Return CType(Me(Me.tablemainTbl.keyDateColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.keyDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ymd() As String
            Get
                Return CType(Me(Me.tablemainTbl.ymdColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.ymdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dayOfWeek() As Short
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.dayOfWeekColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'dayOfWeek' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tablemainTbl.dayOfWeekColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property holiday() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.holidayColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'holiday' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.holidayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property holidayFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.holidayFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'holidayFlag' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablemainTbl.holidayFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rokuyou() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.rokuyouColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'rokuyou' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.rokuyouColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sekkiName() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.sekkiNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'sekkiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.sekkiNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sekkiFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.sekkiFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'sekkiFlag' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablemainTbl.sekkiFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property maxTemperature() As Double
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.maxTemperatureColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'maxTemperature' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablemainTbl.maxTemperatureColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property minTemperature() As Double
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.minTemperatureColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'minTemperature' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablemainTbl.minTemperatureColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avgTemperature() As Double
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.avgTemperatureColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'avgTemperature' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablemainTbl.avgTemperatureColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property precipitation() As Double
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.precipitationColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'precipitation' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablemainTbl.precipitationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sunRise() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.sunRiseColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'sunRise' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.sunRiseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sunSet() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.sunSetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'sunSet' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.sunSetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property moonAge() As Double
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.moonAgeColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'moonAge' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablemainTbl.moonAgeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property moonPhaseEnum() As Short
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.moonPhaseEnumColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'moonPhaseEnum' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tablemainTbl.moonPhaseEnumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property moonPhaseName() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.moonPhaseNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'moonPhaseName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.moonPhaseNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property kyureki() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.kyurekiColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'kyureki' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.kyurekiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property yohou() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.yohouColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'yohou' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.yohouColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property percent() As String
            Get
                Try
                    Return CType(Me(Me.tablemainTbl.percentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'mainTbl' にある列 'percent' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemainTbl.percentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdayOfWeekNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.dayOfWeekColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdayOfWeekNull()
            Me(Me.tablemainTbl.dayOfWeekColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsholidayNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.holidayColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetholidayNull()
            Me(Me.tablemainTbl.holidayColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsholidayFlagNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.holidayFlagColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetholidayFlagNull()
            Me(Me.tablemainTbl.holidayFlagColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrokuyouNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.rokuyouColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrokuyouNull()
            Me(Me.tablemainTbl.rokuyouColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IssekkiNameNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.sekkiNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsekkiNameNull()
            Me(Me.tablemainTbl.sekkiNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IssekkiFlagNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.sekkiFlagColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsekkiFlagNull()
            Me(Me.tablemainTbl.sekkiFlagColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmaxTemperatureNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.maxTemperatureColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmaxTemperatureNull()
            Me(Me.tablemainTbl.maxTemperatureColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsminTemperatureNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.minTemperatureColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetminTemperatureNull()
            Me(Me.tablemainTbl.minTemperatureColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsavgTemperatureNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.avgTemperatureColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetavgTemperatureNull()
            Me(Me.tablemainTbl.avgTemperatureColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprecipitationNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.precipitationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprecipitationNull()
            Me(Me.tablemainTbl.precipitationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IssunRiseNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.sunRiseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsunRiseNull()
            Me(Me.tablemainTbl.sunRiseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IssunSetNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.sunSetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsunSetNull()
            Me(Me.tablemainTbl.sunSetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmoonAgeNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.moonAgeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmoonAgeNull()
            Me(Me.tablemainTbl.moonAgeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmoonPhaseEnumNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.moonPhaseEnumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmoonPhaseEnumNull()
            Me(Me.tablemainTbl.moonPhaseEnumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmoonPhaseNameNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.moonPhaseNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmoonPhaseNameNull()
            Me(Me.tablemainTbl.moonPhaseNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IskyurekiNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.kyurekiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetkyurekiNull()
            Me(Me.tablemainTbl.kyurekiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsyohouNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.yohouColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetyohouNull()
            Me(Me.tablemainTbl.yohouColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspercentNull() As Boolean
            Return Me.IsNull(Me.tablemainTbl.percentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpercentNull()
            Me(Me.tablemainTbl.percentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class mainTblRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mainTblRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As mainTblRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As mainTblRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
