Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_給与明細DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As myDataSet = New myDataSet()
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
            attribute2.FixedValue = "Q_給与明細DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Q_賞与明細DataTable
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
        
        Private column賞与明細書発行 As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q_賞与明細"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 補助データ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補助データ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 補助データ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補助データ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 補助データ3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補助データ3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 補助データ4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補助データ4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 欠勤日数2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column欠勤日数2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 部門IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column部門ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 部門の順番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部門の順番
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 部門名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部門名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メールアドレスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメールアドレス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 賞与明細書発行Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与明細書発行
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 手当名称15Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当名称15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称15Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称16Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称17Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称18Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称19Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 控除名称20Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除名称20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q_賞与明細Row
            Get
                Return CType(Me.Rows(index),Q_賞与明細Row)
            End Get
        End Property
        
        Public Event Q_賞与明細RowChanging As Q_賞与明細RowChangeEventHandler
        
        Public Event Q_賞与明細RowChanged As Q_賞与明細RowChangeEventHandler
        
        Public Event Q_賞与明細RowDeleting As Q_賞与明細RowChangeEventHandler
        
        Public Event Q_賞与明細RowDeleted As Q_賞与明細RowChangeEventHandler
        
    End Class
    
End Class
