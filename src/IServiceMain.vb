' Declares the contract for a reporting and lookup service, with one function per report screen or
' drop-down list. Each function takes that screen's filter values and returns a typed list, a
' DataTable, a Hashtable, a count or a String. Several grids come as a pair: a paged function that
' takes Skip, Take and a sort expression, and a Count function that takes the same filters without
' paging. Callers call both with identical filter values to get one page plus its total. Functions
' with no As clause return Object, so callers must cast what they get back.
Imports System.Collections.Generic
Imports System.Data.Entity


''' <summary>
''' The interface has no properties or events, so every exchange with an implementation goes through
''' these function calls and their arguments.
''' </summary>
Public Interface IServiceMain

#Region "General"
    ''' <summary>
    '''  Copia propiedades entre dos entitiesdo
    ''' </summary>
    ''' <param name="src"></param>
    ''' <param name="dst"></param>
    ''' <returns></returns>
    Function CopyObject(ByVal src As Object, ByVal dst As Object)
#End Region

#Region "Queries Para HashTables"
    ''' <summary>
    ''' Retorna las hashtables requeridas
    ''' </summary>
    ''' <returns></returns>
    Function QueryHashTables() As Hashtable
  
#End Region

#Region "Queries para combos"
    ''' <summary>
    ''' Retorna los ciclos de produccion
    ''' </summary>
    ''' <returns></returns>
    Function QueryYearList()
  
#End Region

#Region "Reportes"

#Region "Productos proximos a vencer"

    ''' <summary>
    ''' The expiry date and the three Decimal filters are nullable, so callers can leave them as
    ''' Nothing. The Long ids always carry a value, and the implementation decides how a value such
    ''' as zero is read.
    ''' </summary>
    Function VinInvtExpiringItemsGetList(LpnCode As String, LpnOwnerId As Long, LpntDepotId As Long, LpiItemId As Long, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpiExpiryDate As Date?, EmitMarginValue As Decimal?, DaysLeft As Decimal?, DaysLeftToOutbound As Decimal?) As List(Of VIN_INVT_EXPIRING_ITEMS_VO1)

#End Region

#Region "Recall"

    ''' <summary>
    ''' This function and VinItemRecallGetListDt take the same 23 parameters in the same order.
    ''' Arguments are positional, so adding or reordering a filter means changing both signatures
    ''' and every call site the same way.
    ''' </summary>
    Function VinItemRecallGetList(TrlId As Long, TrlOwnerId As Long, TrlDepotId As Long, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpnId As Long, LpnCode As String,
                                  LpiLot As String, LpiExpiryDate As Date?, OrderType As String, TrlDocument As String,
                                  TrlDocument2 As String, TrlPurchaseOrder As String, TrlInvoice As String, TrlDateFrom As Date?, TrlDateTo As Date?,
                                  TrlQty As Long, TrlQtyPacking As Long, TrlPrice As Long, OboOrder2 As String, CstCode As String, TrlUser As String) As List(Of VIN_ITEM_RECALL_VO1)

    ''' <summary>
    ''' Returns the same filtered result as an untyped DataTable instead of typed objects. Consumers
    ''' read columns by name, and the compiler cannot check those names.
    ''' </summary>
    Function VinItemRecallGetListDt(TrlId As Long, TrlOwnerId As Long, TrlDepotId As Long, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpnId As Long, LpnCode As String,
                                    LpiLot As String, LpiExpiryDate As Date?, OrderType As String, TrlDocument As String,
                                    TrlDocument2 As String, TrlPurchaseOrder As String, TrlInvoice As String, TrlDateFrom As Date?, TrlDateTo As Date?,
                                    TrlQty As Long, TrlQtyPacking As Long, TrlPrice As Long, OboOrder2 As String, CstCode As String, TrlUser As String) As DataTable
#End Region

#Region "Tracking de estados de calidad"

    ''' <summary>
    ''' TqsLpiExpiryDate and TqsCreatedOn are plain Date rather than nullable, so every call must
    ''' supply them. This holds even when the caller only wants to narrow by the nullable
    ''' TqsDateFrom and TqsDateTo bounds.
    ''' </summary>
    Function VinTrackingQaStatesGetList(OwnerId As Long, DepotId As Long, TqsId As Long, TqsLpnCode As String, TqsMaiSku As String, TqsMaiDescription As String, TqsLpiLot As String,
                                        TqsLpiExpiryDate As Date, TqsOldQualityState As String, TqsNewQualityState As String, TqsCreatedBy As String, TqsCreatedOn As Date,
                                        TqsDateFrom As Date?, TqsDateTo As Date?) As List(Of VIN_TRACKING_QA_STATES_VO1)

#End Region

#Region "Backorder"

    ''' <summary>
    ''' Unlike most reports here, this takes no owner or depot id, so the contract gives callers no
    ''' way to scope backorder rows by owner or depot.
    ''' </summary>
    Function VobBackOrderGetList(OboId As Long, OboOrder As String, CstName As String, StrName As String, MaiSku As String, MaiDescription As String, OolQty As Long, LpiQty As Long, LpiQtyAvailable As Long) As List(Of VOB_BACKORDER_VO1)

#End Region

#Region "Tracking maquila"

    ''' <summary>
    ''' The date bounds are non-nullable DateTime, so a history range must always be given.
    ''' </summary>
    Function VinLpnItemsHistoryGetList(LihOwnerId As Long, LihDepotId As Long, LihDateFrom As DateTime, LihDateTo As DateTime, LocationCount As Long, LpnCount As Long, SkuCount As Long,
                                       LpiQtySum As Long, MaiPriceSum As Long) As List(Of VIN_LPNITEMS_HISTORY_VO1)

#End Region

#Region "Tiempo de tarea"
    ''' <summary>
    ''' TyeDate is a String rather than a Date. The expected format is therefore an agreement
    ''' between caller and implementation, and the type system does not check it.
    ''' </summary>
    Function LorvafenTaskTimeElapsedGetListYear(TyeOwnerId As Long, TyeDepotId As Long, TyeDate As String, TyeTypeId As Long, UsrName As String) As List(Of VMT_TASKTIME_YEAR_ELAPSED_VO1)

    ''' <summary>
    ''' Takes no filters at all. LorvafenTaskTypesGetCList, further down, returns the same element
    ''' type.
    ''' </summary>
    Function LorvafenTaskTimeElapsedGetListTaskType() As List(Of VMT_TASK_TYPE_VO1)

#End Region

#Region "Citas"
    ''' <summary>
    ''' DateFrom and DateTo are nullable, but TtcCheckIn and TtcCheckOut are plain Date, so the
    ''' check-in and check-out arguments can never be left empty.
    ''' </summary>
    Function TrafficControlGetList(CrrOwnerId As Long,
           CrrName As String,
           TrkName As String,
           TtcPLate As String,
           DateFrom As Date?,
           DateTo As Date?,
           TtcCheckIn As Date,
           TtcCheckOut As Date,
           TtcState As String
       ) As List(Of VMT_TRAFFIC_CONTROL_VO1)

#End Region

#Region "Pedidos de maquila"
    ''' <summary>
    ''' Has no depot parameter, so results are narrowed only by owner and the five text fields.
    ''' </summary>
    Function MaquilaOrdersGetList(OwnerId As Long, Sku As String, Description As String, Ref1 As String, Ref2 As String, Notes As String) As List(Of VOB_OUTBOUND_ORDERLINES_VO5)
#End Region


#Region "TinLpnSettingsLinesGetListCmbEstado"
    Function TinLpnSettingsLinesGetList(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal LslSettingsLinesId As Long, ByVal LslLocation As String, ByVal LslLpnCode As String, ByVal LslMaiSku As String, ByVal LslLot As String) As List(Of VIN_LPN_SETTINGSLINES_VO1)

    ''' <summary>
    ''' With no As clause this returns Object. A caller binding it to a combo box must know which
    ''' concrete type the implementation puts inside.
    ''' </summary>
    Function TinLpnSettingsLinesCmbListState()

#End Region


#End Region

#Region "Precio WM"
    Function LorvafenItemPricingLinesGetList(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal ItplId As Long, ByVal ItplItemSku As String, ByVal ItplItemDescription As String) As List(Of VMT_ITEM_PRICING_LINES_VO1)

    ''' <summary>
    ''' OboCstId is a String, unlike the Long id parameters elsewhere in this interface, so callers
    ''' pass it as text.
    ''' </summary>
    Function VobPackingListCxsGetList(ByVal OboCstId As String, ByVal OboTrackingNumber As String, ByVal OboInvoice As String) As List(Of VOB_PACKING_LIST_CXS_VO1)

#End Region

#Region "Clientes"
    ''' <summary>
    ''' Skip, Take and SortExpression page and order the result. LorvafenCustomerGetListCount gives the
    ''' total for the same filters.
    ''' </summary>
    Function LorvafenCustomerGetList(
        ByVal OwnerId As Long,
        ByVal CstUid As String,
        ByVal CstName As String,
         ByVal CstContact As String,
         ByVal CstCode As String,
         ByVal Skip As Long,
         ByVal Take As Long,
         ByVal SortExpression As String
         ) As List(Of VMT_CUSTOMERS_VO1)

    ''' <summary>
    ''' This count takes the same filters as LorvafenCustomerGetList but no paging. Pass the same values
    ''' to both, or the total will not match the pages returned.
    ''' </summary>
    Function LorvafenCustomerGetListCount(
         ByVal OwnerId As Long,
         ByVal CstUid As String,
         ByVal CstName As String,
         ByVal CstContact As String,
         ByVal CstCode As String
         ) As Long

#End Region

#Region "Tareas"

    ''' <summary>
    ''' Returns a page and a count in one call. p_count_rows is ByRef, so the implementation can
    ''' write a row count back into the caller's variable while it returns the requested page as a
    ''' DataTable. The two date bounds are strings, so their format is not type-checked.
    ''' </summary>
    Function LorvafenTaskGetQueryString(ByVal p_owner_id As Long, ByVal p_depot_id As Long, ByVal p_tsk_id As Long, ByVal p_tasktype_id As Long,
                                   ByVal p_username As String, ByVal p_date_from As String, ByVal p_date_to As String, ByVal p_state As String, ByRef p_count_rows As Long,
                                   ByVal p_sort_expression As String, ByVal p_skip As Long, ByVal p_take As Long) As DataTable

    ''' <summary>
    ''' Se usó en aplicacion web
    ''' </summary>
    ''' <returns></returns>
    Function LorvafenTaskTypesGetCList() As List(Of VMT_TASK_TYPE_VO1)

#End Region

#Region "Min Max de inventario"
    ''' <summary>
    ''' Type is a Long. VmtItemTypesGetListCmbType, declared in the same region, returns item types
    ''' for an owner.
    ''' </summary>
    Function VinInventoryProvisioningGetList(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal Sku As String, ByVal Sku2 As String, ByVal Type As Long) As List(Of VIN_INVENTORY_PROVISIONING_VO1)

    Function VmtItemTypesGetListCmbType(ByVal OwnerId As Long) As List(Of VMT_ITEM_TYPES_VO1)
#End Region

#Region "Stock min max"
    ''' <summary>
    ''' Retona la vista stock maxmin
    ''' </summary>
    ''' <param name="OwnerId"></param>
    ''' <param name="DepotId"></param>
    ''' <param name="Sku"></param>
    ''' <param name="Sku2"></param>
    ''' <param name="Description"></param>
    ''' <param name="TypeMaterial"></param>
    ''' <param name="StockMax"></param>
    ''' <param name="StockMin"></param>
    ''' <returns></returns>
    Function VinStockMaxMinGetList(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal Sku As String, ByVal Sku2 As String, ByVal Description As String, ByVal TypeMaterial As Long, ByVal StockMax As String, ByVal StockMin As String) As List(Of VIN_STOCK_MAXMIN_VO1)

#End Region

#Region "Contenedores de entrada"

    ''' <summary>
    ''' Takes no owner or depot id. Each of the two nullable date bounds can be Nothing on its own.
    ''' </summary>
    Function TibInboundContainersGetList(ByVal Order As String, ByVal Invoice As String, ByVal Container As String, ByVal DateFrom As Date?, ByVal DateTo As Date?) As List(Of TIB_INBOUND_CONTAINERS_VO1)

#End Region


#Region "Valoración de inventario"

    Function VinLpnItemsVo6GetList(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal Sku As String, ByVal IttName As String, ByVal ItcName As String) As List(Of VIN_LPNITEMS_VO6)

    ''' <summary>
    ''' Takes only a start date, so the contract allows no upper bound on the history range.
    ''' </summary>
    Function VinLpnItemsHistoryVO2GetList(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal DateFrom As Date) As List(Of VIN_LPNITEMS_HISTORY_VO2)

    ''' <summary>
    ''' Paged form: with Skip 40 and Take 20, a caller asks for the third page of twenty rows,
    ''' ordered by SortExpression. VobOutBoundPackingSlipVo2Count takes the same four filters
    ''' without paging.
    ''' </summary>
    Function VobOutBoundPackingSlipVo2(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal Skip As Long, ByVal Take As Long, ByVal SortExpression As String) As List(Of VOB_OUTBOUND_PACKINGSLIP_VO2_vob)

    ''' <summary>
    ''' Must receive the same owner, depot and dates as the paged call, or the total shown with the
    ''' grid will not match the pages returned.
    ''' </summary>
    Function VobOutBoundPackingSlipVo2Count(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal DateFrom As Date, ByVal DateTo As Date) As Long

    ''' <summary>
    ''' Returns the same element type as the paged function but takes no Skip, Take or sort, so the
    ''' whole filtered set comes back in one list.
    ''' </summary>
    Function VobOutBoundPackingSlipVo2_Vob(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal DateFrom As Date, ByVal DateTo As Date) As List(Of VOB_OUTBOUND_PACKINGSLIP_VO2_vob)

#End Region

#Region "Tracking de pedidos con factores de conversión"

    ''' <summary>
    ''' Paged lookup filtered only by owner and TxtSku. VmtItemsUomsVo2Count gives the total for the
    ''' same two filters.
    ''' </summary>
    Function VmtItemsUomsVo2(ByVal OwnerId As Long, ByVal TxtSku As String, ByVal Skip As Long, ByVal Take As Long, ByVal SortExpression As String) As List(Of VMT_ITEM_UOMS_V02)

    Function VmtItemsUomsVo2Count(ByVal OwnerId As Long, ByVal TxtSku As String) As Long

#End Region

#Region "Tracking general de facturas"

    ''' <summary>
    ''' TxtOboId is Long?, so it can be left as Nothing. The state and outbound-type filters are
    ''' passed as strings. The two Cmb list functions below come from the same region.
    ''' </summary>
    Function VobOutboundOrdersPlanningV01(ByVal OwnerID As Long, ByVal DepotId As Long, ByVal TxtSku As String, ByVal TxtOboId As Long?, ByVal TxtOrder As String, ByVal TxtOrder2 As String,
                                          ByVal TxtInvoice As String, ByVal CmbState As String, ByVal CmbOutboundType As String, ByVal DateStart As Date?, ByVal DateEnd As Date?, ByVal Skip As Long, ByVal Take As Long, ByVal SortExpression As String
                      ) As List(Of VOB_OUTBOUNDORDERS_PLANNING_VO1)

    ''' <summary>
    ''' Takes the first eleven parameters of VobOutboundOrdersPlanningV01 in the same order. A
    ''' caller can pass identical arguments and drop only Skip, Take and SortExpression.
    ''' </summary>
    Function VobOutboundOrdersPlanningV01Count(ByVal OwnerID As Long, ByVal DepotId As Long, ByVal TxtSku As String, ByVal TxtOboId As Long?, ByVal TxtOrder As String, ByVal TxtOrder2 As String,
                                          ByVal TxtInvoice As String, ByVal CmbState As String, ByVal CmbOutboundType As String, ByVal DateStart As Date?, ByVal DateEnd As Date?
                  ) As Long

    ''' <summary>
    ''' Neither this nor the states list takes a parameter, so the lists cannot be narrowed by owner
    ''' or depot.
    ''' </summary>
    Function LorvafenOutboundTypeGetCmbList() As List(Of LORVAFEN_OUTBOUND_TYPES)

    Function LorvafenOutboundorderStatesGetCmbList() As List(Of LORVAFEN_OUTBOUNDORDER_STATES)

#End Region

#Region "Tracking de Inbounds"

    ''' <summary>
    ''' Follows the same paging convention. TxtIboId and both date bounds are nullable, so callers
    ''' can leave each of them empty.
    ''' </summary>
    Function VinInboundPackingslipVo4GetList(ByVal OwnerID As Long, ByVal DepotId As Long, ByVal TxtSku As String, ByVal TxtIboId As Long?, ByVal TxtOrder As String, ByVal TxtDocument As String,
                                            ByVal TxtDocument2 As String, ByVal DateStart As Date?, ByVal DateEnd As Date?, ByVal Skip As Long, ByVal Take As Long, ByVal SortExpression As String
                      ) As List(Of VIN_INBOUND_PACKINGSLIP_VO4)

    ''' <summary>
    ''' Its nine parameters match the first nine of VinInboundPackingslipVo4GetList. Pass the same
    ''' values so the total agrees with the pages.
    ''' </summary>
    Function VinInboundPackingslipVo4GetListCount(ByVal OwnerID As Long, ByVal DepotId As Long, ByVal TxtSku As String, ByVal TxtIboId As Long?, ByVal TxtOrder As String, ByVal TxtDocument As String,
                                          ByVal TxtDocument2 As String, ByVal DateStart As Date?, ByVal DateEnd As Date?
                      ) As Long

#End Region

#Region "Interfaces EDI"

    ''' <summary>
    ''' Returns one String instead of a row list, so the caller receives the whole result as text.
    ''' Both date bounds are required.
    ''' </summary>
    Function GetOrders_Edi_Factura(ByVal OwnerId As Long, ByVal DepotId As Long, ByVal p_date_from As Date, ByVal p_date_to As Date) As String

#End Region


End Interface
