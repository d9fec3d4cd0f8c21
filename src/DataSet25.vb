Partial Class DataSet25
End Class
