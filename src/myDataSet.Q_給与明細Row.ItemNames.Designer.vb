Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_給与明細Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称1() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称2() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称3() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称4() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称5() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称6() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称7() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称8() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称9() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称9' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称10() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称10' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称11() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称11Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称11' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称12() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称12Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称12' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称13() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称13Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称13' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称14() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称14Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称14' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称15() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称15Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称15' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称16() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称16Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称16' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称16Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称17() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称17Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称17' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称17Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称18() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称18Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称18' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称18Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称19() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称19Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称19' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称19Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 控除名称20() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.控除名称20Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '控除名称20' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.控除名称20Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称1() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称2() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称3() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称4() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称5() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称6() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称7() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称8() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称9() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称9' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称10() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称10' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称11() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称11Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称11' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称12() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称12Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称12' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称13() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称13Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称13' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称14() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称14Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称14' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 手当名称15() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.手当名称15Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '手当名称15' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.手当名称15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称1() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称2() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称3() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称4() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称5() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称6() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称7() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称8() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称9() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称9' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 就業名称10() As String
            Get
                Try
                    Return CType(Me(Me.tableQ_給与明細.就業名称10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_給与明細' にある列 '就業名称10' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableQ_給与明細.就業名称10Column) = value
            End Set
        End Property

    End Class

End Class
