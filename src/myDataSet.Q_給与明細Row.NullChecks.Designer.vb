Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_給与明細Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ_給与明細 As Q_給与明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除10Null()
            Me(Me.tableQ_給与明細.控除10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除11Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除11Null()
            Me(Me.tableQ_給与明細.控除11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除12Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除12Null()
            Me(Me.tableQ_給与明細.控除12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除13Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除13Null()
            Me(Me.tableQ_給与明細.控除13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除14Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除14Null()
            Me(Me.tableQ_給与明細.控除14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除15Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除15Null()
            Me(Me.tableQ_給与明細.控除15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除16Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除16Null()
            Me(Me.tableQ_給与明細.控除16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除17Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除17Null()
            Me(Me.tableQ_給与明細.控除17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除18Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除18Null()
            Me(Me.tableQ_給与明細.控除18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除19Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除19Null()
            Me(Me.tableQ_給与明細.控除19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除20Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除20Null()
            Me(Me.tableQ_給与明細.控除20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is総支給金額Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.総支給金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set総支給金額Null()
            Me(Me.tableQ_給与明細.総支給金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is課税給与額Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.課税給与額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set課税給与額Null()
            Me(Me.tableQ_給与明細.課税給与額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除合計額Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除合計額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除合計額Null()
            Me(Me.tableQ_給与明細.控除合計額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is差引支給額Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.差引支給額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set差引支給額Null()
            Me(Me.tableQ_給与明細.差引支給額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメモNull() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.メモColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメモNull()
            Me(Me.tableQ_給与明細.メモColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is年末調整過不足Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.年末調整過不足Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set年末調整過不足Null()
            Me(Me.tableQ_給与明細.年末調整過不足Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is前月繰越額Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.前月繰越額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set前月繰越額Null()
            Me(Me.tableQ_給与明細.前月繰越額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is調整額Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.調整額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set調整額Null()
            Me(Me.tableQ_給与明細.調整額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is実際支給額Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.実際支給額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set実際支給額Null()
            Me(Me.tableQ_給与明細.実際支給額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is補助データ1Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.補助データ1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set補助データ1Null()
            Me(Me.tableQ_給与明細.補助データ1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is補助データ2Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.補助データ2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set補助データ2Null()
            Me(Me.tableQ_給与明細.補助データ2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is補助データ3Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.補助データ3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set補助データ3Null()
            Me(Me.tableQ_給与明細.補助データ3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is補助データ4Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.補助データ4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set補助データ4Null()
            Me(Me.tableQ_給与明細.補助データ4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is欠勤日数2Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.欠勤日数2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set欠勤日数2Null()
            Me(Me.tableQ_給与明細.欠勤日数2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部門IDNull() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.部門IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部門IDNull()
            Me(Me.tableQ_給与明細.部門IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部門の順番Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.部門の順番Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部門の順番Null()
            Me(Me.tableQ_給与明細.部門の順番Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部門名Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.部門名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部門名Null()
            Me(Me.tableQ_給与明細.部門名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメールアドレスNull() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.メールアドレスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメールアドレスNull()
            Me(Me.tableQ_給与明細.メールアドレスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is給与明細書発行Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.給与明細書発行Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set給与明細書発行Null()
            Me(Me.tableQ_給与明細.給与明細書発行Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称1Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称1Null()
            Me(Me.tableQ_給与明細.控除名称1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称2Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称2Null()
            Me(Me.tableQ_給与明細.控除名称2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称3Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称3Null()
            Me(Me.tableQ_給与明細.控除名称3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称4Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称4Null()
            Me(Me.tableQ_給与明細.控除名称4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称5Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称5Null()
            Me(Me.tableQ_給与明細.控除名称5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称6Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称6Null()
            Me(Me.tableQ_給与明細.控除名称6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称7Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称7Null()
            Me(Me.tableQ_給与明細.控除名称7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称8Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称8Null()
            Me(Me.tableQ_給与明細.控除名称8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称9Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称9Null()
            Me(Me.tableQ_給与明細.控除名称9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称10Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称10Null()
            Me(Me.tableQ_給与明細.控除名称10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称11Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称11Null()
            Me(Me.tableQ_給与明細.控除名称11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称12Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称12Null()
            Me(Me.tableQ_給与明細.控除名称12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称13Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称13Null()
            Me(Me.tableQ_給与明細.控除名称13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称14Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称14Null()
            Me(Me.tableQ_給与明細.控除名称14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称15Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称15Null()
            Me(Me.tableQ_給与明細.控除名称15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称16Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称16Null()
            Me(Me.tableQ_給与明細.控除名称16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称17Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称17Null()
            Me(Me.tableQ_給与明細.控除名称17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称18Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称18Null()
            Me(Me.tableQ_給与明細.控除名称18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称19Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称19Null()
            Me(Me.tableQ_給与明細.控除名称19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is控除名称20Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.控除名称20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set控除名称20Null()
            Me(Me.tableQ_給与明細.控除名称20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称1Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称1Null()
            Me(Me.tableQ_給与明細.手当名称1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称2Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称2Null()
            Me(Me.tableQ_給与明細.手当名称2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称3Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称3Null()
            Me(Me.tableQ_給与明細.手当名称3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称4Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称4Null()
            Me(Me.tableQ_給与明細.手当名称4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称5Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称5Null()
            Me(Me.tableQ_給与明細.手当名称5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称6Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称6Null()
            Me(Me.tableQ_給与明細.手当名称6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称7Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称7Null()
            Me(Me.tableQ_給与明細.手当名称7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称8Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称8Null()
            Me(Me.tableQ_給与明細.手当名称8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称9Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称9Null()
            Me(Me.tableQ_給与明細.手当名称9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称10Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称10Null()
            Me(Me.tableQ_給与明細.手当名称10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称11Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称11Null()
            Me(Me.tableQ_給与明細.手当名称11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称12Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称12Null()
            Me(Me.tableQ_給与明細.手当名称12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称13Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称13Null()
            Me(Me.tableQ_給与明細.手当名称13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称14Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称14Null()
            Me(Me.tableQ_給与明細.手当名称14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is手当名称15Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.手当名称15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set手当名称15Null()
            Me(Me.tableQ_給与明細.手当名称15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称1Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称1Null()
            Me(Me.tableQ_給与明細.就業名称1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称2Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称2Null()
            Me(Me.tableQ_給与明細.就業名称2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称3Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称3Null()
            Me(Me.tableQ_給与明細.就業名称3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称4Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称4Null()
            Me(Me.tableQ_給与明細.就業名称4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称5Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称5Null()
            Me(Me.tableQ_給与明細.就業名称5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称6Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称6Null()
            Me(Me.tableQ_給与明細.就業名称6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称7Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称7Null()
            Me(Me.tableQ_給与明細.就業名称7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称8Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称8Null()
            Me(Me.tableQ_給与明細.就業名称8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称9Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称9Null()
            Me(Me.tableQ_給与明細.就業名称9Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
