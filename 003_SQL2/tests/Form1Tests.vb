' Needs the SQLEXPRESS stand-in running with 社員データ2006.sql (build-and-test.sh starts it).
Public Class Form1Tests

    ''' <summary>
    ''' This runs before each test, so Form1 starts with the settings values from this test
    ''' assembly's .config.
    ''' </summary>
    Public Sub New()
        ProgramSettings.Load()
    End Sub

    ''' <summary>
    ''' Joins each row's cells with commas and skips the new-row placeholder, so a whole grid can be
    ''' compared as one string array. A cell holding Nothing becomes an empty field.
    ''' </summary>
    Private Shared Function 表示された行(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).
            Select(Function(row) String.Join(",", row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) cell.Value))).ToArray()
    End Function

    <Fact>
    Public Sub クエリの実行で社員ごとに一行_二度押しても同じ行()
        Using form As New Form1()
            form.Show()
            Dim grid = CType(form.Controls("DataGridView1"), DataGridView)
            Dim button = CType(form.Controls("Button1"), Button)
            ' Columns come in the same order as the 役職・資格 table of DataSet1, with one line per
            ' employee.
            Dim 期待する行 = {
                "山田太郎,部長,東京都,東京本社,営業部,営業一課,yamada@example.com",
                "鈴木花子,課長,神奈川県,東京本社,総務部,人事課,suzuki@example.com",
                "佐藤一郎,係長,大阪府,大阪支店,営業部,営業二課,sato@example.com",
                "田中美咲,主任,京都府,大阪支店,営業部,営業二課,tanaka@example.com",
                "高橋健,一般,北海道,東京本社,営業部,営業一課,takahashi@example.com"}

            button.PerformClick()
            Assert.Equal(期待する行, 表示された行(grid))
            Assert.True(grid.Rows(grid.Rows.Count - 1).IsNewRow)

            ' A second click must not add to the rows from the first click: 6 is the five
            ' employees plus the new-row placeholder.
            button.PerformClick()
            Assert.Equal(期待する行, 表示された行(grid))
            Assert.Equal(6, grid.Rows.Count)
        End Using
    End Sub

End Class
