''' <summary>
''' Small shared helpers: builds a year/month/day string with no zero padding, tests whether a key
''' is in a Collection by catching a failed lookup, and checks an open OleDb connection's table
''' schema for a table name.
''' </summary>
Module M_関数
    Public Function 年月日(ByVal 日付 As Date) As String

        年月日 = Year(日付)
        年月日 = 年月日 & "/" & Month(日付)
        年月日 = 年月日 & "/" & Day(日付)

    End Function


    Public Function ItemExists _
      (ByVal Col As Collection, ByVal Key As String) As Boolean

        Dim itmX As Object
        ' An empty collection cannot hold the key, so the lookup is skipped.
        If Col.Count = 0 Then
            ItemExists = False
        Else
            Try
                itmX = Col.Item(Key)
                ItemExists = True
            Catch ex As Exception
                ItemExists = False
            End Try
        End If
    End Function


    Function TableExists(ByVal cn As OleDb.OleDbConnection, _
    ByVal TName As String) As Boolean
        Dim dt As DataTable = cn.GetSchema("Tables")
        Dim Found As Boolean = False

        For Each row As DataRow In dt.Rows
            If CStr(row("TABLE_NAME")) = TName Then
                Found = True
                Exit For
            End If
        Next row

        Return Found
    End Function


End Module
