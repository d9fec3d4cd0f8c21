Public Class VMT_ITEM_TYPES_VO1
    Public Property ITT_ID() As Int64 'Id Asociado al Tipo de Producto
    Public Property ITT_CODE() As String 'Codigo Asociado al Tipo de Producto 
    Public Property ITT_NAME() As String
    Public Property ITT_DESCRIPTION() As String 'Descripcion del Tipo de Producto
    ''' <summary>
    ''' Non-nullable Int64, so an unset owner reads as 0, not Nothing.
    ''' </summary>
    Public Property ITT_OWNER_ID() As Int64 'Id del Cliente
    Public Property ITT_STATE() As String 'Id del Estado
End Class
