Option Strict Off
Option Explicit On

Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与明細DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQ_賞与明細Row(ByVal row As Q_賞与明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ_賞与明細Row( _
                    ByVal 事業所名称 As String,  _
                    ByVal 元号月度 As String,  _
                    ByVal 日付 As Date,  _
                    ByVal 支払日 As Date,  _
                    ByVal 賃金TYPE As Integer,  _
                    ByVal 社員ID As Integer,  _
                    ByVal 社員番号 As Integer,  _
                    ByVal 姓 As String,  _
                    ByVal 名 As String,  _
                    ByVal 出勤日数 As Integer,  _
                    ByVal 有給日数 As Integer,  _
                    ByVal 欠勤日数 As Integer,  _
                    ByVal 特別休暇日数 As Integer,  _
                    ByVal 遅早時間 As String,  _
                    ByVal 就業1 As String,  _
                    ByVal 就業2 As String,  _
                    ByVal 就業3 As String,  _
                    ByVal 就業4 As String,  _
                    ByVal 就業5 As String,  _
                    ByVal 就業6 As String,  _
                    ByVal 就業7 As String,  _
                    ByVal 就業8 As String,  _
                    ByVal 就業9 As String,  _
                    ByVal 就業10 As String,  _
                    ByVal 就業金額1 As Decimal,  _
                    ByVal 就業金額2 As Decimal,  _
                    ByVal 就業金額3 As Decimal,  _
                    ByVal 就業金額4 As Decimal,  _
                    ByVal 就業金額5 As Decimal,  _
                    ByVal 就業金額6 As Decimal,  _
                    ByVal 就業金額7 As Decimal,  _
                    ByVal 就業金額8 As Decimal,  _
                    ByVal 就業金額9 As Decimal,  _
                    ByVal 就業金額10 As Decimal,  _
                    ByVal 手当1 As Decimal,  _
                    ByVal 手当2 As Decimal,  _
                    ByVal 手当3 As Decimal,  _
                    ByVal 手当4 As Decimal,  _
                    ByVal 手当5 As Decimal,  _
                    ByVal 手当6 As Decimal,  _
                    ByVal 手当7 As Decimal,  _
                    ByVal 手当8 As Decimal,  _
                    ByVal 手当9 As Decimal,  _
                    ByVal 手当10 As Decimal,  _
                    ByVal 手当11 As Decimal,  _
                    ByVal 手当12 As Decimal,  _
                    ByVal 手当13 As Decimal,  _
                    ByVal 手当14 As Decimal,  _
                    ByVal 手当15 As Decimal,  _
                    ByVal 有給手当 As Decimal,  _
                    ByVal 通勤手当 As Decimal,  _
                    ByVal 増減1 As Decimal,  _
                    ByVal 増減2 As Decimal,  _
                    ByVal 増減3 As Decimal,  _
                    ByVal 控除1 As Decimal,  _
                    ByVal 控除2 As Decimal,  _
                    ByVal 控除3 As Decimal,  _
                    ByVal 控除4 As Decimal,  _
                    ByVal 控除5 As Decimal,  _
                    ByVal 控除6 As Decimal,  _
                    ByVal 控除7 As Decimal,  _
                    ByVal 控除8 As Decimal,  _
                    ByVal 控除9 As Decimal,  _
                    ByVal 控除10 As Decimal,  _
                    ByVal 控除11 As Decimal,  _
                    ByVal 控除12 As Decimal,  _
                    ByVal 控除13 As Decimal,  _
                    ByVal 控除14 As Decimal,  _
                    ByVal 控除15 As Decimal,  _
                    ByVal 控除16 As Decimal,  _
                    ByVal 控除17 As Decimal,  _
                    ByVal 控除18 As Decimal,  _
                    ByVal 控除19 As Decimal,  _
                    ByVal 控除20 As Decimal,  _
                    ByVal 総支給金額 As Decimal,  _
                    ByVal 課税給与額 As Decimal,  _
                    ByVal 控除合計額 As Decimal,  _
                    ByVal 差引支給額 As Decimal,  _
                    ByVal メモ As String,  _
                    ByVal 年末調整過不足 As Decimal,  _
                    ByVal 前月繰越額 As Decimal,  _
                    ByVal 調整額 As Decimal,  _
                    ByVal 実際支給額 As Decimal,  _
                    ByVal 補助データ1 As Decimal,  _
                    ByVal 補助データ2 As Decimal,  _
                    ByVal 補助データ3 As Decimal,  _
                    ByVal 補助データ4 As Decimal,  _
                    ByVal 欠勤日数2 As Integer,  _
                    ByVal 部門ID As Integer,  _
                    ByVal 部門の順番 As Integer,  _
                    ByVal 部門名 As String,  _
                    ByVal メールアドレス As String,  _
                    ByVal 賞与明細書発行 As Integer,  _
                    ByVal 手当名称1 As String,  _
                    ByVal 手当名称2 As String,  _
                    ByVal 手当名称3 As String,  _
                    ByVal 手当名称4 As String,  _
                    ByVal 手当名称5 As String,  _
                    ByVal 手当名称6 As String,  _
                    ByVal 手当名称7 As String,  _
                    ByVal 手当名称8 As String,  _
                    ByVal 手当名称9 As String,  _
                    ByVal 手当名称10 As String,  _
                    ByVal 手当名称11 As String,  _
                    ByVal 手当名称12 As String,  _
                    ByVal 手当名称13 As String,  _
                    ByVal 手当名称14 As String,  _
                    ByVal 手当名称15 As String,  _
                    ByVal 控除名称1 As String,  _
                    ByVal 控除名称2 As String,  _
                    ByVal 控除名称3 As String,  _
                    ByVal 控除名称4 As String,  _
                    ByVal 控除名称5 As String,  _
                    ByVal 控除名称6 As String,  _
                    ByVal 控除名称7 As String,  _
                    ByVal 控除名称8 As String,  _
                    ByVal 控除名称9 As String,  _
                    ByVal 控除名称10 As String,  _
                    ByVal 控除名称11 As String,  _
                    ByVal 控除名称12 As String,  _
                    ByVal 控除名称13 As String,  _
                    ByVal 控除名称14 As String,  _
                    ByVal 控除名称15 As String,  _
                    ByVal 控除名称16 As String,  _
                    ByVal 控除名称17 As String,  _
                    ByVal 控除名称18 As String,  _
                    ByVal 控除名称19 As String,  _
                    ByVal 控除名称20 As String) As Q_賞与明細Row
            Dim rowQ_賞与明細Row As Q_賞与明細Row = CType(Me.NewRow,Q_賞与明細Row)
            Dim columnValuesArray() As Object = New Object() {事業所名称, 元号月度, 日付, 支払日, 賃金TYPE, 社員ID, 社員番号, 姓, 名, 出勤日数, 有給日数, 欠勤日数, 特別休暇日数, 遅早時間, 就業1, 就業2, 就業3, 就業4, 就業5, 就業6, 就業7, 就業8, 就業9, 就業10, 就業金額1, 就業金額2, 就業金額3, 就業金額4, 就業金額5, 就業金額6, 就業金額7, 就業金額8, 就業金額9, 就業金額10, 手当1, 手当2, 手当3, 手当4, 手当5, 手当6, 手当7, 手当8, 
                        手当9, 手当10, 手当11, 手当12, 手当13, 手当14, 手当15, 有給手当, 通勤手当, 増減1, 増減2, 増減3, 控除1, 控除2, 控除3, 控除4, 控除5, 控除6, 控除7, 控除8, 控除9, 控除10, 控除11, 控除12, 控除13, 控除14, 控除15, 控除16, 控除17, 控除18, 控除19, 控除20, 総支給金額, 課税給与額, 控除合計額, 差引支給額, メモ, 年末調整過不足, 前月繰越額, 調整額, 実際支給額, 補助データ1, 補助データ2, 補助データ3, 補助データ4, 欠勤日数2, 部門ID, 部門の順番, 部門名, メールアドレス, 賞与明細書発行, 手当名称1, 手当名称2, 手当名称3, 手当名称4, 手当名称5, 手当名称6, 手当名称7, 手当名称8, 
                        手当名称9, 手当名称10, 手当名称11, 手当名称12, 手当名称13, 手当名称14, 手当名称15, 控除名称1, 控除名称2, 控除名称3, 控除名称4, 控除名称5, 控除名称6, 控除名称7, 控除名称8, 控除名称9, 控除名称10, 控除名称11, 控除名称12, 控除名称13, 控除名称14, 控除名称15, 控除名称16, 控除名称17, 控除名称18, 控除名称19, 控除名称20}
            rowQ_賞与明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_賞与明細Row)
            Return rowQ_賞与明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_賞与明細DataTable = CType(MyBase.Clone,Q_賞与明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_賞与明細DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column事業所名称 = MyBase.Columns("事業所名称")
            Me.column元号月度 = MyBase.Columns("元号月度")
            Me.column日付 = MyBase.Columns("日付")
            Me.column支払日 = MyBase.Columns("支払日")
            Me.column賃金TYPE = MyBase.Columns("賃金TYPE")
            Me.column社員ID = MyBase.Columns("社員ID")
            Me.column社員番号 = MyBase.Columns("社員番号")
            Me.column姓 = MyBase.Columns("姓")
            Me.column名 = MyBase.Columns("名")
            Me.column出勤日数 = MyBase.Columns("出勤日数")
            Me.column有給日数 = MyBase.Columns("有給日数")
            Me.column欠勤日数 = MyBase.Columns("欠勤日数")
            Me.column特別休暇日数 = MyBase.Columns("特別休暇日数")
            Me.column遅早時間 = MyBase.Columns("遅早時間")
            Me.column就業1 = MyBase.Columns("就業1")
            Me.column就業2 = MyBase.Columns("就業2")
            Me.column就業3 = MyBase.Columns("就業3")
            Me.column就業4 = MyBase.Columns("就業4")
            Me.column就業5 = MyBase.Columns("就業5")
            Me.column就業6 = MyBase.Columns("就業6")
            Me.column就業7 = MyBase.Columns("就業7")
            Me.column就業8 = MyBase.Columns("就業8")
            Me.column就業9 = MyBase.Columns("就業9")
            Me.column就業10 = MyBase.Columns("就業10")
            Me.column就業金額1 = MyBase.Columns("就業金額1")
            Me.column就業金額2 = MyBase.Columns("就業金額2")
            Me.column就業金額3 = MyBase.Columns("就業金額3")
            Me.column就業金額4 = MyBase.Columns("就業金額4")
            Me.column就業金額5 = MyBase.Columns("就業金額5")
            Me.column就業金額6 = MyBase.Columns("就業金額6")
            Me.column就業金額7 = MyBase.Columns("就業金額7")
            Me.column就業金額8 = MyBase.Columns("就業金額8")
            Me.column就業金額9 = MyBase.Columns("就業金額9")
            Me.column就業金額10 = MyBase.Columns("就業金額10")
            Me.column手当1 = MyBase.Columns("手当1")
            Me.column手当2 = MyBase.Columns("手当2")
            Me.column手当3 = MyBase.Columns("手当3")
            Me.column手当4 = MyBase.Columns("手当4")
            Me.column手当5 = MyBase.Columns("手当5")
            Me.column手当6 = MyBase.Columns("手当6")
            Me.column手当7 = MyBase.Columns("手当7")
            Me.column手当8 = MyBase.Columns("手当8")
            Me.column手当9 = MyBase.Columns("手当9")
            Me.column手当10 = MyBase.Columns("手当10")
            Me.column手当11 = MyBase.Columns("手当11")
            Me.column手当12 = MyBase.Columns("手当12")
            Me.column手当13 = MyBase.Columns("手当13")
            Me.column手当14 = MyBase.Columns("手当14")
            Me.column手当15 = MyBase.Columns("手当15")
            Me.column有給手当 = MyBase.Columns("有給手当")
            Me.column通勤手当 = MyBase.Columns("通勤手当")
            Me.column増減1 = MyBase.Columns("増減1")
            Me.column増減2 = MyBase.Columns("増減2")
            Me.column増減3 = MyBase.Columns("増減3")
            Me.column控除1 = MyBase.Columns("控除1")
            Me.column控除2 = MyBase.Columns("控除2")
            Me.column控除3 = MyBase.Columns("控除3")
            Me.column控除4 = MyBase.Columns("控除4")
            Me.column控除5 = MyBase.Columns("控除5")
            Me.column控除6 = MyBase.Columns("控除6")
            Me.column控除7 = MyBase.Columns("控除7")
            Me.column控除8 = MyBase.Columns("控除8")
            Me.column控除9 = MyBase.Columns("控除9")
            Me.column控除10 = MyBase.Columns("控除10")
            Me.column控除11 = MyBase.Columns("控除11")
            Me.column控除12 = MyBase.Columns("控除12")
            Me.column控除13 = MyBase.Columns("控除13")
            Me.column控除14 = MyBase.Columns("控除14")
            Me.column控除15 = MyBase.Columns("控除15")
            Me.column控除16 = MyBase.Columns("控除16")
            Me.column控除17 = MyBase.Columns("控除17")
            Me.column控除18 = MyBase.Columns("控除18")
            Me.column控除19 = MyBase.Columns("控除19")
            Me.column控除20 = MyBase.Columns("控除20")
            Me.column総支給金額 = MyBase.Columns("総支給金額")
            Me.column課税給与額 = MyBase.Columns("課税給与額")
            Me.column控除合計額 = MyBase.Columns("控除合計額")
            Me.column差引支給額 = MyBase.Columns("差引支給額")
            Me.columnメモ = MyBase.Columns("メモ")
            Me.column年末調整過不足 = MyBase.Columns("年末調整過不足")
            Me.column前月繰越額 = MyBase.Columns("前月繰越額")
            Me.column調整額 = MyBase.Columns("調整額")
            Me.column実際支給額 = MyBase.Columns("実際支給額")
            Me.column補助データ1 = MyBase.Columns("補助データ1")
            Me.column補助データ2 = MyBase.Columns("補助データ2")
            Me.column補助データ3 = MyBase.Columns("補助データ3")
            Me.column補助データ4 = MyBase.Columns("補助データ4")
            Me.column欠勤日数2 = MyBase.Columns("欠勤日数2")
            Me.column部門ID = MyBase.Columns("部門ID")
            Me.column部門の順番 = MyBase.Columns("部門の順番")
            Me.column部門名 = MyBase.Columns("部門名")
            Me.columnメールアドレス = MyBase.Columns("メールアドレス")
            Me.column賞与明細書発行 = MyBase.Columns("賞与明細書発行")
            Me.column手当名称1 = MyBase.Columns("手当名称1")
            Me.column手当名称2 = MyBase.Columns("手当名称2")
            Me.column手当名称3 = MyBase.Columns("手当名称3")
            Me.column手当名称4 = MyBase.Columns("手当名称4")
            Me.column手当名称5 = MyBase.Columns("手当名称5")
            Me.column手当名称6 = MyBase.Columns("手当名称6")
            Me.column手当名称7 = MyBase.Columns("手当名称7")
            Me.column手当名称8 = MyBase.Columns("手当名称8")
            Me.column手当名称9 = MyBase.Columns("手当名称9")
            Me.column手当名称10 = MyBase.Columns("手当名称10")
            Me.column手当名称11 = MyBase.Columns("手当名称11")
            Me.column手当名称12 = MyBase.Columns("手当名称12")
            Me.column手当名称13 = MyBase.Columns("手当名称13")
            Me.column手当名称14 = MyBase.Columns("手当名称14")
            Me.column手当名称15 = MyBase.Columns("手当名称15")
            Me.column控除名称1 = MyBase.Columns("控除名称1")
            Me.column控除名称2 = MyBase.Columns("控除名称2")
            Me.column控除名称3 = MyBase.Columns("控除名称3")
            Me.column控除名称4 = MyBase.Columns("控除名称4")
            Me.column控除名称5 = MyBase.Columns("控除名称5")
            Me.column控除名称6 = MyBase.Columns("控除名称6")
            Me.column控除名称7 = MyBase.Columns("控除名称7")
            Me.column控除名称8 = MyBase.Columns("控除名称8")
            Me.column控除名称9 = MyBase.Columns("控除名称9")
            Me.column控除名称10 = MyBase.Columns("控除名称10")
            Me.column控除名称11 = MyBase.Columns("控除名称11")
            Me.column控除名称12 = MyBase.Columns("控除名称12")
            Me.column控除名称13 = MyBase.Columns("控除名称13")
            Me.column控除名称14 = MyBase.Columns("控除名称14")
            Me.column控除名称15 = MyBase.Columns("控除名称15")
            Me.column控除名称16 = MyBase.Columns("控除名称16")
            Me.column控除名称17 = MyBase.Columns("控除名称17")
            Me.column控除名称18 = MyBase.Columns("控除名称18")
            Me.column控除名称19 = MyBase.Columns("控除名称19")
            Me.column控除名称20 = MyBase.Columns("控除名称20")
        End Sub
        
    End Class
    
End Class
