Option Strict Off
Option Explicit On

Partial Public Class myDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_賞与明細Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 手当15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.手当15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '手当15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.手当15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 有給手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.有給手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '有給手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.有給手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 通勤手当() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.通勤手当Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '通勤手当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.通勤手当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 増減1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.増減1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '増減1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.増減1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 増減2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.増減2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '増減2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.増減2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 増減3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.増減3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '増減3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.増減3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 総支給金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.総支給金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '総支給金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.総支給金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 課税給与額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.課税給与額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '課税給与額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.課税給与額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 控除合計額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.控除合計額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '控除合計額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.控除合計額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 差引支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.差引支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '差引支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.差引支給額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メモ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.メモColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 'メモ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.メモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 年末調整過不足() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.年末調整過不足Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '年末調整過不足' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.年末調整過不足Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 前月繰越額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.前月繰越額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '前月繰越額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.前月繰越額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 調整額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.調整額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '調整額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.調整額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 実際支給額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ_賞与明細.実際支給額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q_賞与明細' にある列 '実際支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_賞与明細.実際支給額Column) = value
            End Set
        End Property
        
    End Class
    
End Class
