' Reporting form, derived from CCLForm, that loads one configuration connection string when
' created.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OracleClient
Public Class frmPickingPerformaceReport
    Inherits CCL.Core.CCLForm

    ''' <summary>
    ''' Runs during construction and throws if the ac_PROD entry is absent from configuration.
    ''' </summary>
    Dim Connection_string As String = System.Configuration.ConfigurationManager.ConnectionStrings("ac_PROD").ConnectionString

  
End Class
