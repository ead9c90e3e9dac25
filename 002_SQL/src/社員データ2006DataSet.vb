Partial Class 社員データ2006DataSet
End Class
