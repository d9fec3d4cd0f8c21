Partial Class DataSet2
    Partial Public Class VIN_ITEM_RECALL_VO1DataTable
    End Class

End Class
