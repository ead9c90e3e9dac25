' 社員データ2006DataSet をメモリ上に作り、社員を一人探して表示し、全体を XML で書き出す例
Module Program

    Sub Main()
        Dim ds As New 社員データ2006DataSet()

        ds.所属テーブル.Add所属テーブルRow(1, "東京本店", "営業部", "第一課")
        ds.所属テーブル.Add所属テーブルRow(2, "大阪支店", "総務部", "人事課")

        ds.社員基礎データ.Add社員基礎データRow(101, "山田太郎", "東京都", #4/1/1970#, "東京都港区", "既婚", 1, "yamada@example.com")
        ds.社員基礎データ.Add社員基礎データRow(102, "佐藤花子", "大阪府", #9/15/1980#, "大阪市北区", "未婚", 2, "sato@example.com")

        ds._役職_資格.Add_役職_資格Row(101, "部長", "上級", 850, "簿記2級", "")
        ds._役職_資格.Add_役職_資格Row(102, "主任", "中級", 600, "秘書検定", "")

        ' An ID that no row has gives Nothing here (the tests check 103), and indexing that
        ' Nothing on the next lines would then fail.
        Dim 社員 As 社員データ2006DataSet.社員基礎データRow = ds.社員基礎データ.FindBy社員ID(102)
        For Each column As DataColumn In ds.社員基礎データ.Columns
            Console.WriteLine("{0}: {1}", column.ColumnName, 社員(column))
        Next

        ' Writes the rows of every table as XML, and the tests load the same kind of text back
        ' with ReadXml.
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
