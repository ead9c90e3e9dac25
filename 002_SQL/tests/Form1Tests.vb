' Needs the SQLEXPRESS stand-in running with 社員データ2006.sql (build-and-test.sh starts it).
Public Class Form1Tests

    Public Sub New()
        ProgramSettings.Load()
    End Sub

    <Fact>
    Public Sub 開いた画面のグリッドに社員データ一覧が並ぶ()
        Using form As New Form1()
            form.Show()
            ' DoEvents handles the messages that Show has queued before the grid is read.
            Application.DoEvents()
            Dim grid = CType(form.Controls("DataGridView1"), DataGridView)

            ' Cell 0 holds 氏名, and the new-row placeholder at the end is left out.
            Dim 氏名 = grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).Select(Function(row) row.Cells(0).Value).ToArray()
            Assert.Equal(New Object() {"山田太郎", "鈴木花子", "佐藤一郎", "田中美咲", "高橋健"}, 氏名)
            ' Row 2 is 佐藤一郎, the third name in the list above.
            Assert.Equal("営業二課", grid.Rows(2).Cells("課名DataGridViewTextBoxColumn").Value)
            Assert.Equal("係長", grid.Rows(2).Cells("役職名DataGridViewTextBoxColumn").Value)
            Assert.True(grid.Rows(grid.Rows.Count - 1).IsNewRow)
            ' Six rows: the five employees plus the new-row placeholder.
            Assert.Equal(6, grid.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub 二度のFillでも各行は一度だけ()
        Dim ds As New 社員データ2006DataSet()
        Dim adapter As New 社員データ一覧TableAdapter()

        adapter.Fill(ds.社員データ一覧)
        ' The second Fill reports 5, yet the table still holds 5 rows, so rows already present are
        ' refreshed instead of being added twice.
        Assert.Equal(5, adapter.Fill(ds.社員データ一覧))

        Assert.Equal(5, ds.社員データ一覧.Count)
        Assert.Equal(#7/21/1970#, ds.社員データ一覧(2).生年月日)
    End Sub

End Class
