' Two plain data classes whose public properties only carry values, with no behavior. Anything
' that fills or reads them sets and gets each property directly. The Long, Date and Decimal
' properties default to zero or the minimum date when never set. Only the properties declared with
' a question mark can hold Nothing.
#Region "VIN_INBOUND_PACKINGSLIP_VO4"
Public Class VIN_INBOUND_PACKINGSLIP_VO4	
#Region "Propiedades"
       Public Property TPS_OWNER_ID As Long		
       Public Property TPS_DEPOT_ID As Long		
       Public Property IBO_ID As Long				
       Public Property IBO_ORDER As String			
       Public Property PRV_NAME As String			
       Public Property IBT_DESCRIPTION As String	
       Public Property TPS_DATE As Date			
       Public Property IOS_DESCRIPTION As String	
       Public Property TPS_ID As Long				
       Public Property TPS_DOCUMENT As String		
       Public Property TPS_DOCUMENT2 As String		
       Public Property MAI_SKU As String			
       Public Property MAI_DESCRIPTION As String	
       Public Property ITT_DESCRIPTION As String	
       Public Property ITC_DESCRIPTION As String	
       Public Property TTC_PLATE As String			
       Public Property TRK_NAME As String			
       Public Property CRR_NAME As String			
       Public Property IOL_QTY As Decimal			
       Public Property PSL_QTY_PR As Decimal			
       ''' <summary>
       ''' Nullable, unlike IOL_QTY and PSL_QTY_PR above, so an absent remaining quantity stays
       ''' Nothing instead of reading as zero.
       ''' </summary>
       Public Property IOL_QTY_REMAINING As Decimal? 
       ''' <summary>
       ''' Nullable for the same reason: a missing price is kept apart from a price of zero.
       ''' </summary>
       Public Property IOL_PRICETAX As Decimal?		
#End Region
End Class
#End Region
#Region "VIN_INVENTORY_PROVISIONING_VO1"
Public Class VIN_INVENTORY_PROVISIONING_VO1	
#Region "Propiedades"
       Public Property LPN_OWNER_ID As Long		
       Public Property LPN_DEPOT_ID As Long		
       Public Property MAI_SKU As String			
       Public Property MAI_SKU2 As String			
       Public Property MAI_DESCRIPTION As String				
       Public Property MAI_ITEMTYPE_ID As Long	
       Public Property ITT_DESCRIPTION As String	
       ''' <summary>
       ''' Both stock limits are nullable, so an item with no minimum or maximum is distinguishable
       ''' from a limit of 0.
       ''' </summary>
       Public Property MAI_STOCK_MIN As Long?			
       Public Property MAI_STOCK_MAX As Long?			
       ''' <summary>
       ''' Nullable, so a missing quantity stays Nothing rather than defaulting to 0.
       ''' </summary>
       Public Property LPI_QTY As Decimal?		
#End Region
End Class
#End Region
