Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("myDataSet"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableQ_給与明細 As Q_給与明細DataTable
    
    Private tableQ_賞与明細 As Q_賞与明細DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Q_給与明細")) Is Nothing) Then
                MyBase.Tables.Add(New Q_給与明細DataTable(ds.Tables("Q_給与明細")))
            End If
            If (Not (ds.Tables("Q_賞与明細")) Is Nothing) Then
                MyBase.Tables.Add(New Q_賞与明細DataTable(ds.Tables("Q_賞与明細")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_給与明細() As Q_給与明細DataTable
        Get
            Return Me.tableQ_給与明細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_賞与明細() As Q_賞与明細DataTable
        Get
            Return Me.tableQ_賞与明細
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As myDataSet = CType(MyBase.Clone,myDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Q_給与明細")) Is Nothing) Then
                MyBase.Tables.Add(New Q_給与明細DataTable(ds.Tables("Q_給与明細")))
            End If
            If (Not (ds.Tables("Q_賞与明細")) Is Nothing) Then
                MyBase.Tables.Add(New Q_賞与明細DataTable(ds.Tables("Q_賞与明細")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableQ_給与明細 = CType(MyBase.Tables("Q_給与明細"),Q_給与明細DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_給与明細) Is Nothing) Then
                Me.tableQ_給与明細.InitVars
            End If
        End If
        Me.tableQ_賞与明細 = CType(MyBase.Tables("Q_賞与明細"),Q_賞与明細DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_賞与明細) Is Nothing) Then
                Me.tableQ_賞与明細.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "myDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/myDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableQ_給与明細 = New Q_給与明細DataTable()
        MyBase.Tables.Add(Me.tableQ_給与明細)
        Me.tableQ_賞与明細 = New Q_賞与明細DataTable()
        MyBase.Tables.Add(Me.tableQ_賞与明細)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ_給与明細() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ_賞与明細() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As myDataSet = New myDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Q_給与明細DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column事業所名称 As Global.System.Data.DataColumn
        
        Private column元号月度 As Global.System.Data.DataColumn
        
        Private column日付 As Global.System.Data.DataColumn
        
        Private column支払日 As Global.System.Data.DataColumn
        
        Private column賃金TYPE As Global.System.Data.DataColumn
        
        Private column社員ID As Global.System.Data.DataColumn
        
        Private column社員番号 As Global.System.Data.DataColumn
        
        Private column姓 As Global.System.Data.DataColumn
        
        Private column名 As Global.System.Data.DataColumn
        
        Private column出勤日数 As Global.System.Data.DataColumn
        
        Private column有給日数 As Global.System.Data.DataColumn
        
        Private column欠勤日数 As Global.System.Data.DataColumn
        
        Private column特別休暇日数 As Global.System.Data.DataColumn
        
        Private column遅早時間 As Global.System.Data.DataColumn
        
        Private column就業1 As Global.System.Data.DataColumn
        
        Private column就業2 As Global.System.Data.DataColumn
        
        Private column就業3 As Global.System.Data.DataColumn
        
        Private column就業4 As Global.System.Data.DataColumn
        
        Private column就業5 As Global.System.Data.DataColumn
        
        Private column就業6 As Global.System.Data.DataColumn
        
        Private column就業7 As Global.System.Data.DataColumn
        
        Private column就業8 As Global.System.Data.DataColumn
        
        Private column就業9 As Global.System.Data.DataColumn
        
        Private column就業10 As Global.System.Data.DataColumn
        
        Private column就業金額1 As Global.System.Data.DataColumn
        
        Private column就業金額2 As Global.System.Data.DataColumn
        
        Private column就業金額3 As Global.System.Data.DataColumn
        
        Private column就業金額4 As Global.System.Data.DataColumn
        
        Private column就業金額5 As Global.System.Data.DataColumn
        
        Private column就業金額6 As Global.System.Data.DataColumn
        
        Private column就業金額7 As Global.System.Data.DataColumn
        
        Private column就業金額8 As Global.System.Data.DataColumn
        
        Private column就業金額9 As Global.System.Data.DataColumn
        
        Private column就業金額10 As Global.System.Data.DataColumn
        
        Private column手当1 As Global.System.Data.DataColumn
        
        Private column手当2 As Global.System.Data.DataColumn
        
        Private column手当3 As Global.System.Data.DataColumn
        
        Private column手当4 As Global.System.Data.DataColumn
        
        Private column手当5 As Global.System.Data.DataColumn
        
        Private column手当6 As Global.System.Data.DataColumn
        
        Private column手当7 As Global.System.Data.DataColumn
        
        Private column手当8 As Global.System.Data.DataColumn
        
        Private column手当9 As Global.System.Data.DataColumn
        
        Private column手当10 As Global.System.Data.DataColumn
        
        Private column手当11 As Global.System.Data.DataColumn
        
        Private column手当12 As Global.System.Data.DataColumn
        
        Private column手当13 As Global.System.Data.DataColumn
        
        Private column手当14 As Global.System.Data.DataColumn
        
        Private column手当15 As Global.System.Data.DataColumn
        
        Private column有給手当 As Global.System.Data.DataColumn
        
        Private column通勤手当 As Global.System.Data.DataColumn
        
        Private column増減1 As Global.System.Data.DataColumn
        
        Private column増減2 As Global.System.Data.DataColumn
        
        Private column増減3 As Global.System.Data.DataColumn
        
        Private column控除1 As Global.System.Data.DataColumn
        
        Private column控除2 As Global.System.Data.DataColumn
        
        Private column控除3 As Global.System.Data.DataColumn
        
        Private column控除4 As Global.System.Data.DataColumn
        
        Private column控除5 As Global.System.Data.DataColumn
        
        Private column控除6 As Global.System.Data.DataColumn
        
        Private column控除7 As Global.System.Data.DataColumn
        
        Private column控除8 As Global.System.Data.DataColumn
        
        Private column控除9 As Global.System.Data.DataColumn
        
        Private column控除10 As Global.System.Data.DataColumn
        
        Private column控除11 As Global.System.Data.DataColumn
        
        Private column控除12 As Global.System.Data.DataColumn
        
        Private column控除13 As Global.System.Data.DataColumn
        
        Private column控除14 As Global.System.Data.DataColumn
        
        Private column控除15 As Global.System.Data.DataColumn
        
        Private column控除16 As Global.System.Data.DataColumn
        
        Private column控除17 As Global.System.Data.DataColumn
        
        Private column控除18 As Global.System.Data.DataColumn
        
        Private column控除19 As Global.System.Data.DataColumn
        
        Private column控除20 As Global.System.Data.DataColumn
        
        Private column総支給金額 As Global.System.Data.DataColumn
        
        Private column課税給与額 As Global.System.Data.DataColumn
        
        Private column控除合計額 As Global.System.Data.DataColumn
        
        Private column差引支給額 As Global.System.Data.DataColumn
        
        Private columnメモ As Global.System.Data.DataColumn
        
        Private column年末調整過不足 As Global.System.Data.DataColumn
        
        Private column前月繰越額 As Global.System.Data.DataColumn
        
        Private column調整額 As Global.System.Data.DataColumn
        
        Private column実際支給額 As Global.System.Data.DataColumn
        
        Private column補助データ1 As Global.System.Data.DataColumn
        
        Private column補助データ2 As Global.System.Data.DataColumn
        
        Private column補助データ3 As Global.System.Data.DataColumn
        
        Private column補助データ4 As Global.System.Data.DataColumn
        
        Private column欠勤日数2 As Global.System.Data.DataColumn
        
        Private column部門ID As Global.System.Data.DataColumn
        
        Private column部門の順番 As Global.System.Data.DataColumn
        
        Private column部門名 As Global.System.Data.DataColumn
        
        Private columnメールアドレス As Global.System.Data.DataColumn
        
        Private column給与明細書発行 As Global.System.Data.DataColumn
        
        Private column控除名称1 As Global.System.Data.DataColumn
        
        Private column控除名称2 As Global.System.Data.DataColumn
        
        Private column控除名称3 As Global.System.Data.DataColumn
        
        Private column控除名称4 As Global.System.Data.DataColumn
        
        Private column控除名称5 As Global.System.Data.DataColumn
        
        Private column控除名称6 As Global.System.Data.DataColumn
        
        Private column控除名称7 As Global.System.Data.DataColumn
        
        Private column控除名称8 As Global.System.Data.DataColumn
        
        Private column控除名称9 As Global.System.Data.DataColumn
        
        Private column控除名称10 As Global.System.Data.DataColumn
        
        Private column控除名称11 As Global.System.Data.DataColumn
        
        Private column控除名称12 As Global.System.Data.DataColumn
        
        Private column控除名称13 As Global.System.Data.DataColumn
        
        Private column控除名称14 As Global.System.Data.DataColumn
        
        Private column控除名称15 As Global.System.Data.DataColumn
        
        Private column控除名称16 As Global.System.Data.DataColumn
        
        Private column控除名称17 As Global.System.Data.DataColumn
        
        Private column控除名称18 As Global.System.Data.DataColumn
        
        Private column控除名称19 As Global.System.Data.DataColumn
        
        Private column控除名称20 As Global.System.Data.DataColumn
        
        Private column手当名称1 As Global.System.Data.DataColumn
        
        Private column手当名称2 As Global.System.Data.DataColumn
        
        Private column手当名称3 As Global.System.Data.DataColumn
        
        Private column手当名称4 As Global.System.Data.DataColumn
        
        Private column手当名称5 As Global.System.Data.DataColumn
        
        Private column手当名称6 As Global.System.Data.DataColumn
        
        Private column手当名称7 As Global.System.Data.DataColumn
        
        Private column手当名称8 As Global.System.Data.DataColumn
        
        Private column手当名称9 As Global.System.Data.DataColumn
        
        Private column手当名称10 As Global.System.Data.DataColumn
        
        Private column手当名称11 As Global.System.Data.DataColumn
        
        Private column手当名称12 As Global.System.Data.DataColumn
        
        Private column手当名称13 As Global.System.Data.DataColumn
        
        Private column手当名称14 As Global.System.Data.DataColumn
        
        Private column手当名称15 As Global.System.Data.DataColumn
        
        Private column就業名称1 As Global.System.Data.DataColumn
        
        Private column就業名称2 As Global.System.Data.DataColumn
        
        Private column就業名称3 As Global.System.Data.DataColumn
        
        Private column就業名称4 As Global.System.Data.DataColumn
        
        Private column就業名称5 As Global.System.Data.DataColumn
        
        Private column就業名称6 As Global.System.Data.DataColumn
        
        Private column就業名称7 As Global.System.Data.DataColumn
        
        Private column就業名称8 As Global.System.Data.DataColumn
        
        Private column就業名称9 As Global.System.Data.DataColumn
        
        Private column就業名称10 As Global.System.Data.DataColumn
        
        Private column補助名称1 As Global.System.Data.DataColumn
        
        Private column補助名称2 As Global.System.Data.DataColumn
        
        Private column補助名称3 As Global.System.Data.DataColumn
        
        Private column補助名称4 As Global.System.Data.DataColumn
        
        Private column休業手当金額 As Global.System.Data.DataColumn
        
        Private column休業控除 As Global.System.Data.DataColumn
        
        Private column休業名称 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q_給与明細"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 事業所名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業所名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 元号月度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column元号月度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 日付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 賃金TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column賃金TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 社員IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column社員ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 社員番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column社員番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 姓Column() As Global.System.Data.DataColumn
            Get
                Return Me.column姓
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出勤日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出勤日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 有給日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有給日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 欠勤日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column欠勤日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 特別休暇日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特別休暇日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 遅早時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column遅早時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業金額10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業金額10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当15Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 有給手当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有給手当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 通勤手当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通勤手当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 増減1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column増減1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 増減2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column増減2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 増減3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column増減3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除15Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除16Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除17Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除18Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除19Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除20Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 総支給金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column総支給金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 課税給与額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除合計額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除合計額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 差引支給額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column差引支給額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メモColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメモ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 年末調整過不足Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年末調整過不足
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 前月繰越額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前月繰越額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 調整額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column調整額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 実際支給額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実際支給額
            End Get
        End Property
        
        Public Event Q_給与明細RowChanging As Q_給与明細RowChangeEventHandler
        
        Public Event Q_給与明細RowChanged As Q_給与明細RowChangeEventHandler
        
        Public Event Q_給与明細RowDeleting As Q_給与明細RowChangeEventHandler
        
        Public Event Q_給与明細RowDeleted As Q_給与明細RowChangeEventHandler
        
    End Class
    
End Class
