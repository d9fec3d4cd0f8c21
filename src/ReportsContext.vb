' Exposes an Entity Framework context for reporting: typed sets for the mapped tables and views,
' plus a wrapper around one database function import. The context takes its model from the named
' connection string and refuses to build one by convention. The function wrapper wraps each scalar
' argument in an ObjectParameter and hands them, with two caller-owned parameters, to the
' underlying ObjectContext in a single ExecuteFunction call.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure

''' <summary>
''' Instances hold a database connection and change tracker, so callers should create one per unit
''' of work and dispose it when done.
''' </summary>
Public Class ReportsContext
    Inherits DbContext

    Public Sub New()
        ' With the "name=" form, Entity Framework looks the key up only in the application's
        ' configuration. Construction fails if no connection string named ReportsContext exists
        ' there, rather than falling back to a database inferred by convention.
        MyBase.New("name=ReportsContext")
    End Sub

    ''' <summary>
    ''' Entity Framework calls this only when it must build the model in code, which happens when
    ''' the connection string carries no model metadata. Throwing here stops a wrong or partial
    ''' model from being built by convention.
    ''' </summary>
    Protected Overrides Sub OnModelCreating(ByVal modelBuilder As DbModelBuilder)
        Throw New UnintentionalCodeFirstException()
    End Sub

    ''' <summary>
    ''' DbContext fills in each auto-implemented DbSet property with a public setter when it is
    ''' constructed. Adding an entity means adding a property here and a matching entity in the
    ''' model; otherwise the first query against it fails.
    ''' </summary>
    Public Property LORVAFEN_CITIES() As DbSet(Of LORVAFEN_CITIES)
    Public Property LORVAFEN_DEPOTS() As DbSet(Of LORVAFEN_DEPOTS)
    Public Property LORVAFEN_OWNER_DEPOTS() As DbSet(Of LORVAFEN_OWNER_DEPOTS)
    Public Property LORVAFEN_OWNERS() As DbSet(Of LORVAFEN_OWNERS)
    Public Property LORVAFEN_PLANTS() As DbSet(Of LORVAFEN_PLANTS)
    Public Property VOB_BACKORDER_VO1() As DbSet(Of VOB_BACKORDER_VO1)
    Public Property VMT_TASK_TYPE_VO1() As DbSet(Of VMT_TASK_TYPE_VO1)
    Public Property VMT_TASKTIME_YEAR_ELAPSED_VO1() As DbSet(Of VMT_TASKTIME_YEAR_ELAPSED_VO1)
    Public Property VIN_TRACKING_QA_STATES_VO1() As DbSet(Of VIN_TRACKING_QA_STATES_VO1)
    Public Property VMT_TRAFFIC_CONTROL_VO1() As DbSet(Of VMT_TRAFFIC_CONTROL_VO1)
    Public Property VMT_ITEM_PRICING_LINES_VO1() As DbSet(Of VMT_ITEM_PRICING_LINES_VO1)
    Public Property VMT_ITEM_PRICING_VO1() As DbSet(Of VMT_ITEM_PRICING_VO1)
    Public Property VIN_LPN_SETTINGS_VO1() As DbSet(Of VIN_LPN_SETTINGS_VO1)
    Public Property VIN_LPN_SETTINGSLINES_VO1() As DbSet(Of VIN_LPN_SETTINGSLINES_VO1)
    Public Property VOB_PACKING_LIST_CXS_VO1() As DbSet(Of VOB_PACKING_LIST_CXS_VO1)
    Public Property LORVAFEN_COUNTRIES() As DbSet(Of LORVAFEN_COUNTRIES)
    Public Property VIN_ITEM_RECALL_VO1() As DbSet(Of VIN_ITEM_RECALL_VO1)
    Public Property VIN_INVT_EXPIRING_ITEMS_VO1() As DbSet(Of VIN_INVT_EXPIRING_ITEMS_VO1)
    Public Property VMT_CUSTOMERS_VO1() As DbSet(Of VMT_CUSTOMERS_VO1)
    Public Property VIN_INVENTORY_PROVISIONING_VO1() As DbSet(Of VIN_INVENTORY_PROVISIONING_VO1)
    Public Property VMT_ITEM_TYPES_VO1() As DbSet(Of VMT_ITEM_TYPES_VO1)
    Public Property VIN_STOCK_MAXMIN_VO1() As DbSet(Of VIN_STOCK_MAXMIN_VO1)
    Public Property TIB_INBOUND_CONTAINERS_VO1() As DbSet(Of TIB_INBOUND_CONTAINERS_VO1)
    Public Property VIN_LPNITEMS_VO6() As DbSet(Of VIN_LPNITEMS_VO6)
    Public Property LORVAFEN_INTERFACE_DS() As DbSet(Of LORVAFEN_INTERFACE_DS)
    Public Property VOB_OUTBOUND_PACKINGSLIP_VO2() As DbSet(Of VOB_OUTBOUND_PACKINGSLIP_VO2)
    Public Property VOB_OUTBOUND_ORDERLINES_VO5() As DbSet(Of VOB_OUTBOUND_ORDERLINES_VO5)
    Public Property VIN_LPNITEMS_HISTORY_VO1() As DbSet(Of VIN_LPNITEMS_HISTORY_VO1)
    Public Property VIN_LPNITEMS_HISTORY_VO2() As DbSet(Of VIN_LPNITEMS_HISTORY_VO2)
    Public Property VMT_ITEMS_VO1() As DbSet(Of VMT_ITEMS_VO1)
    Public Property LORVAFEN_OUTBOUND_TYPES() As DbSet(Of LORVAFEN_OUTBOUND_TYPES)
    Public Property LORVAFEN_OUTBOUNDORDER_STATES() As DbSet(Of LORVAFEN_OUTBOUNDORDER_STATES)
    Public Property VOB_OUT_PACKINGSLIP_FULL_VO1() As DbSet(Of VOB_OUT_PACKINGSLIP_FULL_VO1)
    Public Property VOB_OUTBOUNDORDERS_PLANNING_VO1() As DbSet(Of VOB_OUTBOUNDORDERS_PLANNING_VO1)
    Public Property VIN_INBOUND_PACKINGSLIP_VO4() As DbSet(Of VIN_INBOUND_PACKINGSLIP_VO4)
    Public Property VMT_ITEM_UOMS_V02() As DbSet(Of VMT_ITEM_UOMS_V02)


    ''' <summary>
    ''' All filter and paging values are sent to the database unchanged. Nothing here checks ranges,
    ''' for example that the first row is not greater than the last, so the function import decides
    ''' how such values are handled. The ObjectParameter names below must match the function
    ''' import's parameter names in the model.
    ''' </summary>
    Public Overridable Function PK_INVT_MAIN_SP_RPT_LPNITEMS_HISTORY(p_LPN_OWNER_ID As Nullable(Of Decimal), p_LPN_DEPOT_ID As Nullable(Of Decimal), p_DATE As String, p_QUERY_RESULT As System.Data.Entity.Core.Objects.ObjectParameter, p_COUNT_QUERY As System.Data.Entity.Core.Objects.ObjectParameter, p_INDX_COLUMN As Nullable(Of Decimal), p_ORDER_COLUMN As String, p_FIRST_ROW As Nullable(Of Decimal), p_LAST_ROW As Nullable(Of Decimal), p_LPN_CODE As String, p_MAI_SKU As String, p_MAI_SKU2 As String, p_MAI_DESCRIPTION As String, p_LPI_QA_STATE_CODE As String, p_LPI_LOT As String, p_LPI_SERIAL As String) As Integer
        ' For a Nullable(Of Decimal), a value creates a parameter holding it, and Nothing creates
        ' a parameter with only its type. The type-only form still tells Entity Framework the
        ' parameter's type, and the database receives a null.
        Dim p_LPN_OWNER_IDParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(p_LPN_OWNER_ID.HasValue, New System.Data.Entity.Core.Objects.ObjectParameter("P_LPN_OWNER_ID", p_LPN_OWNER_ID), New System.Data.Entity.Core.Objects.ObjectParameter("P_LPN_OWNER_ID", GetType(Decimal)))
        Dim p_LPN_DEPOT_IDParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(p_LPN_DEPOT_ID.HasValue, New System.Data.Entity.Core.Objects.ObjectParameter("P_LPN_DEPOT_ID", p_LPN_DEPOT_ID), New System.Data.Entity.Core.Objects.ObjectParameter("P_LPN_DEPOT_ID", GetType(Decimal)))
        ' The date goes through as text with no parsing or format check, so its format is whatever
        ' the database function expects. Only Nothing becomes a typed null; any other string,
        ' including one with only spaces, is passed as given.
        Dim p_DATEParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_DATE Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_DATE", p_DATE), New System.Data.Entity.Core.Objects.ObjectParameter("P_DATE", GetType(String)))
        Dim p_INDX_COLUMNParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(p_INDX_COLUMN.HasValue, New System.Data.Entity.Core.Objects.ObjectParameter("P_INDX_COLUMN", p_INDX_COLUMN), New System.Data.Entity.Core.Objects.ObjectParameter("P_INDX_COLUMN", GetType(Decimal)))
        Dim p_ORDER_COLUMNParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_ORDER_COLUMN Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_ORDER_COLUMN", p_ORDER_COLUMN), New System.Data.Entity.Core.Objects.ObjectParameter("P_ORDER_COLUMN", GetType(String)))
        ' With p_FIRST_ROW = 1 and p_LAST_ROW = Nothing, the first becomes a Decimal parameter
        ' holding 1. The second becomes a typed Decimal parameter with a null value, not an error.
        Dim p_FIRST_ROWParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(p_FIRST_ROW.HasValue, New System.Data.Entity.Core.Objects.ObjectParameter("P_FIRST_ROW", p_FIRST_ROW), New System.Data.Entity.Core.Objects.ObjectParameter("P_FIRST_ROW", GetType(Decimal)))
        Dim p_LAST_ROWParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(p_LAST_ROW.HasValue, New System.Data.Entity.Core.Objects.ObjectParameter("P_LAST_ROW", p_LAST_ROW), New System.Data.Entity.Core.Objects.ObjectParameter("P_LAST_ROW", GetType(Decimal)))
        Dim p_LPN_CODEParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_LPN_CODE Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_LPN_CODE", p_LPN_CODE), New System.Data.Entity.Core.Objects.ObjectParameter("P_LPN_CODE", GetType(String)))
        Dim p_MAI_SKUParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_MAI_SKU Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_MAI_SKU", p_MAI_SKU), New System.Data.Entity.Core.Objects.ObjectParameter("P_MAI_SKU", GetType(String)))
        Dim p_MAI_SKU2Parameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_MAI_SKU2 Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_MAI_SKU2", p_MAI_SKU2), New System.Data.Entity.Core.Objects.ObjectParameter("P_MAI_SKU2", GetType(String)))
        Dim p_MAI_DESCRIPTIONParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_MAI_DESCRIPTION Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_MAI_DESCRIPTION", p_MAI_DESCRIPTION), New System.Data.Entity.Core.Objects.ObjectParameter("P_MAI_DESCRIPTION", GetType(String)))
        ' The string filters all follow the same rule as the date. Callers must pass Nothing, not
        ' an empty value, to get a database null for a filter they do not use.
        Dim p_LPI_QA_STATE_CODEParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_LPI_QA_STATE_CODE Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_LPI_QA_STATE_CODE", p_LPI_QA_STATE_CODE), New System.Data.Entity.Core.Objects.ObjectParameter("P_LPI_QA_STATE_CODE", GetType(String)))
        Dim p_LPI_LOTParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_LPI_LOT Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_LPI_LOT", p_LPI_LOT), New System.Data.Entity.Core.Objects.ObjectParameter("P_LPI_LOT", GetType(String)))
        Dim p_LPI_SERIALParameter As System.Data.Entity.Core.Objects.ObjectParameter = If(Not p_LPI_SERIAL Is Nothing, New System.Data.Entity.Core.Objects.ObjectParameter("P_LPI_SERIAL", p_LPI_SERIAL), New System.Data.Entity.Core.Objects.ObjectParameter("P_LPI_SERIAL", GetType(String)))
        ' p_QUERY_RESULT and p_COUNT_QUERY are not wrapped. They are the caller's own
        ' ObjectParameter objects, so the caller creates them with the right names and types and
        ' reads any value the database writes back from them after this call returns. The Integer
        ' comes from the non-generic ExecuteFunction and is returned as is.
        Return CType(Me, System.Data.Entity.Infrastructure.IObjectContextAdapter).ObjectContext.ExecuteFunction("PK_INVT_MAIN_SP_RPT_LPNITEMS_HISTORY", p_LPN_OWNER_IDParameter, p_LPN_DEPOT_IDParameter, p_DATEParameter, p_QUERY_RESULT, p_COUNT_QUERY, p_INDX_COLUMNParameter, p_ORDER_COLUMNParameter, p_FIRST_ROWParameter, p_LAST_ROWParameter, p_LPN_CODEParameter, p_MAI_SKUParameter, p_MAI_SKU2Parameter, p_MAI_DESCRIPTIONParameter, p_LPI_QA_STATE_CODEParameter, p_LPI_LOTParameter, p_LPI_SERIALParameter)
    End Function

End Class
