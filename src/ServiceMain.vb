' Exposes the reporting service: the data methods each open a new ReportsContext in a Using block,
' build one DAO on it, pass the caller's filters through unchanged and return the result before
' the context is disposed. QueryHashTables loads cities, plants, depots and owner-depot links into
' one Hashtable of lookup tables keyed by parent id. Several paged list methods come paired with a
' Count method taking the same filters, so a pager can show one page and the total. Some methods
' open the context's connection themselves before the DAO runs, and some also hand that open
' connection to the DAO. The combo-list methods and CopyObject build their results in memory
' without touching the database.
Imports System.Data.Entity
Imports DALVATRO.LorvafenTaskTimeElapsedDao
Imports SWDModel
Imports Utils = SWDBA.Utils


''' <summary>
''' Holds no fields, so no context, DAO or cache outlives a single call and calls do not depend on
''' each other or on call order.
''' </summary>
Public Class ServiceMain
    Implements IServiceMain

    ''' <summary>
    ''' Returns a Hashtable with four keys: "lc" holds the city list, "hi" maps a city id to a List
    ''' of its plants, "ha" maps a plant id to a List of its depots, and "hp" maps a depot id to a
    ''' List of owners. Every DAO is queried with the same "A" argument. Callers must look up by
    ''' these exact keys and cast each value back to its list or Hashtable type.
    ''' </summary>
    Public Function QueryHashTables() As Hashtable Implements IServiceMain.QueryHashTables
        Try
            ' All four DAOs share this one context, so their queries run against the same context
            ' and everything is released together at End Using.
            Using ctx As New ReportsContext
                Dim taoCities As New LorvafenCitiesDao(ctx)
                Dim taoPlants As New LorvafenPlantsDao(ctx)
                Dim taoDepot As New LorvafenDepotsDao(ctx)
                Dim taoOwnerDepots As New LorvafenOwnerDepotsDao(ctx)

                'lCities
                Dim lcities As List(Of LORVAFEN_CITIES) = taoCities.GetListOnPlants("A")
                'hash de lista de plantas
                Dim hiCityPlant As New Hashtable
                ' Groups plants by city: the first plant seen for a city creates an empty list,
                ' later ones append to it. Plants with city ids 5, 5 and 7 give hiCityPlant(5) two
                ' plants and hiCityPlant(7) one. A city with no matching plant gets no key, so
                ' looking it up returns Nothing rather than an empty list.
                For Each plt As LORVAFEN_PLANTS In taoPlants.GetList("A")
                    If Not hiCityPlant.ContainsKey(plt.PLT_CITY_ID) Then
                        hiCityPlant.Add(plt.PLT_CITY_ID, New List(Of LORVAFEN_PLANTS))
                    End If
                    ' Indexing a Hashtable yields Object, so this Add is resolved by late binding
                    ' at run time, which compiles only with Option Strict Off.
                    hiCityPlant(plt.PLT_CITY_ID).add(plt)
                Next
                'hash de lista depot
                Dim haPlantDepot As New Hashtable
                ' Same grouping pattern as the plants loop, keyed by each depot's plant id; a
                ' plant without depots has no key in haPlantDepot.
                For Each dep As LORVAFEN_DEPOTS In taoDepot.GetList("A")
                    If Not haPlantDepot.ContainsKey(dep.DPT_PLANT_ID) Then
                        haPlantDepot.Add(dep.DPT_PLANT_ID, New List(Of LORVAFEN_DEPOTS))
                    End If
                    haPlantDepot(dep.DPT_PLANT_ID).add(dep)
                Next
                'hash de lista de owners por depot
                Dim hpDepotOwners As New Hashtable
                ' The map is keyed by depot but stores the owner entity reached through each link
                ' row, not the link row itself.
                For Each odp As LORVAFEN_OWNER_DEPOTS In taoOwnerDepots.GetList("A")
                    If Not hpDepotOwners.ContainsKey(odp.ODP_DEPOT_ID) Then
                        hpDepotOwners.Add(odp.ODP_DEPOT_ID, New List(Of LORVAFEN_OWNERS))
                    End If
                    ' Nothing removes duplicates, so two link rows naming the same owner for one
                    ' depot put that owner in the list twice. The owner is read here, inside the
                    ' Using, while the context is still alive.
                    hpDepotOwners(odp.ODP_DEPOT_ID).add(odp.LORVAFEN_OWNERS)
                Next

                ' The outer table holds four values of different types, so the short string keys
                ' are the only contract between this method and its callers.
                Dim hash As New Hashtable
                hash.Add("lc", lcities)
                hash.Add("hi", hiCityPlant)
                hash.Add("ha", haPlantDepot)
                hash.Add("hp", hpDepotOwners)


                Return hash
            End Using
        Catch e As Exception
            Throw e
        End Try
    End Function

    ''' <summary>
    ''' Copies values from src into dst by matching property names through reflection, then returns
    ''' the same dst instance it was given, now changed. Although Private, it implements an
    ''' interface member, so callers reach it through an IServiceMain reference.
    ''' </summary>
    Private Function CopyObject(src As Object, dst As Object) As Object Implements IServiceMain.CopyObject
        ' Both property arrays are read once; the nested loops then compare every source property
        ' with every destination property.
        Dim propertySrc = src.GetType.GetProperties
        Dim propertyDst = dst.GetType.GetProperties
        For Each srcProp As Reflection.PropertyInfo In propertySrc
            ' Skips source properties whose type name contains "Collection", so a property typed
            ' ICollection(Of T), whose type name is "ICollection`1", is never copied.
            If srcProp.CanRead And Not srcProp.PropertyType.Name.Contains("Collection") Then
                For Each prp As Reflection.PropertyInfo In propertyDst
                    ' Only a destination property with the same name and a setter is a target;
                    ' source properties with no counterpart are ignored.
                    If srcProp.Name = prp.Name AndAlso prp.CanWrite Then
                        ' Any exception from reading the source or writing the destination is
                        ' swallowed, and that one property keeps its old value while copying
                        ' continues. For example, a String source copied into an Integer
                        ' destination of the same name fails here and is skipped.
                        Try
                            prp.SetValue(dst, srcProp.GetValue(src, Nothing), Nothing)
                        Catch errCast As Exception
                            'alguna ocasion no se podra escribir el valor
                        End Try

                    End If
                Next
            End If
        Next
        Return dst
    End Function


    ''' <summary>
    ''' Builds a fixed combo list in memory; the declared return type is Object, so callers cast it
    ''' back to List(Of ComboItemDto).
    ''' </summary>
    Public Function QueryYearList() As Object Implements IServiceMain.QueryYearList
        Dim lst As New List(Of ComboItemDto)
        ' The first entry carries a Nothing value with "-" as its label, standing for no year
        ' chosen.
        lst.Add(New ComboItemDto(Nothing, "-"))
        ' Each year uses the same text as value and label. The range is fixed at 2010 through
        ' 2020, so offering another year means adding a line here.
        lst.Add(New ComboItemDto("2010", "2010"))
        lst.Add(New ComboItemDto("2011", "2011"))
        lst.Add(New ComboItemDto("2012", "2012"))
        lst.Add(New ComboItemDto("2013", "2013"))
        lst.Add(New ComboItemDto("2014", "2014"))
        lst.Add(New ComboItemDto("2015", "2015"))
        lst.Add(New ComboItemDto("2016", "2016"))
        lst.Add(New ComboItemDto("2017", "2017"))
        lst.Add(New ComboItemDto("2018", "2018"))
        lst.Add(New ComboItemDto("2019", "2019"))
        lst.Add(New ComboItemDto("2020", "2020"))

        Return lst
    End Function

    'VIN_INVT_EXPIRING_ITEMS
    Public Function VinInvtExpiringItemsGetList(LpnCode As String, LpnOwnerId As System.Int64, LpntDepotId As System.Int64, LpiItemId As System.Int64, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpiExpiryDate As System.Nullable(Of DateTime), EmitMarginValue As System.Nullable(Of Decimal), DaysLeft As System.Nullable(Of Decimal), DaysLeftToOutbound As System.Nullable(Of Decimal)) As List(Of VIN_INVT_EXPIRING_ITEMS_VO1) Implements IServiceMain.VinInvtExpiringItemsGetList
        ' Each filter is handed to the DAO unchanged and in the same order; the nullable expiry
        ' date and the three nullable decimals let a caller leave those filters unset.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinInvtExpiringItemsDao(ctx)
                ' The Return inside Using hands back a List that already exists when the context
                ' is disposed on leaving the block.
                Return tao.GetList(LpnCode, LpnOwnerId, LpntDepotId, LpiItemId, MaiSku, MaiSku2, MaiDescription, LpiExpiryDate, EmitMarginValue, DaysLeft, DaysLeftToOutbound)
            End Using
        Catch ex As Exception
            ' Bare Throw rethrows the caught exception unchanged; the catch adds no handling of
            ' its own.
            Throw
        End Try
    End Function

    'VIN_ITEM_RECALL
    Public Function VinItemRecallGetList(TrlId As Long, TrlOwnerId As Long, TrlDepotId As Long, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpnId As Long, LpnCode As String, LpiLot As String, LpiExpiryDate As DateTime?, OrderType As String, TrlDocument As String, TrlDocument2 As String, TrlPurchaseOrder As String, TrlInvoice As String, TrlDateFrom As DateTime?, TrlDateTo As DateTime?, TrlQty As Long, TrlQtyPacking As Long, TrlPrice As Long, OboOrder2 As String, CstCode As String, TrlUser As String) As List(Of VIN_ITEM_RECALL_VO1) Implements IServiceMain.VinItemRecallGetList
        ' Returns typed rows for the recall report; VinItemRecallGetListDt takes the same 23
        ' arguments and passes them in the same order to the same DAO.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinItemRecallDao(ctx)
                Return tao.GetList(TrlId, TrlOwnerId, TrlDepotId, MaiSku, MaiSku2, MaiDescription, LpnId, LpnCode, LpiLot, LpiExpiryDate, OrderType, TrlDocument, TrlDocument2, TrlPurchaseOrder, TrlInvoice, TrlDateFrom, TrlDateTo, TrlQty, TrlQtyPacking, TrlPrice, OboOrder2, CstCode, TrlUser)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Returns the same recall query as a DataTable via GetListDt. A filter added to one of the two
    ''' recall methods has to be added to the other for both outputs to match.
    ''' </summary>
    Public Function VinItemRecallGetListDt(TrlId As Long, TrlOwnerId As Long, TrlDepotId As Long, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpnId As Long, LpnCode As String, LpiLot As String, LpiExpiryDate As DateTime?, OrderType As String, TrlDocument As String, TrlDocument2 As String, TrlPurchaseOrder As String, TrlInvoice As String, TrlDateFrom As DateTime?, TrlDateTo As DateTime?, TrlQty As Long, TrlQtyPacking As Long, TrlPrice As Long, OboOrder2 As String, CstCode As String, TrlUser As String) As DataTable Implements IServiceMain.VinItemRecallGetListDt
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinItemRecallDao(ctx)
                Return tao.GetListDt(TrlId, TrlOwnerId, TrlDepotId, MaiSku, MaiSku2, MaiDescription, LpnId, LpnCode, LpiLot, LpiExpiryDate, OrderType, TrlDocument, TrlDocument2, TrlPurchaseOrder, TrlInvoice, TrlDateFrom, TrlDateTo, TrlQty, TrlQtyPacking, TrlPrice, OboOrder2, CstCode, TrlUser)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VIN_TRACKING_QA_STATES
    Public Function VinTrackingQaStatesGetList(OwnerId As Long, DepotId As Long, TqsId As Long, TqsLpnCode As String, TqsMaiSku As String, TqsMaiDescription As String, TqsLpiLot As String, TqsLpiExpiryDate As Date, TqsOldQualityState As String, TqsNewQualityState As String, TqsCreatedBy As String, TqsCreatedOn As Date, TqsDateFrom As DateTime?, TqsDateTo As DateTime?) As List(Of VIN_TRACKING_QA_STATES_VO1) Implements IServiceMain.VinTrackingQaStatesGetList
        ' TqsLpiExpiryDate and TqsCreatedOn are plain Date, not nullable, so a caller cannot leave
        ' them unset; passing Nothing gives Date's default value, 1/1/0001. Only the from/to range
        ' is nullable.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinTrackingQaStatesDao(ctx)
                Return tao.GetList(OwnerId,DepotId, TqsId, TqsLpnCode, TqsMaiSku, TqsMaiDescription, TqsLpiLot, TqsLpiExpiryDate, TqsOldQualityState, TqsNewQualityState, TqsCreatedBy, TqsCreatedOn, TqsDateFrom, TqsDateTo)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VOB_BACKORDER
    Public Function VobBackOrderGetList(OboId As Long, OboOrder As String, CstName As String, StrName As String, MaiSku As String, MaiDescription As String, OolQty As Long, LpiQty As Long, LpiQtyAvailable As Long) As List(Of VOB_BACKORDER_VO1) Implements IServiceMain.VobBackOrderGetList
        ' Unlike most methods here, it takes no owner or depot id, so any such scoping is left to
        ' the DAO and the other filters.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VobBackOrderDao(ctx)
                Return tao.GetList(OboId, OboOrder, CstName, StrName, MaiSku, MaiDescription, OolQty, LpiQty, LpiQtyAvailable)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VIN_LPNITEMS_HISTORY
    Public Function VinLpnItemsHistoryGetList(LihOwnerId As Long, LihDepotId As Long, LihDateFrom As Date, LihDateTo As Date, LocationCount As Long, LpnCount As Long, SkuCount As Long, LpiQtySum As Long, MaiPriceSum As Long) As List(Of VIN_LPNITEMS_HISTORY_VO1) Implements IServiceMain.VinLpnItemsHistoryGetList
        ' The range bounds are plain Date and must always be supplied. The count and sum
        ' parameters are passed to the DAO as filter values like the others.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinLpnItemsHistoryDao(ctx)
                Return tao.GetList(LihOwnerId, LihDepotId, LihDateFrom, LihDateTo, LocationCount, LpnCount, SkuCount, LpiQtySum, MaiPriceSum)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VMT_TASKTIME_YEAR_ELAPSED
    Public Function LorvafenTaskTimeElapsedGetListYear(TyeOwnerId As Long, TyeDepotId As Long, TyeDate As String, TyeTypeId As Long, UsrName As String) As List(Of VMT_TASKTIME_YEAR_ELAPSED_VO1) Implements IServiceMain.LorvafenTaskTimeElapsedGetListYear
        ' TyeDate is a String rather than a date, so the DAO decides how to read it.
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenTaskTimeElapsedDao(ctx)
                Return tao.GetListYear(TyeOwnerId, TyeDepotId, TyeDate, TyeTypeId, UsrName)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VMT_TASK_TYPES
    Public Function LorvafenTaskTimeElapsedGetListTaskType() As List(Of VMT_TASK_TYPE_VO1) Implements IServiceMain.LorvafenTaskTimeElapsedGetListTaskType
        ' Uses the same DAO class as the yearly query but on its own context, since every call
        ' creates a new one.
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenTaskTimeElapsedDao(ctx)
                Return tao.GetListTaskType()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VMT_TRAFFIC_CONTROL
    Public Function TrafficControlGetList(CrrOwnerId As System.Int64, CrrName As System.String, TrkName As System.String, TtcPLate As System.String, DateFrom As System.Nullable(Of DateTime), DateTo As System.Nullable(Of DateTime), TtcCheckIn As DateTime, TtcCheckOut As DateTime, TtcState As String) As List(Of VMT_TRAFFIC_CONTROL_VO1) Implements IServiceMain.TrafficControlGetList
        ' DateFrom and DateTo may be left unset, but TtcCheckIn and TtcCheckOut are plain DateTime
        ' and always carry a value.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VmtTrafficControlDao(ctx)
                Return tao.GetList(CrrOwnerId, CrrName, TrkName, TtcPLate, DateFrom, DateTo, TtcCheckIn, TtcCheckOut, TtcState)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VOB_OUTBOUND_ORDERLINES
    Public Function MaquilaOrdersGetList(OwnerId As Long, Sku As String, Description As String, Ref1 As String, Ref2 As String, Notes As String) As List(Of VOB_OUTBOUND_ORDERLINES_VO5) Implements IServiceMain.MaquilaOrdersGetList
        ' Owner id plus five text filters, passed in order to MaquilaOrdersDao; the result type is
        ' VOB_OUTBOUND_ORDERLINES_VO5.
        Try
            Using ctx As New ReportsContext
                Dim tao As New MaquilaOrdersDao(ctx)
                Return tao.GetList(OwnerId, Sku, Description, Ref1, Ref2, Notes)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'tIN_LPN_SETTINGSLINES
    Public Function TinLpnSettingsLinesGetList(OwnerId As Long, DepotId As Long, LslSettingsLinesId As Long, LslLocation As System.String, LslLpnCode As System.String, LslMaiSku As System.String, LslLot As System.String) As List(Of VIN_LPN_SETTINGSLINES_VO1) Implements IServiceMain.TinLpnSettingsLinesGetList
        ' Location, LPN code, SKU and lot are text filters alongside the owner, depot and
        ' settings-line ids.
        Try
            Using ctx As New ReportsContext
                Dim tao As New TinLpnSettingsLinesDao(ctx)
                Return tao.GetList(OwnerId,DepotId, LslSettingsLinesId, LslLocation, LslLpnCode, LslMaiSku, LslLot)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' In-memory combo for the settings-line state: Nothing with "-" means no filter, and "PE" and
    ''' "CO" are the codes sent back as values, with Spanish labels shown to the user.
    ''' </summary>
    Public Function TinLpnSettingsLinesCmbListState() As Object Implements IServiceMain.TinLpnSettingsLinesCmbListState
        Dim lst As New List(Of ComboItemDto)
        lst.Add(New ComboItemDto(Nothing, "-"))
        lst.Add(New ComboItemDto("PE", "Pendiente"))
        lst.Add(New ComboItemDto("CO", "Cerrado"))

        Return lst
    End Function

    'VMT_ITEM_PRICING_LINES
    Public Function LorvafenItemPricingLinesGetList(OwnerId As Long, DepotId As Long, ItplId As System.Int64, ItplItemSku As System.String, ItplItemDescription As System.String) As List(Of VMT_ITEM_PRICING_LINES_VO1) Implements IServiceMain.LorvafenItemPricingLinesGetList
        ' Owner and depot scope the pricing lines; ItplId and the SKU and description text narrow
        ' them further.
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenItemPricingLinesDao(ctx)
                Return tao.GetList(OwnerId,DepotId, ItplId, ItplItemSku, ItplItemDescription)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VOB_PACKING_LIST_CXS
    Public Function VobPackingListCxsGetList(OboCstId As String, OboTrackingNumber As String, OboInvoice As String) As List(Of VOB_PACKING_LIST_CXS_VO1) Implements IServiceMain.VobPackingListCxsGetList
        ' OboCstId is a String here, though other methods take ids as Long.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VobPackingListCxsDao(ctx)
                Return tao.GetList(OboCstId, OboTrackingNumber, OboInvoice)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Skip and Take page the rows in the order set by SortExpression. For example, Skip 40 with
    ''' Take 20 gives the third page of twenty. LorvafenCustomerGetListCount takes the same filters and
    ''' supplies the total for the pager.
    ''' </summary>
    Public Function LorvafenCustomerGetList(OwnerId As System.Int64, CstUid As System.String, CstName As System.String, CstContact As System.String, CstCode As System.String, Skip As System.Int64, Take As System.Int64, SortExpression As System.String) As System.Collections.Generic.List(Of VMT_CUSTOMERS_VO1) Implements IServiceMain.LorvafenCustomerGetList
        ' Skip, Take and SortExpression reach the DAO unchanged, so their validation, if any, is
        ' the DAO's.
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenCustomerDao(ctx)
                Return tao.GetList(OwnerId, CstUid, CstName, CstContact, CstCode, Skip, Take, SortExpression)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Same filters as LorvafenCustomerGetList without paging or sort. Both must change together or the
    ''' total stops matching the rows being paged.
    ''' </summary>
    Public Function LorvafenCustomerGetListCount(OwnerId As System.Int64, CstUid As System.String, CstName As System.String, CstContact As System.String, CstCode As System.String) As Long Implements IServiceMain.LorvafenCustomerGetListCount
        ' Opens its own context, separate from the one used by the paging call, so rows changed
        ' between the two calls can make the total differ from the rows listed.
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenCustomerDao(ctx)
                Return tao.GetListCount(OwnerId, CstUid, CstName, CstContact, CstCode)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Returns one page as a DataTable. p_count_rows is ByRef and passed straight through, so the
    ''' caller sees any value the DAO assigns to it, which lets one call return both a page and a
    ''' row count. The date filters arrive as strings.
    ''' </summary>
    Public Function LorvafenTaskGetQueryString(p_owner_id As Long, p_depot_id As Long, p_tsk_id As Long, p_tasktype_id As Long, p_username As String, p_date_from As String, p_date_to As String, p_state As String, ByRef p_count_rows As Long, p_sort_expression As String, p_skip As Long, p_take As Long) As System.Data.DataTable Implements IServiceMain.LorvafenTaskGetQueryString
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenTaskDao(ctx)
                Return tao.GetQueryString(p_owner_id, p_depot_id, p_tsk_id, p_tasktype_id, p_username, p_date_from, p_date_to, p_state, p_count_rows, p_sort_expression, p_skip, p_take)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Gives the same VMT_TASK_TYPE_VO1 rows type as LorvafenTaskTimeElapsedGetListTaskType but
    ''' comes from LorvafenTaskTypeDao.GetCList.
    ''' </summary>
    Public Function LorvafenTaskTypesGetCList() As List(Of VMT_TASK_TYPE_VO1) Implements IServiceMain.LorvafenTaskTypesGetCList
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenTaskTypeDao(ctx)
                Return tao.GetCList()
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'VIN_INVENTORY_PROVISIONING
    Public Function VinInventoryProvisioningGetList(OwnerId As Long, DepotId As Long, Sku As System.String, Sku2 As System.String, Type As System.Int64) As List(Of VIN_INVENTORY_PROVISIONING_VO1) Implements IServiceMain.VinInventoryProvisioningGetList
        ' Type is an Int64 code passed through unchanged together with owner, depot and both SKU
        ' filters.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinInventoryProvisioningDao(ctx)
                Return tao.GetList(OwnerId,DepotId, Sku, Sku2, Type)
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function VmtItemTypesGetListCmbType(OwnerId As System.Int64) As System.Collections.Generic.List(Of VMT_ITEM_TYPES_VO1) Implements IServiceMain.VmtItemTypesGetListCmbType
        ' Only the owner id scopes the item types offered in the combo.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VmtItemsTypesDao(ctx)
                Return tao.GetListCmbType(OwnerId)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function VinStockMaxMinGetList(OwnerId As Long, DepotId As Long, Sku As String, Sku2 As String, Description As String, TypeMaterial As Long, StockMax As String, StockMin As String) As List(Of VIN_STOCK_MAXMIN_VO1) Implements IServiceMain.VinStockMaxMinGetList
        ' StockMax and StockMin are strings, so the DAO decides how they are compared.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinStockMaxMinDao(ctx)
                Return tao.GetList(OwnerId,DepotId, Sku, Sku2, Description, TypeMaterial, StockMax, StockMin)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function TibInboundContainersGetList(Order As System.String, Invoice As System.String, Container As System.String, DateFrom As System.Nullable(Of DateTime), DateTo As System.Nullable(Of DateTime)) As List(Of TIB_INBOUND_CONTAINERS_VO1) Implements IServiceMain.TibInboundContainersGetList
        ' Takes no owner or depot; the order, invoice and container text plus an optional date
        ' range are the only filters.
        Try
            Using ctx As New ReportsContext
                Dim tao As New TibInboundContainersDao(ctx)
                Return tao.GetList(Order, Invoice, Container, DateFrom, DateTo)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function VinLpnItemsVo6GetList(OwnerId As Long, DepotId As Long, Sku As String, IttName As String, ItcName As String) As List(Of VIN_LPNITEMS_VO6) Implements IServiceMain.VinLpnItemsVo6GetList
        ' Same owner, depot and SKU filters as other item queries, plus type and category names,
        ' read through GetListVo6.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinLpnItemsDao(ctx)
                Return tao.GetListVo6(OwnerId,DepotId, Sku, IttName, ItcName)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function VinLpnItemsHistoryVO2GetList(OwnerId As Long, DepotId As Long, DateFrom As System.DateTime) As List(Of VIN_LPNITEMS_HISTORY_VO2) Implements IServiceMain.VinLpnItemsHistoryVO2GetList
        ' Only a start date is given; the DAO decides the end of the range.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VinLpnItemsHistoryDao(ctx)
                Return tao.GetListVO2(OwnerId, DepotId, DateFrom)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'VOB_OUTBOUND_PACKINGSLIP
    Public Function VobOutBoundPackingSlipVo2(OwnerId As Long, DepotId As Long, DateFrom As DateTime, DateTo As DateTime, Skip As Long, Take As Long, SortExpression As String) As List(Of VOB_OUTBOUND_PACKINGSLIP_VO2_vob) Implements IServiceMain.VobOutBoundPackingSlipVo2
        ' Opens the context's connection before building the DAO and then passes that open
        ' connection to GetListVo2 along with the paging and sort arguments. Under Entity
        ' Framework a connection opened by the caller stays open across the DAO's commands until
        ' it is closed or the context is disposed.
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VobOutboundPackingSlipDao(ctx)
                Return tao.GetListVo2(OwnerId, DepotId, DateFrom, DateTo, ctx.Database.Connection, Skip, Take, SortExpression)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Total for VobOutBoundPackingSlipVo2; it must keep the same four filters as the paged call
    ''' for the pager's count to match the pages.
    ''' </summary>
    Public Function VobOutBoundPackingSlipVo2Count(OwnerId As Long, DepotId As Long, DateFrom As DateTime, DateTo As DateTime) As Long Implements IServiceMain.VobOutBoundPackingSlipVo2Count
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VobOutboundPackingSlipDao(ctx)
                Return tao.GetListVo2Count(OwnerId, DepotId, DateFrom, DateTo, ctx.Database.Connection)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function
    'version_31
    Public Function VobOutBoundPackingSlipVo2_Vob(OwnerId As Long, DepotId As Long, DateFrom As DateTime, DateTo As DateTime) As List(Of VOB_OUTBOUND_PACKINGSLIP_VO2_vob) Implements IServiceMain.VobOutBoundPackingSlipVo2_Vob
        ' Same filters and row type as VobOutBoundPackingSlipVo2 but no Skip, Take or sort, so it
        ' returns every matching row in one list.
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VobOutboundPackingSlipDao(ctx)
                Return tao.GetListVo2_vob(OwnerId, DepotId, DateFrom, DateTo, ctx.Database.Connection)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function


    'vmt_item_uoms
    Public Function VmtItemsUomsVo2(OwnerId As Long, TxtSku As String, Skip As Long, Take As Long, SortExpression As String) As List(Of VMT_ITEM_UOMS_V02) Implements IServiceMain.VmtItemsUomsVo2
        ' Opens the connection but, unlike the packing-slip calls, does not pass it to the DAO,
        ' which works through the context it was built with.
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VmtItemsUomsDao(ctx)
                Return tao.GetListVo2(OwnerId, TxtSku, Skip, Take, SortExpression)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Count partner of VmtItemsUomsVo2 with the same owner and SKU filters.
    ''' </summary>
    Public Function VmtItemsUomsVo2Count(OwnerId As Long, TxtSku As String) As Long Implements IServiceMain.VmtItemsUomsVo2Count
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VmtItemsUomsDao(ctx)
                Return tao.GetListCountVo2(OwnerId, TxtSku)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'Vob_OUTBOUNDORDERS_PLANNING
    Public Function VobOutboundOrdersPlanningV01(OwnerID As Long, DepotId As Long, TxtSku As String, TxtOboId As Long?, TxtOrder As String, TxtOrder2 As String, TxtInvoice As String, CmbState As String, CmbOutboundType As String, DateStart As System.Nullable(Of DateTime), DateEnd As System.Nullable(Of DateTime), Skip As Long, Take As Long, SortExpression As String) As List(Of VOB_OUTBOUNDORDERS_PLANNING_VO1) Implements IServiceMain.VobOutboundOrdersPlanningV01
        ' TxtOboId is a nullable Long, so the order id can be left unset like the two nullable
        ' dates. Skip, Take and SortExpression select one page.
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VobOutboundOrdersPlanningDao(ctx)
                Return tao.GetList(OwnerID, DepotId, TxtSku, TxtOboId, TxtOrder, TxtOrder2, TxtInvoice, CmbState, CmbOutboundType, DateStart, DateEnd, Skip, Take, SortExpression)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Takes exactly the filters of VobOutboundOrdersPlanningV01 minus paging and sort; the two
    ''' signatures have to change together.
    ''' </summary>
    Public Function VobOutboundOrdersPlanningV01Count(OwnerID As Long, DepotId As Long, TxtSku As String, TxtOboId As Long?, TxtOrder As String, TxtOrder2 As String, TxtInvoice As String, CmbState As String, CmbOutboundType As String, DateStart As System.Nullable(Of DateTime), DateEnd As System.Nullable(Of DateTime)) As Long Implements IServiceMain.VobOutboundOrdersPlanningV01Count
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VobOutboundOrdersPlanningDao(ctx)
                Return tao.GetListCount(OwnerID, DepotId, TxtSku, TxtOboId, TxtOrder, TxtOrder2, TxtInvoice, CmbState, CmbOutboundType, DateStart, DateEnd)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'LORVAFEN_OUTBOUND_TYPES
    Public Function LorvafenOutboundTypeGetCmbList() As List(Of LORVAFEN_OUTBOUND_TYPES) Implements IServiceMain.LorvafenOutboundTypeGetCmbList
        ' Returns entity objects, not view objects, and the context that loaded them is disposed
        ' before the caller receives them.
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenOutboundTypesDao(ctx)
                Return tao.OutboundTypesGetCmbList()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    'LORVAFEN_OUTBOUNDORDER_STATES
    Public Function LorvafenOutboundorderStatesGetCmbList() As List(Of LORVAFEN_OUTBOUNDORDER_STATES) Implements IServiceMain.LorvafenOutboundorderStatesGetCmbList
        Try
            Using ctx As New ReportsContext
                Dim tao As New LorvafenOutboundorderStatesDao(ctx)
                ' The states DAO's method is named OutboundTypesGetCmbList, yet the list it
                ' returns here is typed LORVAFEN_OUTBOUNDORDER_STATES.
                Return tao.OutboundTypesGetCmbList()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function


    'VIN_INBOUND_PACKINGSLIP
    Public Function VinInboundPackingslipVo4GetList(OwnerID As Long, DepotId As Long, TxtSku As String, TxtIboId As Long?, TxtOrder As String, TxtDocument As String, TxtDocument2 As String, DateStart As System.Nullable(Of DateTime), DateEnd As System.Nullable(Of DateTime), Skip As Long, Take As Long, SortExpression As String) As List(Of VIN_INBOUND_PACKINGSLIP_VO4) Implements IServiceMain.VinInboundPackingslipVo4GetList
        ' The inbound order id is nullable like the two dates; Skip, Take and SortExpression
        ' select one page of packing slips.
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VinInboundPackingslipDao(ctx)
                Return tao.GetList(OwnerID, DepotId, TxtSku, TxtIboId, TxtOrder, TxtDocument, TxtDocument2, DateStart, DateEnd, Skip, Take, SortExpression)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Count partner of VinInboundPackingslipVo4GetList, with the same nine filters in the same
    ''' order.
    ''' </summary>
    Public Function VinInboundPackingslipVo4GetListCount(OwnerID As Long, DepotId As Long, TxtSku As String, TxtIboId As Long?, TxtOrder As String, TxtDocument As String, TxtDocument2 As String, DateStart As System.Nullable(Of DateTime), DateEnd As System.Nullable(Of DateTime)) As Long Implements IServiceMain.VinInboundPackingslipVo4GetListCount
        Try
            Using ctx As New ReportsContext
                ctx.Database.Connection.Open()
                Dim tao As New VinInboundPackingslipDao(ctx)
                Return tao.GetListCount(OwnerID, DepotId, TxtSku, TxtIboId, TxtOrder, TxtDocument, TxtDocument2, DateStart, DateEnd)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

#Region " console_EDI "

    'VOB_OUTBOUND_PACKINGSLIP ' SW100 
    Public Function GetOrders_Edi_Factura(OwnerId As Long, DepotId As Long, p_date_from As DateTime, p_date_to As DateTime) As String Implements IServiceMain.GetOrders_Edi_Factura
        ' Returns a single String built by the DAO for the owner, depot and date range. Unlike the
        ' other packing-slip methods, it does not open the connection first.
        Try
            Using ctx As New ReportsContext
                Dim tao As New VobOutboundPackingSlipDao(ctx)
                Return tao.GetOrders_Edi_Factura(OwnerId, DepotId, p_date_from, p_date_to)
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
