' The table adapters against a database of each test's own: testhost.dll.config points both
' connection strings at |DataDirectory|\Seagull_SyainTemp.mdb, and each test sets DataDirectory to its folder.
Public Class TableAdapterTests
    Implements IDisposable

    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(folder, True)
    End Sub

    ' The schema, one row in each name table of the salary query and two salary statements.
    Private Function MakeDatabase() As SqliteConnection
        Dim cn As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "Seagull_SyainTemp.mdb"))
        cn.Open()
        Using cmd = cn.CreateCommand()
            cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "Seagull_SyainTemp.sql"))
            cmd.ExecuteNonQuery()
        End Using
        Insert(cn, "T_控除名称", "控除名称1", "健康保険", "控除名称2", "厚生年金")
        Insert(cn, "T_手当名称", "手当名称1", "役職手当", "休業名称", "休業")
        Insert(cn, "T_就業名称", "就業名称1", "出勤")
        Insert(cn, "T_給与明細票明細", "社員番号", 101, "姓", "山田", "名", "太郎", "支払日", New Date(2026, 1, 25),
               "出勤日数", 20, "手当1", 30000, "控除1", 12000.5, "総支給金額", 280000, "差引支給額", 267999.5)
        Insert(cn, "T_給与明細票明細", "社員番号", 102, "姓", "鈴木", "名", "花子", "支払日", New Date(2026, 2, 25),
               "出勤日数", 19, "手当1", 0, "控除1", 9800, "総支給金額", 210000, "差引支給額", 200200)
        Return cn
    End Function

    ' Inserts one row; the values go in as parameters.
    Private Shared Sub Insert(cn As SqliteConnection, table As String, ParamArray columnsAndValues() As Object)
        Using cmd = cn.CreateCommand()
            Dim columns As New List(Of String), names As New List(Of String)
            For i = 0 To columnsAndValues.Length - 1 Step 2
                columns.Add(CStr(columnsAndValues(i)))
                names.Add("@p" & i)
                cmd.Parameters.AddWithValue("@p" & i, columnsAndValues(i + 1))
            Next
            cmd.CommandText = "INSERT INTO [" & table & "] (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", names) & ")"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub SalaryGetData_GivesEachStatementWithItsNamesTyped()
        MakeDatabase().Dispose()
        Dim table = New myDataSetTableAdapters.Q_給与明細TableAdapter().GetData()

        Assert.Equal(2, table.Count)
        Dim yamada As myDataSet.Q_給与明細Row = table.Select("社員番号 = 101")(0)
        Assert.Equal("山田", yamada.姓)
        Assert.Equal(New Date(2026, 1, 25), yamada("支払日"))
        Assert.Equal(12000.5D, yamada("控除1"))
        Assert.Equal(20, yamada("出勤日数"))
        Assert.Equal(267999.5D, yamada.差引支給額)
        Assert.Equal("健康保険", yamada.控除名称1)
        Assert.Equal("厚生年金", yamada.控除名称2)
        Assert.Equal("役職手当", yamada.手当名称1)
        Assert.Equal("休業", yamada.休業名称)
        Assert.Equal("出勤", yamada.就業名称1)
        Assert.True(yamada.Is手当2Null())
        Assert.Equal(New Date(2026, 2, 25), CType(table.Select("社員番号 = 102")(0), myDataSet.Q_給与明細Row).支払日)
    End Sub

    <Fact>
    Public Sub SalaryFill_ClearsFirstOnlyWithClearBeforeFill()
        MakeDatabase().Dispose()
        Dim adapter As New myDataSetTableAdapters.Q_給与明細TableAdapter()
        Dim table As New myDataSet.Q_給与明細DataTable()

        Assert.Equal(2, adapter.Fill(table))
        adapter.Fill(table)
        Assert.Equal(2, table.Count)

        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.Equal(4, table.Count)
    End Sub

    <Fact>
    Public Sub BonusFill_BringsItsNamesAndNoColumnBeyondTheDataSet()
        Using cn = MakeDatabase()
            Insert(cn, "T_賞与明細票明細", "社員番号", 101, "姓", "山田", "支払日", New Date(2026, 12, 10),
                   "手当1", 300000, "控除1", 45000, "賞与明細書発行", 1)
            Insert(cn, "T_賞与手当名称", "手当名称1", "基本賞与")
            Insert(cn, "T_賞与控除名称", "控除名称1", "所得税")
        End Using
        Dim ds As New myDataSet()
        Dim columns = ds.Q_賞与明細.Columns.Count

        Assert.Equal(1, New myDataSetTableAdapters.Q_賞与明細TableAdapter().Fill(ds.Q_賞与明細))
        Dim row = ds.Q_賞与明細(0)
        Assert.Equal(101, row.社員番号)
        Assert.Equal(New Date(2026, 12, 10), row("支払日"))
        Assert.Equal(300000D, row("手当1"))
        Assert.Equal("基本賞与", row.手当名称1)
        Assert.Equal("所得税", row.控除名称1)
        Assert.Equal(1, row.賞与明細書発行)
        Assert.Equal(columns, ds.Q_賞与明細.Columns.Count)
    End Sub

    <Fact>
    Public Sub Fill_ThrowsWhereTheDatabaseFileIsMissing()
        Assert.ThrowsAny(Of Data.Common.DbException)(
            Function() New myDataSetTableAdapters.Q_給与明細TableAdapter().Fill(New myDataSet.Q_給与明細DataTable()))
        Assert.False(IO.File.Exists(IO.Path.Combine(folder, "Seagull_SyainTemp.mdb")))
    End Sub

    <Fact>
    Public Sub TableExists_OnlyForTablesOfTheDatabase()
        MakeDatabase().Dispose()
        ' DataDirectory is set without a trailing separator, and the file may follow the token with or without one.
        For Each source In {"|DataDirectory|\Seagull_SyainTemp.mdb", "|DataDirectory|Seagull_SyainTemp.mdb"}
            Using cn As New Data.OleDb.OleDbConnection()
                cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & source
                cn.Open()
                Assert.True(M_関数.TableExists(cn, "T_賞与手当名称"))
                Assert.False(M_関数.TableExists(cn, "T_社員"))
            End Using
        Next
    End Sub

End Class
