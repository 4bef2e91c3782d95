''' <summary>The program's typed DataSet and TableAdapters against the database (the SQL Server stand-in).</summary>
Public Class DatabaseTests

    ''' <summary>
    ''' xUnit makes a new instance of the class for each Fact, so every test runs this first and
    ''' starts on a database EnsureDatabase has prepared.
    ''' </summary>
    Public Sub New()
        EnsureDatabase()
    End Sub

    ''' <summary>
    ''' Each call fills a new DataSet through a new adapter, so it reads the table as the database
    ''' holds it now, not any rows from an earlier fill.
    ''' </summary>
    Private Shared Function Departments() As __街の不動産屋さん_SQLDataSet
        Dim data As New __街の不動産屋さん_SQLDataSet()
        Call New T部署TableAdapter().Fill(data.T部署)
        Return data
    End Function

    <Fact>
    Public Sub A_row_saved_through_its_adapter_is_read_back_by_a_new_one()
        Dim data = Departments()
        data.T部署.AddT部署Row("D101", "総務部", "100-0001", "東京都千代田区", "03-0000-0001")
        Assert.Equal(1, New T部署TableAdapter().Update(data.T部署))

        ' A second Departments call reads through a new adapter, so the match shows the row
        ' reached the database and not only the in-memory table.
        Dim row = Departments().T部署.Single(Function(r) r.部署コード = "D101")
        Assert.Equal("総務部", row.部署名)
        Assert.Equal("東京都千代田区", row.部署住所)
    End Sub

    <Fact>
    Public Sub UpdateAll_inserts_changes_and_deletes_in_one_go()
        ' Rows written straight to the table come back from the fill as unchanged, so only the
        ' edits below are pending.
        Sql("INSERT INTO T部署 (部署コード, 部署名) VALUES (@p0, @p1), (@p2, @p3)", "D201", "営業部", "D202", "経理部")
        Dim data = Departments()
        data.T部署.AddT部署Row("D203", "管理部", Nothing, Nothing, Nothing)
        data.T部署.Single(Function(r) r.部署コード = "D201").部署名 = "営業一部"
        data.T部署.Single(Function(r) r.部署コード = "D202").Delete()

        Dim manager As New TableAdapterManager With {.T部署TableAdapter = New T部署TableAdapter()}
        ' One added, one modified and one deleted row give the count of 3.
        Assert.Equal(3, manager.UpdateAll(data))

        Dim names = Sql("SELECT 部署コード, 部署名 FROM T部署 WHERE 部署コード IN (@p0, @p1, @p2) ORDER BY 部署コード", "D201", "D202", "D203").
            Rows.Cast(Of DataRow)().Select(Function(r) $"{r(0)}={r(1)}").ToArray()
        Assert.Equal({"D201=営業一部", "D203=管理部"}, names)
    End Sub

    <Fact>
    Public Sub UpdateAll_saves_nothing_when_one_row_fails()
        Sql("INSERT INTO T部署 (部署コード, 部署名) VALUES (@p0, @p1)", "D301", "開発部")
        Dim data = Departments()
        data.T部署.Single(Function(r) r.部署コード = "D301").部署名 = "開発一部"
        ' D302 is added in memory and then inserted directly, so the adapter's insert of D302
        ' meets a key the table already holds.
        data.T部署.AddT部署Row("D302", "重複", Nothing, Nothing, Nothing)
        Sql("INSERT INTO T部署 (部署コード, 部署名) VALUES (@p0, @p1)", "D302", "先に登録")

        Dim manager As New TableAdapterManager With {.T部署TableAdapter = New T部署TableAdapter()}
        Assert.ThrowsAny(Of Exception)(Sub() manager.UpdateAll(data))
        ' D301 still has its old name after the throw, so the modification sent in the same
        ' UpdateAll was not kept.
        Assert.Equal("開発部", Sql("SELECT 部署名 FROM T部署 WHERE 部署コード = @p0", "D301").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub A_stored_procedure_returns_the_rows_of_its_parameter_only()
        Sql("INSERT INTO T物件情報 (物件コード, 物件名称, 貸主コード, 入居有無) VALUES (@p0, @p1, '00001', N'無'), (@p2, @p3, '00001', N'無')", "00401", "駅前ハイツ", "00402", "川沿いコーポ")
        Sql("INSERT INTO T管理 (物件コード, 入金額, 顛末) VALUES (@p0, 50000, N'入金済'), (@p0, 60000, N'未入金'), (@p1, 70000, N'入金済')", "00401", "00402")

        ' The argument 401 is expected to select property "00401" only: its two T管理 rows give
        ' 50000 under 入金済 and 60000 under 未入金, while 00402's 70000 is left out.
        Dim payments = New Q管理抽出TableAdapter().GetData(401)
        Assert.Equal(2, payments.Count)
        Assert.All(payments, Sub(r) Assert.Equal("駅前ハイツ", r.物件名称))
        Assert.Equal(50000, payments.Sum(Function(r) r.入金済))
        Assert.Equal(60000, payments.Sum(Function(r) r.未入金))
    End Sub

    <Fact>
    Public Sub A_bad_statement_reaches_the_program_as_SqlException()
        Sql("INSERT INTO T部署 (部署コード, 部署名) VALUES (@p0, @p1)", "D501", "人事部")
        Dim data = Departments()
        data.T部署.Single(Function(r) r.部署コード = "D501").Delete()
        ' AcceptChanges drops the pending delete, so D501 is never deleted and the re-added D501
        ' goes out as an insert of an existing key.
        data.T部署.AcceptChanges()
        data.T部署.AddT部署Row("D501", "人事部二", Nothing, Nothing, Nothing)
        Assert.Throws(Of SqlClient.SqlException)(Function() New T部署TableAdapter().Update(data.T部署))
    End Sub
End Class
