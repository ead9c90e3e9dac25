Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each Fill replaces the table's rows instead of appending.
        ' Mono's grid shows no rows filled after binding while its new-row line is on, so it is off during the Fill.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.社員データ一覧TableAdapter.Fill(Me.社員データ2006DataSet.社員データ一覧)
        Me.DataGridView1.AllowUserToAddRows = True

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
