<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.InformesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterialesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterialesProximosAVencerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnidadesDeMedidaMaterialesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SAPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VobBackOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrackingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrackingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LpnItemsHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LpnItemsHistoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskTimeElapsedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskTimeYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrafficControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrafficControlToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LpnSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LpnSettingsLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemPricingLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemPricingLinesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackingListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackingListCxsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryProvisioningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryProvisioningToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockMaxMinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockMaxMinToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TibInboundContainersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TibInboundContainersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VinInboundPackingslipVo4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumenDeAlamcenamientoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumenDeAlmacenamientoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumenDeAlmacenamientoXFechaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformeDeDespachoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VobOutboundPackingSlipVo2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VobOutboundPackingSlipVo2GridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PedidosDeMaquilaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PedidosDeMaquilaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntregaPlaneaciónTransporteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.TsbUserName = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TsbLogout = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelInfo = New System.Windows.Forms.Panel()
        Me.LblDepotValue = New System.Windows.Forms.Label()
        Me.LblOwnerValue = New System.Windows.Forms.Label()
        Me.LblDepot = New System.Windows.Forms.Label()
        Me.LblOwner = New System.Windows.Forms.Label()
        Me.EntregaPlaneaciónTransporteVo1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.PanelInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InformesToolStripMenuItem, Me.ViewMenu, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'InformesToolStripMenuItem
        '
        Me.InformesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaterialesToolStripMenuItem, Me.SAPToolStripMenuItem, Me.BackOrderToolStripMenuItem, Me.TrackingToolStripMenuItem, Me.LpnItemsHistoryToolStripMenuItem, Me.TaskTimeElapsedToolStripMenuItem, Me.TrafficControlToolStripMenuItem, Me.LpnSettingsToolStripMenuItem, Me.ItemPricingLinesToolStripMenuItem, Me.PackingListToolStripMenuItem, Me.TaskToolStripMenuItem, Me.InventoryProvisioningToolStripMenuItem, Me.StockMaxMinToolStripMenuItem, Me.TibInboundContainersToolStripMenuItem, Me.VolumenDeAlamcenamientoToolStripMenuItem, Me.InformeDeDespachoToolStripMenuItem, Me.PedidosDeMaquilaToolStripMenuItem, Me.EntregaPlaneaciónTransporteToolStripMenuItem})
        Me.InformesToolStripMenuItem.Name = "InformesToolStripMenuItem"
        Me.InformesToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.InformesToolStripMenuItem.Text = "Informes"
        '
        'MaterialesToolStripMenuItem
        '
        Me.MaterialesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaterialesProximosAVencerToolStripMenuItem, Me.UnidadesDeMedidaMaterialesToolStripMenuItem})
        Me.MaterialesToolStripMenuItem.Name = "MaterialesToolStripMenuItem"
        Me.MaterialesToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.MaterialesToolStripMenuItem.Text = "Materiales"
        '
        'MaterialesProximosAVencerToolStripMenuItem
        '
        Me.MaterialesProximosAVencerToolStripMenuItem.Name = "MaterialesProximosAVencerToolStripMenuItem"
        Me.MaterialesProximosAVencerToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.MaterialesProximosAVencerToolStripMenuItem.Text = "Materiales proximos a vencer"
        '
        'UnidadesDeMedidaMaterialesToolStripMenuItem
        '
        Me.UnidadesDeMedidaMaterialesToolStripMenuItem.Name = "UnidadesDeMedidaMaterialesToolStripMenuItem"
        Me.UnidadesDeMedidaMaterialesToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.UnidadesDeMedidaMaterialesToolStripMenuItem.Text = "Unidades de medida Materiales"
        '
        'SAPToolStripMenuItem
        '
        Me.SAPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecallToolStripMenuItem})
        Me.SAPToolStripMenuItem.Name = "SAPToolStripMenuItem"
        Me.SAPToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SAPToolStripMenuItem.Text = "SAP"
        '
        'RecallToolStripMenuItem
        '
        Me.RecallToolStripMenuItem.Name = "RecallToolStripMenuItem"
        Me.RecallToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.RecallToolStripMenuItem.Text = "Recall"
        '
        'BackOrderToolStripMenuItem
        '
        Me.BackOrderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VobBackOrderToolStripMenuItem})
        Me.BackOrderToolStripMenuItem.Name = "BackOrderToolStripMenuItem"
        Me.BackOrderToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.BackOrderToolStripMenuItem.Text = "BackOrder"
        '
        'VobBackOrderToolStripMenuItem
        '
        Me.VobBackOrderToolStripMenuItem.Name = "VobBackOrderToolStripMenuItem"
        Me.VobBackOrderToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.VobBackOrderToolStripMenuItem.Text = "VobBackOrder"
        '
        'TrackingToolStripMenuItem
        '
        Me.TrackingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrackingToolStripMenuItem1})
        Me.TrackingToolStripMenuItem.Name = "TrackingToolStripMenuItem"
        Me.TrackingToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.TrackingToolStripMenuItem.Text = "Movimientos de calidad"
        '
        'TrackingToolStripMenuItem1
        '
        Me.TrackingToolStripMenuItem1.Name = "TrackingToolStripMenuItem1"
        Me.TrackingToolStripMenuItem1.Size = New System.Drawing.Size(119, 22)
        Me.TrackingToolStripMenuItem1.Text = "Tracking"
        '
        'LpnItemsHistoryToolStripMenuItem
        '
        Me.LpnItemsHistoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LpnItemsHistoryToolStripMenuItem1})
        Me.LpnItemsHistoryToolStripMenuItem.Name = "LpnItemsHistoryToolStripMenuItem"
        Me.LpnItemsHistoryToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.LpnItemsHistoryToolStripMenuItem.Text = "Quality transaction"
        '
        'LpnItemsHistoryToolStripMenuItem1
        '
        Me.LpnItemsHistoryToolStripMenuItem1.Name = "LpnItemsHistoryToolStripMenuItem1"
        Me.LpnItemsHistoryToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.LpnItemsHistoryToolStripMenuItem1.Text = "LpnItemsHistory"
        '
        'TaskTimeElapsedToolStripMenuItem
        '
        Me.TaskTimeElapsedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TaskTimeYearToolStripMenuItem})
        Me.TaskTimeElapsedToolStripMenuItem.Name = "TaskTimeElapsedToolStripMenuItem"
        Me.TaskTimeElapsedToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.TaskTimeElapsedToolStripMenuItem.Text = "TaskTimeElapsed"
        '
        'TaskTimeYearToolStripMenuItem
        '
        Me.TaskTimeYearToolStripMenuItem.Name = "TaskTimeYearToolStripMenuItem"
        Me.TaskTimeYearToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TaskTimeYearToolStripMenuItem.Text = "Task Time Year"
        '
        'TrafficControlToolStripMenuItem
        '
        Me.TrafficControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrafficControlToolStripMenuItem1})
        Me.TrafficControlToolStripMenuItem.Name = "TrafficControlToolStripMenuItem"
        Me.TrafficControlToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.TrafficControlToolStripMenuItem.Text = "TrafficControl"
        '
        'TrafficControlToolStripMenuItem1
        '
        Me.TrafficControlToolStripMenuItem1.Name = "TrafficControlToolStripMenuItem1"
        Me.TrafficControlToolStripMenuItem1.Size = New System.Drawing.Size(147, 22)
        Me.TrafficControlToolStripMenuItem1.Text = "TrafficControl"
        '
        'LpnSettingsToolStripMenuItem
        '
        Me.LpnSettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LpnSettingsLinesToolStripMenuItem})
        Me.LpnSettingsToolStripMenuItem.Name = "LpnSettingsToolStripMenuItem"
        Me.LpnSettingsToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.LpnSettingsToolStripMenuItem.Text = "LpnSettings"
        '
        'LpnSettingsLinesToolStripMenuItem
        '
        Me.LpnSettingsLinesToolStripMenuItem.Name = "LpnSettingsLinesToolStripMenuItem"
        Me.LpnSettingsLinesToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.LpnSettingsLinesToolStripMenuItem.Text = "LpnSettingsLines"
        '
        'ItemPricingLinesToolStripMenuItem
        '
        Me.ItemPricingLinesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemPricingLinesToolStripMenuItem1})
        Me.ItemPricingLinesToolStripMenuItem.Name = "ItemPricingLinesToolStripMenuItem"
        Me.ItemPricingLinesToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ItemPricingLinesToolStripMenuItem.Text = "ItemPricingLines"
        '
        'ItemPricingLinesToolStripMenuItem1
        '
        Me.ItemPricingLinesToolStripMenuItem1.Name = "ItemPricingLinesToolStripMenuItem1"
        Me.ItemPricingLinesToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.ItemPricingLinesToolStripMenuItem1.Text = "ItemPricingLines"
        '
        'PackingListToolStripMenuItem
        '
        Me.PackingListToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PackingListCxsToolStripMenuItem, Me.CustomerToolStripMenuItem})
        Me.PackingListToolStripMenuItem.Name = "PackingListToolStripMenuItem"
        Me.PackingListToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.PackingListToolStripMenuItem.Text = "PackingList"
        '
        'PackingListCxsToolStripMenuItem
        '
        Me.PackingListCxsToolStripMenuItem.Name = "PackingListCxsToolStripMenuItem"
        Me.PackingListCxsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PackingListCxsToolStripMenuItem.Text = "PackingListCxs"
        '
        'CustomerToolStripMenuItem
        '
        Me.CustomerToolStripMenuItem.Name = "CustomerToolStripMenuItem"
        Me.CustomerToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CustomerToolStripMenuItem.Text = "Customer"
        '
        'TaskToolStripMenuItem
        '
        Me.TaskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TaskToolStripMenuItem1})
        Me.TaskToolStripMenuItem.Name = "TaskToolStripMenuItem"
        Me.TaskToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.TaskToolStripMenuItem.Text = "Task"
        '
        'TaskToolStripMenuItem1
        '
        Me.TaskToolStripMenuItem1.Name = "TaskToolStripMenuItem1"
        Me.TaskToolStripMenuItem1.Size = New System.Drawing.Size(97, 22)
        Me.TaskToolStripMenuItem1.Text = "Task"
        '
        'InventoryProvisioningToolStripMenuItem
        '
        Me.InventoryProvisioningToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InventoryProvisioningToolStripMenuItem1})
        Me.InventoryProvisioningToolStripMenuItem.Name = "InventoryProvisioningToolStripMenuItem"
        Me.InventoryProvisioningToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.InventoryProvisioningToolStripMenuItem.Text = "Inventory Provisioning"
        '
        'InventoryProvisioningToolStripMenuItem1
        '
        Me.InventoryProvisioningToolStripMenuItem1.Name = "InventoryProvisioningToolStripMenuItem1"
        Me.InventoryProvisioningToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.InventoryProvisioningToolStripMenuItem1.Text = "Inventory Provisioning"
        '
        'StockMaxMinToolStripMenuItem
        '
        Me.StockMaxMinToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StockMaxMinToolStripMenuItem1})
        Me.StockMaxMinToolStripMenuItem.Name = "StockMaxMinToolStripMenuItem"
        Me.StockMaxMinToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.StockMaxMinToolStripMenuItem.Text = "StockMaxMin"
        '
        'StockMaxMinToolStripMenuItem1
        '
        Me.StockMaxMinToolStripMenuItem1.Name = "StockMaxMinToolStripMenuItem1"
        Me.StockMaxMinToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.StockMaxMinToolStripMenuItem1.Text = "StockMaxMin"
        '
        'TibInboundContainersToolStripMenuItem
        '
        Me.TibInboundContainersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TibInboundContainersToolStripMenuItem1, Me.VinInboundPackingslipVo4ToolStripMenuItem})
        Me.TibInboundContainersToolStripMenuItem.Name = "TibInboundContainersToolStripMenuItem"
        Me.TibInboundContainersToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.TibInboundContainersToolStripMenuItem.Text = "Contenedores Recibidos"
        '
        'TibInboundContainersToolStripMenuItem1
        '
        Me.TibInboundContainersToolStripMenuItem1.Name = "TibInboundContainersToolStripMenuItem1"
        Me.TibInboundContainersToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.TibInboundContainersToolStripMenuItem1.Text = "TibInboundContainers"
        '
        'VinInboundPackingslipVo4ToolStripMenuItem
        '
        Me.VinInboundPackingslipVo4ToolStripMenuItem.Name = "VinInboundPackingslipVo4ToolStripMenuItem"
        Me.VinInboundPackingslipVo4ToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.VinInboundPackingslipVo4ToolStripMenuItem.Text = "VinInboundPackingslipVo4"
        '
        'VolumenDeAlamcenamientoToolStripMenuItem
        '
        Me.VolumenDeAlamcenamientoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VolumenDeAlmacenamientoToolStripMenuItem, Me.VolumenDeAlmacenamientoXFechaToolStripMenuItem})
        Me.VolumenDeAlamcenamientoToolStripMenuItem.Name = "VolumenDeAlamcenamientoToolStripMenuItem"
        Me.VolumenDeAlamcenamientoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.VolumenDeAlamcenamientoToolStripMenuItem.Text = "Volumen de Alamcenamiento"
        '
        'VolumenDeAlmacenamientoToolStripMenuItem
        '
        Me.VolumenDeAlmacenamientoToolStripMenuItem.Name = "VolumenDeAlmacenamientoToolStripMenuItem"
        Me.VolumenDeAlmacenamientoToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.VolumenDeAlmacenamientoToolStripMenuItem.Text = "Volumen de Almacenamiento"
        '
        'VolumenDeAlmacenamientoXFechaToolStripMenuItem
        '
        Me.VolumenDeAlmacenamientoXFechaToolStripMenuItem.Name = "VolumenDeAlmacenamientoXFechaToolStripMenuItem"
        Me.VolumenDeAlmacenamientoXFechaToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.VolumenDeAlmacenamientoXFechaToolStripMenuItem.Text = "Volumen de Almacenamiento X Fecha"
        '
        'InformeDeDespachoToolStripMenuItem
        '
        Me.InformeDeDespachoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VobOutboundPackingSlipVo2ToolStripMenuItem, Me.VobOutboundPackingSlipVo2GridToolStripMenuItem})
        Me.InformeDeDespachoToolStripMenuItem.Name = "InformeDeDespachoToolStripMenuItem"
        Me.InformeDeDespachoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.InformeDeDespachoToolStripMenuItem.Text = "Informe de Despacho"
        '
        'VobOutboundPackingSlipVo2ToolStripMenuItem
        '
        Me.VobOutboundPackingSlipVo2ToolStripMenuItem.Name = "VobOutboundPackingSlipVo2ToolStripMenuItem"
        Me.VobOutboundPackingSlipVo2ToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.VobOutboundPackingSlipVo2ToolStripMenuItem.Text = "VobOutboundPackingSlipVo2"
        '
        'VobOutboundPackingSlipVo2GridToolStripMenuItem
        '
        Me.VobOutboundPackingSlipVo2GridToolStripMenuItem.Name = "VobOutboundPackingSlipVo2GridToolStripMenuItem"
        Me.VobOutboundPackingSlipVo2GridToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.VobOutboundPackingSlipVo2GridToolStripMenuItem.Text = "VobOutboundPackingSlipVo2_Grid"
        '
        'PedidosDeMaquilaToolStripMenuItem
        '
        Me.PedidosDeMaquilaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PedidosDeMaquilaToolStripMenuItem1})
        Me.PedidosDeMaquilaToolStripMenuItem.Name = "PedidosDeMaquilaToolStripMenuItem"
        Me.PedidosDeMaquilaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.PedidosDeMaquilaToolStripMenuItem.Text = "Pedidos de Maquila"
        '
        'PedidosDeMaquilaToolStripMenuItem1
        '
        Me.PedidosDeMaquilaToolStripMenuItem1.Name = "PedidosDeMaquilaToolStripMenuItem1"
        Me.PedidosDeMaquilaToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.PedidosDeMaquilaToolStripMenuItem1.Text = "Pedidos de Maquila"
        '
        'EntregaPlaneaciónTransporteToolStripMenuItem
        '
        Me.EntregaPlaneaciónTransporteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntregaPlaneaciónTransporteVo1ToolStripMenuItem, Me.EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem})
        Me.EntregaPlaneaciónTransporteToolStripMenuItem.Name = "EntregaPlaneaciónTransporteToolStripMenuItem"
        Me.EntregaPlaneaciónTransporteToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.EntregaPlaneaciónTransporteToolStripMenuItem.Text = "Entrega Planeación Transporte"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(35, 20)
        Me.ViewMenu.Text = "&Ver"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ToolBarToolStripMenuItem.Text = "&Barra de herramientas"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.StatusBarToolStripMenuItem.Text = "&Barra de estado"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(90, 20)
        Me.ToolsMenu.Text = "&Herramientas"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.OptionsToolStripMenuItem.Text = "&Opciones"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(66, 20)
        Me.WindowsMenu.Text = "&Ventanas"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.NewWindowToolStripMenuItem.Text = "&Nueva ventana"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascada"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Mosaico &vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Mosaico &horizontal"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&errar todo"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "&Organizar iconos"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(53, 20)
        Me.HelpMenu.Text = "Ay&uda"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contenido"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.IndexToolStripMenuItem.Text = "&Índice"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SearchToolStripMenuItem.Text = "&Buscar"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(173, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AboutToolStripMenuItem.Text = "&Acerca de..."
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(42, 17)
        Me.ToolStripStatusLabel.Text = "Estado"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsbUserName})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip.TabIndex = 15
        Me.ToolStrip.Text = "ToolStrip"
        '
        'TsbUserName
        '
        Me.TsbUserName.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TsbUserName.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsbLogout})
        Me.TsbUserName.Image = CType(resources.GetObject("TsbUserName.Image"), System.Drawing.Image)
        Me.TsbUserName.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TsbUserName.Name = "TsbUserName"
        Me.TsbUserName.Size = New System.Drawing.Size(97, 22)
        Me.TsbUserName.Text = "USERNAME"
        '
        'TsbLogout
        '
        Me.TsbLogout.Image = CType(resources.GetObject("TsbLogout.Image"), System.Drawing.Image)
        Me.TsbLogout.Name = "TsbLogout"
        Me.TsbLogout.Size = New System.Drawing.Size(121, 22)
        Me.TsbLogout.Text = "LOGOUT"
        '
        'PanelInfo
        '
        Me.PanelInfo.BackColor = System.Drawing.SystemColors.Control
        Me.PanelInfo.Controls.Add(Me.LblDepotValue)
        Me.PanelInfo.Controls.Add(Me.LblOwnerValue)
        Me.PanelInfo.Controls.Add(Me.LblDepot)
        Me.PanelInfo.Controls.Add(Me.LblOwner)
        Me.PanelInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelInfo.Location = New System.Drawing.Point(0, 472)
        Me.PanelInfo.Name = "PanelInfo"
        Me.PanelInfo.Size = New System.Drawing.Size(784, 68)
        Me.PanelInfo.TabIndex = 16
        '
        'LblDepotValue
        '
        Me.LblDepotValue.AutoSize = True
        Me.LblDepotValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDepotValue.ForeColor = System.Drawing.Color.Black
        Me.LblDepotValue.Location = New System.Drawing.Point(108, 28)
        Me.LblDepotValue.Name = "LblDepotValue"
        Me.LblDepotValue.Size = New System.Drawing.Size(96, 13)
        Me.LblDepotValue.TabIndex = 3
        Me.LblDepotValue.Text = "DEPOT_VALUE"
        '
        'LblOwnerValue
        '
        Me.LblOwnerValue.AutoSize = True
        Me.LblOwnerValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOwnerValue.ForeColor = System.Drawing.Color.Black
        Me.LblOwnerValue.Location = New System.Drawing.Point(108, 46)
        Me.LblOwnerValue.Name = "LblOwnerValue"
        Me.LblOwnerValue.Size = New System.Drawing.Size(101, 13)
        Me.LblOwnerValue.TabIndex = 2
        Me.LblOwnerValue.Text = "OWNER_VALUE"
        '
        'LblDepot
        '
        Me.LblDepot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDepot.ForeColor = System.Drawing.Color.Black
        Me.LblDepot.Location = New System.Drawing.Point(12, 28)
        Me.LblDepot.Name = "LblDepot"
        Me.LblDepot.Size = New System.Drawing.Size(90, 13)
        Me.LblDepot.TabIndex = 1
        Me.LblDepot.Text = "DEPOT"
        Me.LblDepot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOwner
        '
        Me.LblOwner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOwner.ForeColor = System.Drawing.Color.Black
        Me.LblOwner.Location = New System.Drawing.Point(12, 46)
        Me.LblOwner.Name = "LblOwner"
        Me.LblOwner.Size = New System.Drawing.Size(90, 13)
        Me.LblOwner.TabIndex = 0
        Me.LblOwner.Text = "OWNER"
        Me.LblOwner.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EntregaPlaneaciónTransporteVo1ToolStripMenuItem
        '
        Me.EntregaPlaneaciónTransporteVo1ToolStripMenuItem.Name = "EntregaPlaneaciónTransporteVo1ToolStripMenuItem"
        Me.EntregaPlaneaciónTransporteVo1ToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.EntregaPlaneaciónTransporteVo1ToolStripMenuItem.Text = "Entrega Planeación transporte Vo1"
        '
        'EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem
        '
        Me.EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem.Name = "EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem"
        Me.EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem.Text = "Entrega Planeación transporte Vo1 Informe"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.PanelInfo)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainForm"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.PanelInfo.ResumeLayout(False)
        Me.PanelInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents TsbUserName As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TsbLogout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelInfo As System.Windows.Forms.Panel
    Friend WithEvents LblDepotValue As System.Windows.Forms.Label
    Friend WithEvents LblOwnerValue As System.Windows.Forms.Label
    Friend WithEvents LblDepot As System.Windows.Forms.Label
    Friend WithEvents LblOwner As System.Windows.Forms.Label
    Friend WithEvents InformesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaterialesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaterialesProximosAVencerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SAPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrackingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrackingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VobBackOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LpnItemsHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LpnItemsHistoryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskTimeElapsedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskTimeYearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrafficControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrafficControlToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LpnSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LpnSettingsLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemPricingLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemPricingLinesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackingListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackingListCxsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryProvisioningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryProvisioningToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockMaxMinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockMaxMinToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TibInboundContainersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TibInboundContainersToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolumenDeAlamcenamientoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VolumenDeAlmacenamientoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VolumenDeAlmacenamientoXFechaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformeDeDespachoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VobOutboundPackingSlipVo2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VobOutboundPackingSlipVo2GridToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PedidosDeMaquilaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PedidosDeMaquilaToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents UnidadesDeMedidaMaterialesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EntregaPlaneaciónTransporteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EntregaPlaneaciónTransporteVo1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VinInboundPackingslipVo4ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem As ToolStripMenuItem
End Class
