''' <summary>
''' Holds one customer row as plain auto-properties with no logic or validation. Its own CST_ fields
''' are followed by fields with the CIT_, DEP_, COU_, OWN_, STR_ and CSTC_ prefixes, so one object
''' can carry joined data. Unset members keep the language defaults: 0 for Int64, Nothing for String
''' and Nullable.
''' </summary>
Public Class VMT_CUSTOMERS_VO1
    Public Property CST_ID() As Int64
    Public Property CST_UID() As String 'Código Uid
    Public Property CST_NAME() As String 'Nombre
    Public Property CST_CONTACT() As String 'Contacto
    ''' <summary>
    ''' This is a non-nullable Int64, so a customer without a city reads as 0, not Nothing.
    ''' </summary>
    Public Property CST_CITY_ID() As Int64 'Ciudad
    Public Property CST_ADDRESS() As String 'Dirección Física
    Public Property CST_PHONE1() As String 'Teléfono 1
    Public Property CST_PHONE2() As String 'Teléfono 2
    Public Property CST_EMAIL() As String 'Correo Electrónico
    Public Property CST_EDIFACT() As String 'Código Edi
    Public Property CST_DELETED() As String 'Borrado
    Public Property CST_STATE() As String 'Estado
    Public Property CST_EAN13() As String 'Código de Barras
    ''' <summary>
    ''' Because this is nullable, Nothing means no default strategy, which is kept apart from a
    ''' value of 0.
    ''' </summary>
    Public Property CST_STRATEGY_ID() As Nullable(Of Decimal)    'Estrategia por defecto 
    Public Property CST_CODE As String
    ''' <summary>
    ''' This count is a nullable Decimal, not an integer, so a missing count stays Nothing.
    ''' </summary>
    Public Property COUNT_STORES As Nullable(Of Decimal)
    Public Property CIT_CODE As String
    Public Property CIT_NAME As String
    Public Property CIT_STATE As String
    Public Property CIT_DELETED As String
    Public Property DEP_ID As Int64
    Public Property DEP_CODE As String
    Public Property DEP_NAME As String
    Public Property DEP_STATE As String
    Public Property DEP_DELETED As String
    Public Property COU_ID As Int64
    Public Property COU_CODE As String
    Public Property COU_NAME As String
    Public Property COU_STATE As String
    Public Property COU_DELETED As String
    Public Property CST_OWNER_ID As Int64
    Public Property OWN_NAME As String
    Public Property OWN_DELETED As String
    Public Property OWN_UID As String
    Public Property OWN_PCL As String
    Public Property OWN_ADDRESS As String
    ''' <summary>
    ''' STR_ID and CSTC_ID are nullable, unlike DEP_ID, COU_ID and CST_OWNER_ID, which read as 0
    ''' when unset.
    ''' </summary>
    Public Property STR_ID As Nullable(Of Int64)
    Public Property STR_NAME As String
    Public Property CSTC_ID As Nullable(Of Int64)
    Public Property CSTC_NAME As String
End Class
