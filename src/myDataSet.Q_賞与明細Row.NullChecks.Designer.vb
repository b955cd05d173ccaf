Option Strict Off
Option Explicit On

Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与明細Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称20() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is事業所名称Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.事業所名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set事業所名称Null()
            Me(Me.tableQ_賞与明細.事業所名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is元号月度Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.元号月度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set元号月度Null()
            Me(Me.tableQ_賞与明細.元号月度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日付Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日付Null()
            Me(Me.tableQ_賞与明細.日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払日Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.支払日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払日Null()
            Me(Me.tableQ_賞与明細.支払日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is賃金TYPENull() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.賃金TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set賃金TYPENull()
            Me(Me.tableQ_賞与明細.賃金TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is社員IDNull() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.社員IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set社員IDNull()
            Me(Me.tableQ_賞与明細.社員IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is社員番号Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.社員番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set社員番号Null()
            Me(Me.tableQ_賞与明細.社員番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is姓Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.姓Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set姓Null()
            Me(Me.tableQ_賞与明細.姓Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is名Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set名Null()
            Me(Me.tableQ_賞与明細.名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出勤日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.出勤日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出勤日数Null()
            Me(Me.tableQ_賞与明細.出勤日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is有給日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.有給日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set有給日数Null()
            Me(Me.tableQ_賞与明細.有給日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is欠勤日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.欠勤日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set欠勤日数Null()
            Me(Me.tableQ_賞与明細.欠勤日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is特別休暇日数Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.特別休暇日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set特別休暇日数Null()
            Me(Me.tableQ_賞与明細.特別休暇日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is遅早時間Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.遅早時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set遅早時間Null()
            Me(Me.tableQ_賞与明細.遅早時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業1Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業1Null()
            Me(Me.tableQ_賞与明細.就業1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業2Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業2Null()
            Me(Me.tableQ_賞与明細.就業2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業3Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業3Null()
            Me(Me.tableQ_賞与明細.就業3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業4Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業4Null()
            Me(Me.tableQ_賞与明細.就業4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業5Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業5Null()
            Me(Me.tableQ_賞与明細.就業5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業6Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業6Null()
            Me(Me.tableQ_賞与明細.就業6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業7Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業7Null()
            Me(Me.tableQ_賞与明細.就業7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業8Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業8Null()
            Me(Me.tableQ_賞与明細.就業8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業9Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業9Null()
            Me(Me.tableQ_賞与明細.就業9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業10Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業10Null()
            Me(Me.tableQ_賞与明細.就業10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額1Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額1Null()
            Me(Me.tableQ_賞与明細.就業金額1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額2Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額2Null()
            Me(Me.tableQ_賞与明細.就業金額2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額3Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額3Null()
            Me(Me.tableQ_賞与明細.就業金額3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額4Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額4Null()
            Me(Me.tableQ_賞与明細.就業金額4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額5Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額5Null()
            Me(Me.tableQ_賞与明細.就業金額5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額6Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額6Null()
            Me(Me.tableQ_賞与明細.就業金額6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額7Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額7Null()
            Me(Me.tableQ_賞与明細.就業金額7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額8Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額8Null()
            Me(Me.tableQ_賞与明細.就業金額8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額9Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額9Null()
            Me(Me.tableQ_賞与明細.就業金額9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業金額10Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.就業金額10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業金額10Null()
            Me(Me.tableQ_賞与明細.就業金額10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当1Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当1Null()
            Me(Me.tableQ_賞与明細.手当1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当2Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当2Null()
            Me(Me.tableQ_賞与明細.手当2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当3Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当3Null()
            Me(Me.tableQ_賞与明細.手当3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当4Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当4Null()
            Me(Me.tableQ_賞与明細.手当4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当5Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当5Null()
            Me(Me.tableQ_賞与明細.手当5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当6Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当6Null()
            Me(Me.tableQ_賞与明細.手当6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当7Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当7Null()
            Me(Me.tableQ_賞与明細.手当7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当8Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当8Null()
            Me(Me.tableQ_賞与明細.手当8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当9Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当9Null()
            Me(Me.tableQ_賞与明細.手当9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当10Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当10Null()
            Me(Me.tableQ_賞与明細.手当10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当11Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当11Null()
            Me(Me.tableQ_賞与明細.手当11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当12Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当12Null()
            Me(Me.tableQ_賞与明細.手当12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当13Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当13Null()
            Me(Me.tableQ_賞与明細.手当13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当14Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当14Null()
            Me(Me.tableQ_賞与明細.手当14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当15Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.手当15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当15Null()
            Me(Me.tableQ_賞与明細.手当15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is有給手当Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.有給手当Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set有給手当Null()
            Me(Me.tableQ_賞与明細.有給手当Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is通勤手当Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.通勤手当Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set通勤手当Null()
            Me(Me.tableQ_賞与明細.通勤手当Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is増減1Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.増減1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set増減1Null()
            Me(Me.tableQ_賞与明細.増減1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is増減2Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.増減2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set増減2Null()
            Me(Me.tableQ_賞与明細.増減2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is増減3Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.増減3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set増減3Null()
            Me(Me.tableQ_賞与明細.増減3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除1Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除1Null()
            Me(Me.tableQ_賞与明細.控除1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除2Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除2Null()
            Me(Me.tableQ_賞与明細.控除2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除3Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除3Null()
            Me(Me.tableQ_賞与明細.控除3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除4Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除4Null()
            Me(Me.tableQ_賞与明細.控除4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除5Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除5Null()
            Me(Me.tableQ_賞与明細.控除5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除6Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除6Null()
            Me(Me.tableQ_賞与明細.控除6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除7Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除7Null()
            Me(Me.tableQ_賞与明細.控除7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除8Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除8Null()
            Me(Me.tableQ_賞与明細.控除8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除9Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除9Null()
            Me(Me.tableQ_賞与明細.控除9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除10Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除10Null()
            Me(Me.tableQ_賞与明細.控除10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除11Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除11Null()
            Me(Me.tableQ_賞与明細.控除11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除12Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除12Null()
            Me(Me.tableQ_賞与明細.控除12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除13Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除13Null()
            Me(Me.tableQ_賞与明細.控除13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除14Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除14Null()
            Me(Me.tableQ_賞与明細.控除14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除15Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除15Null()
            Me(Me.tableQ_賞与明細.控除15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除16Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除16Null()
            Me(Me.tableQ_賞与明細.控除16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除17Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除17Null()
            Me(Me.tableQ_賞与明細.控除17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除18Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除18Null()
            Me(Me.tableQ_賞与明細.控除18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除19Null() As Boolean
            Return Me.IsNull(Me.tableQ_賞与明細.控除19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除19Null()
            Me(Me.tableQ_賞与明細.控除19Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
