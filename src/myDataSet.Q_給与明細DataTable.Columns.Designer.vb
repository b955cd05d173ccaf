Option Strict Off
Option Explicit On

Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_給与明細DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property 給与明細書発行Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与明細書発行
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
        Public ReadOnly Property 就業名称1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 就業名称10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column就業名称10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 補助名称1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補助名称1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 補助名称2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補助名称2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 補助名称3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補助名称3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 補助名称4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補助名称4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 休業手当金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column休業手当金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 休業控除Column() As Global.System.Data.DataColumn
            Get
                Return Me.column休業控除
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 休業名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column休業名称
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q_給与明細Row
            Get
                Return CType(Me.Rows(index),Q_給与明細Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQ_給与明細Row(ByVal row As Q_給与明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ_給与明細Row(ByVal 事業所名称 As String, ByVal 元号月度 As String, ByVal 日付 As Date, ByVal 支払日 As Date, ByVal 賃金TYPE As Integer, ByVal 社員ID As Integer, ByVal 社員番号 As Integer, ByVal 姓 As String, ByVal 名 As String, ByVal 出勤日数 As Integer, ByVal 有給日数 As Integer, ByVal 欠勤日数 As Integer, ByVal 特別休暇日数 As Integer, ByVal 遅早時間 As String, ByVal 就業1 As String, ByVal 就業2 As String, ByVal 就業3 As String, ByVal 就業4 As String, ByVal 就業5 As String, ByVal 就業6 As String, ByVal 就業7 As String, ByVal 就業8 As String, ByVal 就業9 As String, ByVal 就業10 As String, ByVal 就業金額1 As Decimal, ByVal 就業金額2 As Decimal, ByVal 就業金額3 As Decimal, ByVal 就業金額4 As Decimal, ByVal 就業金額5 As Decimal, ByVal 就業金額6 As Decimal, ByVal 就業金額7 As Decimal, ByVal 就業金額8 As Decimal, ByVal 就業金額9 As Decimal, ByVal 就業金額10 As Decimal, ByVal 手当1 As Decimal, ByVal 手当2 As Decimal, ByVal 手当3 As Decimal, ByVal 手当4 As Decimal, ByVal 手当5 As Decimal, ByVal 手当6 As Decimal, ByVal 手当7 As Decimal, ByVal 手当8 As Decimal, ByVal 手当9 As Decimal, ByVal 手当10 As Decimal, ByVal 手当11 As Decimal, ByVal 手当12 As Decimal, ByVal 手当13 As Decimal, ByVal 手当14 As Decimal, ByVal 手当15 As Decimal, ByVal 有給手当 As Decimal, ByVal 通勤手当 As Decimal, ByVal 増減1 As Decimal, ByVal 増減2 As Decimal, ByVal 増減3 As Decimal, ByVal 控除1 As Decimal, ByVal 控除2 As Decimal, ByVal 控除3 As Decimal, ByVal 控除4 As Decimal, ByVal 控除5 As Decimal, ByVal 控除6 As Decimal, ByVal 控除7 As Decimal, ByVal 控除8 As Decimal, ByVal 控除9 As Decimal, ByVal 控除10 As Decimal, ByVal 控除11 As Decimal, ByVal 控除12 As Decimal, ByVal 控除13 As Decimal, ByVal 控除14 As Decimal, ByVal 控除15 As Decimal, ByVal 控除16 As Decimal, ByVal 控除17 As Decimal, ByVal 控除18 As Decimal, ByVal 控除19 As Decimal, ByVal 控除20 As Decimal, ByVal 総支給金額 As Decimal, ByVal 課税給与額 As Decimal, ByVal 控除合計額 As Decimal, ByVal 差引支給額 As Decimal, ByVal メモ As String, ByVal 年末調整過不足 As Decimal, ByVal 前月繰越額 As Decimal, ByVal 調整額 As Decimal, ByVal 実際支給額 As Decimal, ByVal 補助データ1 As Decimal, ByVal 補助データ2 As Decimal, ByVal 補助データ3 As Decimal, ByVal 補助データ4 As Decimal, ByVal 欠勤日数2 As Integer, ByVal 部門ID As Integer, ByVal 部門の順番 As Integer, ByVal 部門名 As String, ByVal メールアドレス As String, ByVal 給与明細書発行 As Integer, ByVal 控除名称1 As String, ByVal 控除名称2 As String, ByVal 控除名称3 As String, ByVal 控除名称4 As String, ByVal 控除名称5 As String, ByVal 控除名称6 As String, ByVal 控除名称7 As String, ByVal 控除名称8 As String, ByVal 控除名称9 As String, ByVal 控除名称10 As String, ByVal 控除名称11 As String, ByVal 控除名称12 As String, ByVal 控除名称13 As String, ByVal 控除名称14 As String, ByVal 控除名称15 As String, ByVal 控除名称16 As String, ByVal 控除名称17 As String, ByVal 控除名称18 As String, ByVal 控除名称19 As String, ByVal 控除名称20 As String, ByVal 手当名称1 As String, ByVal 手当名称2 As String, ByVal 手当名称3 As String, ByVal 手当名称4 As String, ByVal 手当名称5 As String, ByVal 手当名称6 As String, ByVal 手当名称7 As String, ByVal 手当名称8 As String, ByVal 手当名称9 As String, ByVal 手当名称10 As String, ByVal 手当名称11 As String, ByVal 手当名称12 As String, ByVal 手当名称13 As String, ByVal 手当名称14 As String, ByVal 手当名称15 As String, ByVal 就業名称1 As String, ByVal 就業名称2 As String, ByVal 就業名称3 As String, ByVal 就業名称4 As String, ByVal 就業名称5 As String, ByVal 就業名称6 As String, ByVal 就業名称7 As String, ByVal 就業名称8 As String, ByVal 就業名称9 As String, ByVal 就業名称10 As String, ByVal 補助名称1 As String, ByVal 補助名称2 As String, ByVal 補助名称3 As String, ByVal 補助名称4 As String, ByVal 休業手当金額 As Decimal, ByVal 休業控除 As Decimal, ByVal 休業名称 As String) As Q_給与明細Row
            Dim rowQ_給与明細Row As Q_給与明細Row = CType(Me.NewRow,Q_給与明細Row)
            Dim columnValuesArray() As Object = New Object() {事業所名称, 元号月度, 日付, 支払日, 賃金TYPE, 社員ID, 社員番号, 姓, 名, 出勤日数, 有給日数, 欠勤日数, 特別休暇日数, 遅早時間, 就業1, 就業2, 就業3, 就業4, 就業5, 就業6, 就業7, 就業8, 就業9, 就業10, 就業金額1, 就業金額2, 就業金額3, 就業金額4, 就業金額5, 就業金額6, 就業金額7, 就業金額8, 就業金額9, 就業金額10, 手当1, 手当2, 手当3, 手当4, 手当5, 手当6, 手当7, 手当8, 手当9, 手当10, 手当11, 手当12, 手当13, 手当14, 手当15, 有給手当, 通勤手当, 増減1, 増減2, 増減3, 控除1, 控除2, 控除3, 控除4, 控除5, 控除6, 控除7, 控除8, 控除9, 控除10, 控除11, 控除12, 控除13, 控除14, 控除15, 控除16, 控除17, 控除18, 控除19, 控除20, 総支給金額, 課税給与額, 控除合計額, 差引支給額, メモ, 年末調整過不足, 前月繰越額, 調整額, 実際支給額, 補助データ1, 補助データ2, 補助データ3, 補助データ4, 欠勤日数2, 部門ID, 部門の順番, 部門名, メールアドレス, 給与明細書発行, 控除名称1, 控除名称2, 控除名称3, 控除名称4, 控除名称5, 控除名称6, 控除名称7, 控除名称8, 控除名称9, 控除名称10, 控除名称11, 控除名称12, 控除名称13, 控除名称14, 控除名称15, 控除名称16, 控除名称17, 控除名称18, 控除名称19, 控除名称20, 手当名称1, 手当名称2, 手当名称3, 手当名称4, 手当名称5, 手当名称6, 手当名称7, 手当名称8, 手当名称9, 手当名称10, 手当名称11, 手当名称12, 手当名称13, 手当名称14, 手当名称15, 就業名称1, 就業名称2, 就業名称3, 就業名称4, 就業名称5, 就業名称6, 就業名称7, 就業名称8, 就業名称9, 就業名称10, 補助名称1, 補助名称2, 補助名称3, 補助名称4, 休業手当金額, 休業控除, 休業名称}
            rowQ_給与明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_給与明細Row)
            Return rowQ_給与明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_給与明細DataTable = CType(MyBase.Clone,Q_給与明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_給与明細DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column事業所名称 = Me.Columns("事業所名称")
            Me.column元号月度 = Me.Columns("元号月度")
            Me.column日付 = Me.Columns("日付")
            Me.column支払日 = Me.Columns("支払日")
            Me.column賃金TYPE = Me.Columns("賃金TYPE")
            Me.column社員ID = Me.Columns("社員ID")
            Me.column社員番号 = Me.Columns("社員番号")
            Me.column姓 = Me.Columns("姓")
            Me.column名 = Me.Columns("名")
            Me.column出勤日数 = Me.Columns("出勤日数")
            Me.column有給日数 = Me.Columns("有給日数")
            Me.column欠勤日数 = Me.Columns("欠勤日数")
            Me.column特別休暇日数 = Me.Columns("特別休暇日数")
            Me.column遅早時間 = Me.Columns("遅早時間")
            Me.column就業1 = Me.Columns("就業1")
            Me.column就業2 = Me.Columns("就業2")
            Me.column就業3 = Me.Columns("就業3")
            Me.column就業4 = Me.Columns("就業4")
            Me.column就業5 = Me.Columns("就業5")
            Me.column就業6 = Me.Columns("就業6")
            Me.column就業7 = Me.Columns("就業7")
            Me.column就業8 = Me.Columns("就業8")
            Me.column就業9 = Me.Columns("就業9")
            Me.column就業10 = Me.Columns("就業10")
            Me.column就業金額1 = Me.Columns("就業金額1")
            Me.column就業金額2 = Me.Columns("就業金額2")
            Me.column就業金額3 = Me.Columns("就業金額3")
            Me.column就業金額4 = Me.Columns("就業金額4")
            Me.column就業金額5 = Me.Columns("就業金額5")
            Me.column就業金額6 = Me.Columns("就業金額6")
            Me.column就業金額7 = Me.Columns("就業金額7")
            Me.column就業金額8 = Me.Columns("就業金額8")
            Me.column就業金額9 = Me.Columns("就業金額9")
            Me.column就業金額10 = Me.Columns("就業金額10")
            Me.column手当1 = Me.Columns("手当1")
            Me.column手当2 = Me.Columns("手当2")
            Me.column手当3 = Me.Columns("手当3")
            Me.column手当4 = Me.Columns("手当4")
            Me.column手当5 = Me.Columns("手当5")
            Me.column手当6 = Me.Columns("手当6")
            Me.column手当7 = Me.Columns("手当7")
            Me.column手当8 = Me.Columns("手当8")
            Me.column手当9 = Me.Columns("手当9")
            Me.column手当10 = Me.Columns("手当10")
            Me.column手当11 = Me.Columns("手当11")
            Me.column手当12 = Me.Columns("手当12")
            Me.column手当13 = Me.Columns("手当13")
            Me.column手当14 = Me.Columns("手当14")
            Me.column手当15 = Me.Columns("手当15")
            Me.column有給手当 = Me.Columns("有給手当")
            Me.column通勤手当 = Me.Columns("通勤手当")
            Me.column増減1 = Me.Columns("増減1")
            Me.column増減2 = Me.Columns("増減2")
            Me.column増減3 = Me.Columns("増減3")
            Me.column控除1 = Me.Columns("控除1")
            Me.column控除2 = Me.Columns("控除2")
            Me.column控除3 = Me.Columns("控除3")
            Me.column控除4 = Me.Columns("控除4")
            Me.column控除5 = Me.Columns("控除5")
            Me.column控除6 = Me.Columns("控除6")
            Me.column控除7 = Me.Columns("控除7")
            Me.column控除8 = Me.Columns("控除8")
            Me.column控除9 = Me.Columns("控除9")
            Me.column控除10 = Me.Columns("控除10")
            Me.column控除11 = Me.Columns("控除11")
            Me.column控除12 = Me.Columns("控除12")
            Me.column控除13 = Me.Columns("控除13")
            Me.column控除14 = Me.Columns("控除14")
            Me.column控除15 = Me.Columns("控除15")
            Me.column控除16 = Me.Columns("控除16")
            Me.column控除17 = Me.Columns("控除17")
            Me.column控除18 = Me.Columns("控除18")
            Me.column控除19 = Me.Columns("控除19")
            Me.column控除20 = Me.Columns("控除20")
            Me.column総支給金額 = Me.Columns("総支給金額")
            Me.column課税給与額 = Me.Columns("課税給与額")
            Me.column控除合計額 = Me.Columns("控除合計額")
            Me.column差引支給額 = Me.Columns("差引支給額")
            Me.columnメモ = Me.Columns("メモ")
            Me.column年末調整過不足 = Me.Columns("年末調整過不足")
            Me.column前月繰越額 = Me.Columns("前月繰越額")
            Me.column調整額 = Me.Columns("調整額")
            Me.column実際支給額 = Me.Columns("実際支給額")
            Me.column補助データ1 = Me.Columns("補助データ1")
            Me.column補助データ2 = Me.Columns("補助データ2")
            Me.column補助データ3 = Me.Columns("補助データ3")
            Me.column補助データ4 = Me.Columns("補助データ4")
            Me.column欠勤日数2 = Me.Columns("欠勤日数2")
            Me.column部門ID = Me.Columns("部門ID")
            Me.column部門の順番 = Me.Columns("部門の順番")
            Me.column部門名 = Me.Columns("部門名")
            Me.columnメールアドレス = Me.Columns("メールアドレス")
            Me.column給与明細書発行 = Me.Columns("給与明細書発行")
            Me.column控除名称1 = Me.Columns("控除名称1")
            Me.column控除名称2 = Me.Columns("控除名称2")
            Me.column控除名称3 = Me.Columns("控除名称3")
            Me.column控除名称4 = Me.Columns("控除名称4")
            Me.column控除名称5 = Me.Columns("控除名称5")
            Me.column控除名称6 = Me.Columns("控除名称6")
            Me.column控除名称7 = Me.Columns("控除名称7")
            Me.column控除名称8 = Me.Columns("控除名称8")
            Me.column控除名称9 = Me.Columns("控除名称9")
            Me.column控除名称10 = Me.Columns("控除名称10")
            Me.column控除名称11 = Me.Columns("控除名称11")
            Me.column控除名称12 = Me.Columns("控除名称12")
            Me.column控除名称13 = Me.Columns("控除名称13")
            Me.column控除名称14 = Me.Columns("控除名称14")
            Me.column控除名称15 = Me.Columns("控除名称15")
            Me.column控除名称16 = Me.Columns("控除名称16")
            Me.column控除名称17 = Me.Columns("控除名称17")
            Me.column控除名称18 = Me.Columns("控除名称18")
            Me.column控除名称19 = Me.Columns("控除名称19")
            Me.column控除名称20 = Me.Columns("控除名称20")
            Me.column手当名称1 = Me.Columns("手当名称1")
            Me.column手当名称2 = Me.Columns("手当名称2")
            Me.column手当名称3 = Me.Columns("手当名称3")
            Me.column手当名称4 = Me.Columns("手当名称4")
            Me.column手当名称5 = Me.Columns("手当名称5")
            Me.column手当名称6 = Me.Columns("手当名称6")
            Me.column手当名称7 = Me.Columns("手当名称7")
            Me.column手当名称8 = Me.Columns("手当名称8")
            Me.column手当名称9 = Me.Columns("手当名称9")
            Me.column手当名称10 = Me.Columns("手当名称10")
            Me.column手当名称11 = Me.Columns("手当名称11")
            Me.column手当名称12 = Me.Columns("手当名称12")
            Me.column手当名称13 = Me.Columns("手当名称13")
            Me.column手当名称14 = Me.Columns("手当名称14")
            Me.column手当名称15 = Me.Columns("手当名称15")
            Me.column就業名称1 = Me.Columns("就業名称1")
            Me.column就業名称2 = Me.Columns("就業名称2")
            Me.column就業名称3 = Me.Columns("就業名称3")
            Me.column就業名称4 = Me.Columns("就業名称4")
            Me.column就業名称5 = Me.Columns("就業名称5")
            Me.column就業名称6 = Me.Columns("就業名称6")
            Me.column就業名称7 = Me.Columns("就業名称7")
            Me.column就業名称8 = Me.Columns("就業名称8")
            Me.column就業名称9 = Me.Columns("就業名称9")
            Me.column就業名称10 = Me.Columns("就業名称10")
            Me.column補助名称1 = Me.Columns("補助名称1")
            Me.column補助名称2 = Me.Columns("補助名称2")
            Me.column補助名称3 = Me.Columns("補助名称3")
            Me.column補助名称4 = Me.Columns("補助名称4")
            Me.column休業手当金額 = Me.Columns("休業手当金額")
            Me.column休業控除 = Me.Columns("休業控除")
            Me.column休業名称 = Me.Columns("休業名称")
        End Sub
        
    End Class
    
End Class
