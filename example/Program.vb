' Adds two orders with SALESTableAdapter.Insert, loads the table with GetData and prints each order.
Module Program

    Sub Main()
        Dim adapter As New SALESTableAdapter()
        AddOrder(adapter, 1001, "山田太郎", "千代田区1-1")
        AddOrder(adapter, 1002, "佐藤花子", "北区2-2")
        For Each row As SALESDataSet1.SALESRow In adapter.GetData()
            Console.WriteLine(row.注文番号 & vbTab & row.氏名 & vbTab & row.住所)
        Next
    End Sub

    ' An order paid cash on delivery, sent by the customer to the customer; no sender company or FAX.
    Private Sub AddOrder(adapter As SALESTableAdapter, number As Integer, name As String, address As String)
        adapter.Insert(number, Nothing, Nothing, name, "カナ", "100-0001", "東京都", address, "03-1111", "03-2222", "a@ex.jp",
                       "2026-12-15", "5000", "330", "0", "0", "800", "0", "0", "6130", "代金引換", "ご本人",
                       Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                       "ご本人", "-", "-", name, "カナ", "100-0001", "東京都", address, "03-1111", "-",
                       "ご自宅用", "なし", "-", "指定なし", "指定なし")
    End Sub
End Module
