''' <summary>
''' Form1 のデータセット: SqlDataAdapter1 のクエリ結果を入れる表「役職・資格」と、グリッドが表示する列
''' </summary>
Public Class DataSet1
    Inherits DataSet

    Public Sub New()
        Dim table As DataTable = Tables.Add("役職・資格")
        ' Every column is a String, so any value put into this table is kept as text.
        For Each columnName In New String() {"氏名", "役職名", "出身地", "支店名", "部名", "課名", "メールアドレス"}
            table.Columns.Add(columnName, GetType(String))
        Next
    End Sub

End Class
