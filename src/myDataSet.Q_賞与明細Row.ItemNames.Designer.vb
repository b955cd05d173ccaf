Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与明細Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 補助データ1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.補助データ1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '補助データ1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.補助データ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 補助データ2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.補助データ2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '補助データ2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.補助データ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 補助データ3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.補助データ3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '補助データ3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.補助データ3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 補助データ4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.補助データ4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '補助データ4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.補助データ4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 欠勤日数2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.欠勤日数2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '欠勤日数2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.欠勤日数2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部門ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.部門IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '部門ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.部門IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部門の順番() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.部門の順番Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '部門の順番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.部門の順番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部門名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.部門名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '部門名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.部門名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メールアドレス() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.メールアドレスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 'メールアドレス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.メールアドレスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 賞与明細書発行() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.賞与明細書発行Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '賞与明細書発行' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.賞与明細書発行Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称4() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称5() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称6() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称7() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称8() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称9() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称10() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称11() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称12() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称13() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称14() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当名称15() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当名称15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当名称15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当名称15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称4() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称5() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称6() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称7() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称8() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称9() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称10() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称11() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称12() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称13() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称14() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称15() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称16() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称17() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称18() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除名称19() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除名称19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除名称19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除名称19Column) = value
            End Set
        End Property
        
    End Class
    
End Class
