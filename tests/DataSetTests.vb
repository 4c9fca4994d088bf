''' <summary>
''' Tests the typed SALESDataSet1 on its own, with no adapter or server. NewOrders builds two
''' orders: one through the three-value AddSALESRow, the other by setting typed properties on a
''' NewSALESRow. The tests read rows back through the typed properties and round-trip the dataset
''' through XmlSerializer. They also check that a null column reads as IsNull and throws
''' StrongTypingException on typed access. A 21-character 氏名 is refused and the old value kept, and
''' RowChanged reports an Add for a new row. Each test builds its own dataset, so they share no
''' state.
''' </summary>
Public Class DataSetTests

    Private Shared Function NewOrders() As SALESDataSet1
        Dim ds As New SALESDataSet1()
        ds.SALES.AddSALESRow(1, "山田太郎", "東京都千代田区1-1")
        Dim row As SALESDataSet1.SALESRow = ds.SALES.NewSALESRow()
        row.注文番号 = 2
        row.氏名 = "佐藤花子"
        row.住所 = "大阪府大阪市2-2"
        ds.SALES.AddSALESRow(row)
        Return ds
    End Function

    <Fact>
    Public Sub AddedRowsReadBackTyped()
        Dim ds As SALESDataSet1 = NewOrders()

        Assert.Equal(2, ds.SALES.Count)
        Assert.Equal(1, ds.SALES(0).注文番号)
        Assert.Equal("山田太郎", ds.SALES(0).氏名)
        Assert.Equal("大阪府大阪市2-2", ds.SALES(1).住所)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripGivesTypedDataSetWithRows()
        Dim serializer As New XmlSerializer(GetType(SALESDataSet1))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, NewOrders())

        Dim copy As SALESDataSet1 = CType(serializer.Deserialize(New StringReader(writer.ToString())), SALESDataSet1)

        Assert.Equal(2, copy.SALES.Count)
        Assert.Equal(2, copy.SALES(1).注文番号)
        Assert.Equal("佐藤花子", copy.SALES(1).氏名)
    End Sub

    <Fact>
    Public Sub NullValueThrowsOnTypedReadAndIsNullAgrees()
        Dim row As SALESDataSet1.SALESRow = NewOrders().SALES(0)
        Assert.False(row.Is住所Null())

        row.Set住所Null()

        Assert.True(row.Is住所Null())
        Assert.Throws(Of System.Data.StrongTypingException)(Function() row.住所)
    End Sub

    <Fact>
    Public Sub NameLongerThanTwentyCharactersIsRefused()
        Dim row As SALESDataSet1.SALESRow = NewOrders().SALES(0)

        Assert.Throws(Of ArgumentException)(Sub() row.氏名 = New String("名"c, 21))
        Assert.Equal("山田太郎", row.氏名)
    End Sub

    <Fact>
    Public Sub RowChangedFiresForAddedRow()
        Dim ds As New SALESDataSet1()
        Dim seen As SALESDataSet1.SALESRowChangeEvent = Nothing
        AddHandler ds.SALES.SALESRowChanged, Sub(sender, e) seen = e

        Dim row As SALESDataSet1.SALESRow = ds.SALES.AddSALESRow(3, "鈴木一郎", "京都府京都市3-3")

        Assert.Same(row, seen.Row)
        Assert.Equal(System.Data.DataRowAction.Add, seen.Action)
    End Sub
End Class
