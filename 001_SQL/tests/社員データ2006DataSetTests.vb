''' <summary>
''' Checks 社員データ2006DataSet in memory, with no database: lookups by key, the rejection of a repeated
''' 社員ID, and a round trip through WriteXml and ReadXml. Each test builds its own rows through
''' 社員を二人入れたDataSet, so no test sees another test's changes.
''' </summary>
Public Class 社員データ2006DataSetTests

    Private Shared Function 社員を二人入れたDataSet() As 社員データ2006DataSet
        Dim ds As New 社員データ2006DataSet()
        ds.所属テーブル.Add所属テーブルRow(1, "東京本店", "営業部", "第一課")
        ds.社員基礎データ.Add社員基礎データRow(101, "山田太郎", "東京都", #4/1/1970#, "東京都港区", "既婚", 1, "yamada@example.com")
        ' Both employees share 所属ID 1, so one 所属テーブル row serves both of them.
        ds.社員基礎データ.Add社員基礎データRow(102, "佐藤花子", "大阪府", #9/15/1980#, "大阪市北区", "未婚", 1, "sato@example.com")
        ' Only 102 gets a _役職_資格 row, and the lookup and duplicate tests rely on that.
        ds._役職_資格.Add_役職_資格Row(102, "主任", "中級", 600, "秘書検定", "")
        Return ds
    End Function

    <Fact>
    Public Sub 追加した社員を社員IDで探せる()
        Dim ds = 社員を二人入れたDataSet()

        Dim 社員 = ds.社員基礎データ.FindBy社員ID(102)
        Assert.Equal("佐藤花子", 社員.氏名)
        Assert.Equal("未婚", 社員._未婚_既婚)
        Assert.Equal(600, ds._役職_資格.FindBy社員ID(102).TOEIC)
        Assert.Null(ds.社員基礎データ.FindBy社員ID(103))
    End Sub

    <Fact>
    Public Sub 同じ社員IDの二行目は拒まれる()
        Dim ds = 社員を二人入れたDataSet()

        ' 社員ID is the key of both 社員基礎データ and _役職_資格, so adding 101 or 102 a second time throws
        ' during the Add call itself.
        Assert.Throws(Of ConstraintException)(
            Sub() ds.社員基礎データ.Add社員基礎データRow(101, "別人", "京都府", #1/1/1990#, "京都市", "未婚", 1, "other@example.com"))
        Assert.Throws(Of ConstraintException)(
            Sub() ds._役職_資格.Add_役職_資格Row(102, "係長", "初級", 400, "", ""))
    End Sub

    <Fact>
    Public Sub WriteXmlからReadXmlで行が戻る()
        Dim xml As New StringWriter()
        社員を二人入れたDataSet().WriteXml(xml)

        Dim 読込先 As New 社員データ2006DataSet()
        読込先.ReadXml(New StringReader(xml.ToString()))

        Assert.Equal(2, 読込先.社員基礎データ.Count)
        Assert.Equal("山田太郎", 読込先.社員基礎データ.FindBy社員ID(101).氏名)
        ' This compares a Date after the round trip, so it checks the value that comes back and
        ' not only a text field.
        Assert.Equal(#4/1/1970#, 読込先.社員基礎データ.FindBy社員ID(101).生年月日)
        Assert.Equal("営業部", 読込先.所属テーブル.FindBy所属ID(1).部名)
        Assert.Equal("秘書検定", 読込先._役職_資格.FindBy社員ID(102).資格1)
    End Sub

End Class
