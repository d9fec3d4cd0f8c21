Partial Class DataSet20
End Class
