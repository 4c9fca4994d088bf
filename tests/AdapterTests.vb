' SALESTableAdapter as a caller uses it, against the SQL Server stand-in on localhost:1433,
' started for each test on a fresh data file.
Public Class AdapterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own temporary file. Every
    ''' test therefore starts from an empty SALES table, which the server's Start creates.
    ''' </summary>
    Private ReadOnly dataFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
    ''' <summary>
    ''' The port is fixed at 1433, where the class comment says the adapter connects. A second
    ''' server started on it at the same moment could not bind, so these tests cannot overlap.
    ''' </summary>
    Private ReadOnly server As New SqlServer.TdsServer(1433, dataFile)
    Private ReadOnly adapter As New SALESTableAdapter()

    Public Sub New()
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        ' Without clearing the pools, the next test's adapter could take pooled connections whose
        ' sockets belong to this stopped server. Clearing them makes it open new connections to
        ' its own server.
        System.Data.SqlClient.SqlConnection.ClearAllPools()
        File.Delete(dataFile)
    End Sub

    ' One order with every required value set; 会社名 and 名前 as given.
    Private Function AddOrder(number As Integer, name As String, Optional company As String = "会社", Optional query As Boolean = False) As Integer
        ' With query:=True the call goes through InsertQuery, which the tests show passes Nothing
        ' on as NULL, while Insert refuses Nothing with ArgumentNullException. On success both
        ' return the affected row count, 1.
        If query Then
            Return adapter.InsertQuery(number, company, "部署", name, "カナ", "100-0001", "東京都", "千代田区1", "03-1111", "03-2222", "a@ex.jp",
                                       "2026-12-15", "5000", "330", "0", "0", "800", "0", "0", "6130", "代金引換", "ご本人",
                                       Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                       "ご本人", "-", "-", name, "カナ", "100-0001", "東京都", "千代田区1", "03-1111", "-",
                                       "ご自宅用", "なし", "-", "指定なし", "指定なし")
        End If
        Return adapter.Insert(number, company, "部署", name, "カナ", "100-0001", "東京都", "千代田区1", "03-1111", "03-2222", "a@ex.jp",
                              "2026-12-15", "5000", "330", "0", "0", "800", "0", "0", "6130", "代金引換", "ご本人",
                              Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                              "ご本人", "-", "-", name, "カナ", "100-0001", "東京都", "千代田区1", "03-1111", "-",
                              "ご自宅用", "なし", "-", "指定なし", "指定なし")
    End Function

    ' A new row holding every string column of the filled table, to be saved by Update.
    Private Shared Function NewFilledRow(table As SALESDataSet1.SALESDataTable) As SALESDataSet1.SALESRow
        Dim row As SALESDataSet1.SALESRow = table.NewSALESRow()
        For Each column As System.Data.DataColumn In table.Columns
            ' Only String columns get "-". Non-string columns such as the order numbers keep their
            ' defaults, so each test sets the number it needs before adding the row.
            If column.DataType Is GetType(String) Then row(column) = "-"
        Next
        Return row
    End Function

    <Fact>
    Public Sub InsertAddsAnOrder()
        Assert.Equal(1, AddOrder(1001, "山田太郎"))

        Dim row As SALESDataSet1.SALESRow = adapter.GetData()(0)
        Assert.Equal("山田太郎", CStr(row("名前")))
        Assert.Equal("2026-12-15", CStr(row("受注日")))
    End Sub

    <Fact>
    Public Sub GetDataAndFillLoadEveryOrderTyped()
        AddOrder(1001, "山田太郎")
        AddOrder(1002, "佐藤花子")

        Dim orders As SALESDataSet1.SALESDataTable = adapter.GetData()
        Assert.Equal(2, orders.Count)
        Assert.Equal(1002, orders(1).注文番号)
        Assert.Equal("佐藤花子", orders(1).氏名)
        Assert.Equal("千代田区1", orders(1).住所)
        Dim ds As New SALESDataSet1()
        ' Fill returns the number of rows it loaded, 2 here, and fills the table passed in, just
        ' as GetData returns a new one.
        Assert.Equal(2, adapter.Fill(ds.SALES))
        Assert.Equal(1001, ds.SALES(0).注文番号)
    End Sub

    <Fact>
    Public Sub UpdateSavesAddedRowsOfTheTable()
        Dim table As SALESDataSet1.SALESDataTable = adapter.GetData()
        Dim row As SALESDataSet1.SALESRow = NewFilledRow(table)
        row("受注番号") = 2001
        table.AddSALESRow(row)

        Assert.Equal(1, adapter.Update(table))

        Assert.Equal(2001, CInt(adapter.GetData()(0)("受注番号")))
    End Sub

    <Fact>
    Public Sub UpdateOfDataSetSavesTypedOrderNumberAndName()
        Dim ds As New SALESDataSet1()
        adapter.Fill(ds.SALES)
        Dim row As SALESDataSet1.SALESRow = NewFilledRow(ds.SALES)
        row.注文番号 = 3001
        row.氏名 = "鈴木一郎"
        ds.SALES.AddSALESRow(row)

        Assert.Equal(1, adapter.Update(ds))

        Dim saved As SALESDataSet1.SALESRow = adapter.GetData()(0)
        Assert.Equal(3001, saved.注文番号)
        Assert.Equal("鈴木一郎", saved.氏名)
    End Sub

    <Fact>
    Public Sub InsertRefusesMissingRequiredValueAndWritesNothing()
        ' The missing name is the required 名前 column, and the exception names it as ParamName. The
        ' table stays empty afterwards, so nothing was written.
        Dim ex As ArgumentNullException = Assert.Throws(Of ArgumentNullException)(Function() AddOrder(1001, Nothing))

        Assert.Equal("名前", ex.ParamName)
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub InsertStoresMissingOptionalValueAsNull()
        AddOrder(1001, "山田太郎", company:=Nothing)

        Dim row As SALESDataSet1.SALESRow = adapter.GetData()(0)
        Assert.True(row.IsNull("会社名"))
        Assert.True(row.IsNull("送り主会社名"))
    End Sub

    <Fact>
    Public Sub InsertQuerySendsNothingAsNullWhichTheTableRefuses()
        Assert.Equal(1, AddOrder(1001, "山田太郎", query:=True))

        Dim ex As System.Data.SqlClient.SqlException = Assert.Throws(Of System.Data.SqlClient.SqlException)(Function() AddOrder(1002, Nothing, query:=True))

        Assert.Contains("名前", ex.Message)
        Assert.Equal(1, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub FillWithoutClearBeforeFillKeepsTheRowsAlreadyThere()
        AddOrder(1001, "山田太郎")
        Dim table As SALESDataSet1.SALESDataTable = adapter.GetData()

        ' With ClearBeforeFill off, Fill appends the same order again, giving 2 rows. Turned back
        ' on, FillBy clears the table first and leaves 1.
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.Equal(2, table.Count)
        adapter.ClearBeforeFill = True
        adapter.FillBy(table)
        Assert.Equal(1, table.Count)
    End Sub
End Class
