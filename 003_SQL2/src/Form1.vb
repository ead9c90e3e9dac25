''' <summary>
''' Clicking the button empties the dataset, refills it through the data adapter while the grid's
''' entry row is turned off, and then closes the connection.
''' </summary>
Public Class Form1

    '「クエリの実行」ボタンをクリックした時の処理
    Private Sub Button1_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Button1.Click

        'Mono のグリッドは新規行が有効なままだと後から格納した行を表示しないため、格納の間だけ新規行を止める
        DataGridView1.AllowUserToAddRows = False

        'データセット(=DataSet11)の内容をクリアする
        DataSet11.Clear()

        'データアダプタ(=SqlDataAdapter1)で
        'データセット(=DataSet11)にデータを格納する
        SqlDataAdapter1.Fill(DataSet11)
        ' The entry row comes back only after Fill returns, so the loaded rows are already in
        ' place; if Fill throws, this line is skipped and the row stays off.
        DataGridView1.AllowUserToAddRows = True

        'DataGridViewコントロールにデータを表示する（自動的に処理が行われます）

        'データ取得に使ったコネクションを閉じる
        SqlConnection1.Close()

    End Sub

End Class
