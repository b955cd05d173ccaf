' The library's example: prints the salary and bonus statements of the database in DIR,
' first making one from the schema and sample.sql where DIR holds none.
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- DIR")
            Return 2
        End If
        Dim folder = IO.Path.GetFullPath(args(0))
        Dim file = IO.Path.Combine(folder, "Seagull_SyainTemp.mdb")
        If Not IO.File.Exists(file) Then
            Using cn As New SqliteConnection(New SqliteConnectionStringBuilder() With {.DataSource = file}.ToString())
                cn.Open()
                Dim cmd = cn.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "Seagull_SyainTemp.sql")) &
                    IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "sample.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End If
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)

        For Each row As myDataSet.Q_給与明細Row In New Q_給与明細TableAdapter().GetData()
            PrintStatement("給与", row)
        Next
        Dim ds As New myDataSet()
        Dim bonusAdapter As New Q_賞与明細TableAdapter()
        bonusAdapter.Fill(ds.Q_賞与明細)
        For Each row As myDataSet.Q_賞与明細Row In ds.Q_賞与明細
            PrintStatement("賞与", row)
        Next
        Return 0
    End Function

    ' One line a statement, from a Q_給与明細Row or a Q_賞与明細Row (late bound); a column that is null prints as empty.
    Private Sub PrintStatement(kind As String, row As Object)
        Console.WriteLine(String.Join(vbTab, kind, If(row.Is社員番号Null(), "", row.社員番号),
            If(row.Is姓Null(), "", row.姓) & " " & If(row.Is名Null(), "", row.名),
            If(row.Is支払日Null(), "", Format(row.支払日, "yyyy/M/d")),
            If(row.Is総支給金額Null(), "", row.総支給金額), If(row.Is控除合計額Null(), "", row.控除合計額),
            If(row.Is差引支給額Null(), "", row.差引支給額),
            If(row.Is手当名称1Null(), "", row.手当名称1), If(row.Is手当1Null(), "", row.手当1)))
    End Sub

End Module
