''' <summary>
''' The grid is bound to DataSet11, so each click clears it before Fill to drop earlier rows.
''' </summary>
Public Class Form1

    '「クエリの実行」ボタンをクリックした時の処理
    Private Sub Button1_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Button1.Click

        'データセット(=DataSet11)の内容をクリアする
        DataSet11.Clear()

        'データアダプタ(=SqlDataAdapter1)で
        'データセット(=DataSet11)にデータを格納する
        SqlDataAdapter1.Fill(DataSet11)

        'DataGridViewコントロールにデータを表示する（自動的に処理が行われます）

        'データ取得に使ったコネクションを閉じる
        SqlConnection1.Close()

    End Sub

End Class
