Imports Microsoft.Reporting.WinForms

' Five report screens: each is opened for the sample owner and depot, given a filter and searched;
' the rows the report viewer received as "DataSet1" must be the sample rows that filter and the context select.
Public Class ReportScreenTests

    ''' <summary>Shows the form, clicks its search button and returns the rows handed to the report viewer.</summary>
    Private Shared Function SearchRows(Of T)(form As Form, search As Button, viewer As ReportViewer) As List(Of T)
        form.Show()
        search.PerformClick()
        Return CType(viewer.LocalReport.DataSources.Single(Function(d) d.Name = "DataSet1").Value, List(Of T))
    End Function

    <Fact>
    Public Sub BackOrderFiltersByOrderId()
        Using form As New VobBackOrderForm(SampleContext())
            form.TxtOboId.Text = "3002"
            Dim rows = SearchRows(Of VOB_BACKORDER_VO1)(form, form.BtnSearch, form.ReportViewer1)
            Assert.Equal(2, rows.Count)
            Assert.All(rows, Sub(r) Assert.Equal(3002L, r.OBO_ID))
        End Using
    End Sub

    <Fact>
    Public Sub ItemPricingShowsOwnDepotLinesOfSku()
        Using form As New QueryLorvafenItemPricingForm(SampleContext())
            form.TxtSku.Text = "100001"
            Dim rows = SearchRows(Of VMT_ITEM_PRICING_LINES_VO1)(form, form.BtnSearch, form.ReportViewer1)
            ' Line 5 has the same SKU but belongs to a pricing document of depot 2.
            Assert.Equal({1L}, rows.Select(Function(r) r.ITPL_ID))
        End Using
    End Sub

    <Fact>
    Public Sub InboundContainersFilterByCheckedDateRange()
        Using form As New QueryTibInboundContainersForm(SampleContext())
            form.CkbInicio.Checked = True
            form.DtpInicio.Value = #12/1/2026 8:00:00 AM#
            form.DtpFinal.Value = #12/10/2026 8:00:00 AM#
            Dim rows = SearchRows(Of TIB_INBOUND_CONTAINERS_VO1)(form, form.BtnSearch, form.ReportViewer1)
            ' Whole days: from 1 Dec 00:00 through 10 Dec 15:30.
            Assert.Equal({3L, 5L}, rows.Select(Function(r) r.IOL_ID).OrderBy(Function(i) i))
            Assert.Equal("Contenedores recibidos", form.ReportViewer1.LocalReport.Parameters("TitleLbl"))
        End Using
    End Sub

    <Fact>
    Public Sub StorageVolumeShowsOwnDepotItemsOfCategory()
        Using form As New QueryVinLpnItemsVo6Form(SampleContext())
            form.TxtCategory.Text = "Granos y cereales"
            Dim rows = SearchRows(Of VIN_LPNITEMS_VO6)(form, form.BtnSearch, form.ReportViewer1)
            Assert.Equal({12L, 13L}, rows.Select(Function(r) r.MAI_ID).OrderBy(Function(i) i))
            Assert.All(rows, Sub(r) Assert.True(r.LPN_OWNER_ID = SampleOwnerId AndAlso r.LPN_DEPOT_ID = SampleDepotId))
        End Using
    End Sub

    <Fact>
    Public Sub MaquilaOrdersShowOwnLinesOfSkuInEveryDepot()
        Using form As New MaquilaOrdersForm(SampleContext())
            form.TxtSku.Text = "100001"
            Dim rows = SearchRows(Of VOB_OUTBOUND_ORDERLINES_VO5)(form, form.BtnSearch, form.ReportViewer1)
            Assert.Equal({3101L, 3103L}, rows.Select(Function(r) r.OBO_ID).OrderBy(Function(i) i))
            Assert.All(rows, Sub(r) Assert.True(r.OBO_OWNER_ID = SampleOwnerId AndAlso r.MAI_SKU = "100001"))
        End Using
    End Sub

End Class
