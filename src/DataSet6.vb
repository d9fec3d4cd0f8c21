Namespace DataSet6TableAdapters

    ''' <summary>
    ''' The designer places this adapter on VinLpnItemsHistoryForm; the form never fills through it.
    ''' </summary>
    Partial Public Class VIN_LPNITEMS_HISTORY_VO1TableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean

    End Class

End Namespace
