' Needs the SQLEXPRESS stand-in running with 社員データ2006.sql (build-and-test.sh starts it).
' Each test works on a 社員ID of its own that no employee has, so the view 社員データ一覧 stays as the script made it.
Public Class 役職_資格TableAdapterTests

    Public Sub New()
        ProgramSettings.Load()
    End Sub

    <Fact>
    Public Sub 追加した行をGetDataで読み_変えてUpdateで書き_Deleteで消す()
        Dim adapter As New 役職_資格TableAdapter()

        Assert.Equal(1, adapter.Insert(9001, "課長", "中級", 700, "簿記2級", Nothing))
        Dim table = adapter.GetData()
        Dim row = table.FindBy社員ID(9001)
        Assert.Equal("課長", row.役職名)
        Assert.True(row.Is資格2Null())

        row.役職名 = "部長"
        row.Set英語力Null()
        Assert.Equal(1, adapter.Update(table))
        row = adapter.GetData().FindBy社員ID(9001)
        Assert.Equal("部長", row.役職名)
        Assert.True(row.Is英語力Null())

        Assert.Equal(1, adapter.Delete(9001, "部長", Nothing, 700, "簿記2級", Nothing))
        Assert.Null(adapter.GetData().FindBy社員ID(9001))
    End Sub

    <Fact>
    Public Sub 先に変えられた行のUpdateはDBConcurrencyException()
        Dim adapter As New 役職_資格TableAdapter()
        adapter.Insert(9002, "主任", "初級", 500, Nothing, Nothing)
        Try
            Dim mine = adapter.GetData()
            Dim theirs = adapter.GetData()
            theirs.FindBy社員ID(9002).TOEIC = 650
            Assert.Equal(1, adapter.Update(theirs))

            mine.FindBy社員ID(9002).役職名 = "係長"
            Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(mine))
            Assert.Equal("主任", adapter.GetData().FindBy社員ID(9002).役職名)
        Finally
            adapter.Delete(9002, "主任", "初級", 650, Nothing, Nothing)
        End Try
    End Sub

End Class
