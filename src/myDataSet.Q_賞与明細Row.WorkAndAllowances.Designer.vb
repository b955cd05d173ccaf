Option Strict Off
Option Explicit On

Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_給与明細Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is就業名称10Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.就業名称10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set就業名称10Null()
            Me(Me.tableQ_給与明細.就業名称10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is補助名称1Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.補助名称1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set補助名称1Null()
            Me(Me.tableQ_給与明細.補助名称1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is補助名称2Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.補助名称2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set補助名称2Null()
            Me(Me.tableQ_給与明細.補助名称2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is補助名称3Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.補助名称3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set補助名称3Null()
            Me(Me.tableQ_給与明細.補助名称3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is補助名称4Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.補助名称4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set補助名称4Null()
            Me(Me.tableQ_給与明細.補助名称4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is休業手当金額Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.休業手当金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set休業手当金額Null()
            Me(Me.tableQ_給与明細.休業手当金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is休業控除Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.休業控除Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set休業控除Null()
            Me(Me.tableQ_給与明細.休業控除Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is休業名称Null() As Boolean
            Return Me.IsNull(Me.tableQ_給与明細.休業名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set休業名称Null()
            Me(Me.tableQ_給与明細.休業名称Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q_賞与明細Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ_賞与明細 As Q_賞与明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ_賞与明細 = CType(Me.Table,Q_賞与明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 事業所名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.事業所名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '事業所名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.事業所名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 元号月度() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.元号月度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '元号月度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.元号月度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支払日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.支払日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '支払日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.支払日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 賃金TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.賃金TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '賃金TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.賃金TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 社員ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.社員IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '社員ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.社員IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 社員番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.社員番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '社員番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 姓() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.姓Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '姓' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.姓Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出勤日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.出勤日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '出勤日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.出勤日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 有給日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.有給日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '有給日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.有給日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 欠勤日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.欠勤日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '欠勤日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.欠勤日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 特別休暇日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.特別休暇日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '特別休暇日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.特別休暇日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 遅早時間() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.遅早時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '遅早時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.遅早時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業4() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業5() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業6() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業7() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業8() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業9() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業10() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 就業金額10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.就業金額10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '就業金額10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.就業金額10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
