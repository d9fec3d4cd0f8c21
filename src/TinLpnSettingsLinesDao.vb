Imports System.Data.Entity

Public Class TinLpnSettingsLinesDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Lines of one owner's inventory settings at one depot. The lines have no owner or depot, so
    ''' they are read through their settings document (LST_ID = LSL_LPNSETTING_ID).
    ''' LslSettingsLinesId is that document's id, 0 for any; an empty text matches every row.
    ''' </summary>
    Public Function GetList(OwnerId As Long, DepotId As Long, LslSettingsLinesId As Long, LslLocation As String, LslLpnCode As String, LslMaiSku As String, LslLot As String) As List(Of VIN_LPN_SETTINGSLINES_VO1)
        Return (From o In Context.VIN_LPN_SETTINGSLINES_VO1
                Join s In Context.VIN_LPN_SETTINGS_VO1 On o.LSL_LPNSETTING_ID Equals s.LST_ID
                Where s.LST_OWNER_ID = OwnerId AndAlso s.LST_DEPOT_ID = DepotId AndAlso
                      (o.LSL_LPNSETTING_ID = LslSettingsLinesId Or LslSettingsLinesId = 0) AndAlso
                      (o.LSL_LOCATION = LslLocation Or LslLocation = Nothing) AndAlso
                      (o.LSL_LPN_CODE = LslLpnCode Or LslLpnCode = Nothing) AndAlso
                      (o.LSL_ITEM_SKU = LslMaiSku Or LslMaiSku = Nothing) AndAlso
                      (o.LSL_ITEM_LOT = LslLot Or LslLot = Nothing)
                Select o).ToList
    End Function

End Class
