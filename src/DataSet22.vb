Partial Class DataSet22
End Class
