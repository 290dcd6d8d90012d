Partial Class Main_Distribucion
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Distribucion))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnVentasEfectivo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegistroVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClienes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnComodato = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidacionVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnliquidacionComodato = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVendedores = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFormaPago = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnListaPrecios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoPrecio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoCambio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSerieDocumento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIngresoOC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParteEntrada = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiaIngreso = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiaRemision = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParteSalida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevoluciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrdenDistribucion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisLiquidacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnliquidacionCaja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCuentaCorriente = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDepositosGarantia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnControlActivos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferencia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegularizacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAdelantos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCheques = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReporteLiquidacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZonas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRutas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnModulos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisOD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContratos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidacionCajaDiario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProductos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVentasVendedor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingProducto = New DevExpress.XtraBars.BarCheckItem()
        Me.btnRankingCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrdenCompra = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBandejaAprobacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnComisiones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCambioClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecordVendedor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecordCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResumenIngreso = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCuentaCorrienteVendedor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContabilizarVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager()
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = CType(resources.GetObject("RibbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.ExpandCollapseItem.Name = ""
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnVentasEfectivo, Me.btnRegistroVentas, Me.btnClienes, Me.btnComodato, Me.btnLiquidacionVentas, Me.btnliquidacionComodato, Me.btnVendedores, Me.btnFormaPago, Me.BarButtonItem1, Me.BarStaticItem2, Me.btnListaPrecios, Me.btnTipoPrecio, Me.btnTipoCambio, Me.btnSerieDocumento, Me.btnIngresoOC, Me.btnParteEntrada, Me.btnGuiaIngreso, Me.btnGuiaRemision, Me.btnParteSalida, Me.btnDevoluciones, Me.btnOrdenDistribucion, Me.btnAnalisisLiquidacion, Me.btnliquidacionCaja, Me.btnCuentaCorriente, Me.btnDepositosGarantia, Me.btnControlActivos, Me.btnTransferencia, Me.btnRegularizacion, Me.btnAdelantos, Me.btnCheques, Me.btnReporteLiquidacion, Me.btnZonas, Me.btnRutas, Me.btnModulos, Me.btnAnalisisOD, Me.btnAnalisisStock, Me.btnStock, Me.btnAnalisisVentas, Me.btnContratos, Me.btnLiquidacionCajaDiario, Me.btnProductos, Me.btnVentasVendedor, Me.btnRankingProducto, Me.btnRankingCliente, Me.btnOrdenCompra, Me.btnBandejaAprobacion, Me.btnComisiones, Me.btnCambioClave, Me.btnRecordVendedor, Me.btnRecordCliente, Me.btnResumenIngreso, Me.btnCuentaCorrienteVendedor, Me.btnContabilizarVentas})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 184
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage4, Me.RibbonPage3, Me.RibbonPage2, Me.RibbonPage1, Me.RibbonPage5, Me.RibbonPage6})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1})
        Me.RibbonControl.Size = New System.Drawing.Size(942, 148)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'comboEmpresa
        '
        Me.comboEmpresa.Caption = " Empresa : "
        Me.comboEmpresa.Edit = Me.cbEmpresa
        Me.comboEmpresa.Glyph = My.Resources.Resources.accept
        Me.comboEmpresa.Id = 2
        Me.comboEmpresa.Name = "comboEmpresa"
        Me.comboEmpresa.Width = 200
        '
        'cbEmpresa
        '
        Me.cbEmpresa.AutoHeight = False
        Me.cbEmpresa.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEmpresa.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_empresa", "Codigo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "Empresa")})
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cbEmpresa.Name = "cbEmpresa"
        Me.cbEmpresa.NullText = "[Empresa]"
        Me.cbEmpresa.ShowHeader = False
        Me.cbEmpresa.ValueMember = "idempresa"
        '
        'gNombreUsuario
        '
        Me.gNombreUsuario.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.gNombreUsuario.Caption = "usuario"
        Me.gNombreUsuario.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.gNombreUsuario.EditValue = "TORBERIO ERP"
        Me.gNombreUsuario.Id = 6
        Me.gNombreUsuario.Name = "gNombreUsuario"
        Me.gNombreUsuario.Width = 100
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RepositoryItemMarqueeProgressBar1.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 250
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Cycle
        Me.RepositoryItemMarqueeProgressBar1.ShowTitle = True
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.Appearance.ForeColor = System.Drawing.Color.LightBlue
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Appearance.Options.UseForeColor = True
        Me.BarStaticItem1.Caption = "COMERCIAL"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnVentasEfectivo
        '
        Me.btnVentasEfectivo.Caption = "Resumen de Ventas"
        Me.btnVentasEfectivo.Id = 121
        Me.btnVentasEfectivo.LargeGlyph = My.Resources.Resources.folder_accept
        Me.btnVentasEfectivo.LargeWidth = 70
        Me.btnVentasEfectivo.Name = "btnVentasEfectivo"
        '
        'btnRegistroVentas
        '
        Me.btnRegistroVentas.Caption = "Registro de Ventas"
        Me.btnRegistroVentas.Id = 122
        Me.btnRegistroVentas.LargeGlyph = My.Resources.Resources.shopping_cart_accept
        Me.btnRegistroVentas.LargeWidth = 70
        Me.btnRegistroVentas.Name = "btnRegistroVentas"
        '
        'btnClienes
        '
        Me.btnClienes.Caption = "Clientes"
        Me.btnClienes.Id = 123
        Me.btnClienes.LargeGlyph = My.Resources.Resources.add_user1
        Me.btnClienes.LargeWidth = 70
        Me.btnClienes.Name = "btnClienes"
        '
        'btnComodato
        '
        Me.btnComodato.Caption = "Comodato"
        Me.btnComodato.Id = 124
        Me.btnComodato.LargeGlyph = My.Resources.Resources.attachment
        Me.btnComodato.LargeWidth = 70
        Me.btnComodato.Name = "btnComodato"
        '
        'btnLiquidacionVentas
        '
        Me.btnLiquidacionVentas.Caption = "Ventas"
        Me.btnLiquidacionVentas.Id = 125
        Me.btnLiquidacionVentas.LargeGlyph = My.Resources.Resources.note
        Me.btnLiquidacionVentas.LargeWidth = 70
        Me.btnLiquidacionVentas.Name = "btnLiquidacionVentas"
        '
        'btnliquidacionComodato
        '
        Me.btnliquidacionComodato.Caption = "Comodato"
        Me.btnliquidacionComodato.Id = 127
        Me.btnliquidacionComodato.LargeGlyph = My.Resources.Resources.note
        Me.btnliquidacionComodato.LargeWidth = 70
        Me.btnliquidacionComodato.Name = "btnliquidacionComodato"
        '
        'btnVendedores
        '
        Me.btnVendedores.Caption = "Vendedores"
        Me.btnVendedores.Glyph = My.Resources.Resources.green_button
        Me.btnVendedores.Id = 129
        Me.btnVendedores.Name = "btnVendedores"
        '
        'btnFormaPago
        '
        Me.btnFormaPago.Caption = "Formas de Pago"
        Me.btnFormaPago.Glyph = My.Resources.Resources.green_button
        Me.btnFormaPago.Id = 130
        Me.btnFormaPago.Name = "btnFormaPago"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 133
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem2.Id = 134
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnListaPrecios
        '
        Me.btnListaPrecios.Caption = "Lista de Precios"
        Me.btnListaPrecios.Id = 136
        Me.btnListaPrecios.LargeGlyph = My.Resources.Resources.book_accept
        Me.btnListaPrecios.LargeWidth = 70
        Me.btnListaPrecios.Name = "btnListaPrecios"
        '
        'btnTipoPrecio
        '
        Me.btnTipoPrecio.Caption = "Tipo de Precios"
        Me.btnTipoPrecio.Id = 137
        Me.btnTipoPrecio.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnTipoPrecio.LargeWidth = 70
        Me.btnTipoPrecio.Name = "btnTipoPrecio"
        '
        'btnTipoCambio
        '
        Me.btnTipoCambio.Caption = "Tipo de Cambio"
        Me.btnTipoCambio.Glyph = My.Resources.Resources.green_button
        Me.btnTipoCambio.Id = 138
        Me.btnTipoCambio.Name = "btnTipoCambio"
        '
        'btnSerieDocumento
        '
        Me.btnSerieDocumento.Caption = "Serie Documento"
        Me.btnSerieDocumento.Id = 139
        Me.btnSerieDocumento.LargeGlyph = My.Resources.Resources.edit_page
        Me.btnSerieDocumento.LargeWidth = 70
        Me.btnSerieDocumento.Name = "btnSerieDocumento"
        '
        'btnIngresoOC
        '
        Me.btnIngresoOC.Caption = "Entrada con O.C."
        Me.btnIngresoOC.Id = 140
        Me.btnIngresoOC.LargeGlyph = My.Resources.Resources.folder_up
        Me.btnIngresoOC.LargeWidth = 70
        Me.btnIngresoOC.Name = "btnIngresoOC"
        '
        'btnParteEntrada
        '
        Me.btnParteEntrada.Caption = "Parte de Entrada"
        Me.btnParteEntrada.Id = 141
        Me.btnParteEntrada.LargeGlyph = My.Resources.Resources.page_next
        Me.btnParteEntrada.LargeWidth = 70
        Me.btnParteEntrada.Name = "btnParteEntrada"
        '
        'btnGuiaIngreso
        '
        Me.btnGuiaIngreso.Caption = "Guía de Ingreso"
        Me.btnGuiaIngreso.Id = 142
        Me.btnGuiaIngreso.LargeGlyph = My.Resources.Resources.shopping_cart
        Me.btnGuiaIngreso.LargeWidth = 70
        Me.btnGuiaIngreso.Name = "btnGuiaIngreso"
        '
        'btnGuiaRemision
        '
        Me.btnGuiaRemision.Caption = "Guia de Remisión"
        Me.btnGuiaRemision.Id = 143
        Me.btnGuiaRemision.LargeGlyph = My.Resources.Resources.shopping_cart
        Me.btnGuiaRemision.LargeWidth = 70
        Me.btnGuiaRemision.Name = "btnGuiaRemision"
        '
        'btnParteSalida
        '
        Me.btnParteSalida.Caption = "Parte de Salida"
        Me.btnParteSalida.Id = 144
        Me.btnParteSalida.LargeGlyph = My.Resources.Resources.page_previous
        Me.btnParteSalida.LargeWidth = 70
        Me.btnParteSalida.Name = "btnParteSalida"
        '
        'btnDevoluciones
        '
        Me.btnDevoluciones.Caption = "Devoluciones"
        Me.btnDevoluciones.Id = 146
        Me.btnDevoluciones.LargeGlyph = My.Resources.Resources.note
        Me.btnDevoluciones.LargeWidth = 70
        Me.btnDevoluciones.Name = "btnDevoluciones"
        '
        'btnOrdenDistribucion
        '
        Me.btnOrdenDistribucion.Caption = "Orden de Distribución"
        Me.btnOrdenDistribucion.Id = 147
        Me.btnOrdenDistribucion.LargeGlyph = My.Resources.Resources.folder
        Me.btnOrdenDistribucion.LargeWidth = 70
        Me.btnOrdenDistribucion.Name = "btnOrdenDistribucion"
        '
        'btnAnalisisLiquidacion
        '
        Me.btnAnalisisLiquidacion.Caption = "Análisis de Liquidación"
        Me.btnAnalisisLiquidacion.Id = 148
        Me.btnAnalisisLiquidacion.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisLiquidacion.LargeWidth = 70
        Me.btnAnalisisLiquidacion.Name = "btnAnalisisLiquidacion"
        '
        'btnliquidacionCaja
        '
        Me.btnliquidacionCaja.Caption = "Liquidación de Caja"
        Me.btnliquidacionCaja.Id = 149
        Me.btnliquidacionCaja.LargeGlyph = My.Resources.Resources.dollar_currency_sign
        Me.btnliquidacionCaja.LargeWidth = 70
        Me.btnliquidacionCaja.Name = "btnliquidacionCaja"
        '
        'btnCuentaCorriente
        '
        Me.btnCuentaCorriente.Caption = "Cuenta Corriente Cliente"
        Me.btnCuentaCorriente.Id = 150
        Me.btnCuentaCorriente.LargeGlyph = My.Resources.Resources.chart
        Me.btnCuentaCorriente.LargeWidth = 100
        Me.btnCuentaCorriente.Name = "btnCuentaCorriente"
        '
        'btnDepositosGarantia
        '
        Me.btnDepositosGarantia.Caption = "Depósitos en Garantias"
        Me.btnDepositosGarantia.Id = 151
        Me.btnDepositosGarantia.LargeGlyph = My.Resources.Resources.edit_page
        Me.btnDepositosGarantia.LargeWidth = 70
        Me.btnDepositosGarantia.Name = "btnDepositosGarantia"
        '
        'btnControlActivos
        '
        Me.btnControlActivos.Caption = "Control de Activos"
        Me.btnControlActivos.Id = 152
        Me.btnControlActivos.LargeGlyph = My.Resources.Resources.attachment1
        Me.btnControlActivos.LargeWidth = 70
        Me.btnControlActivos.Name = "btnControlActivos"
        '
        'btnTransferencia
        '
        Me.btnTransferencia.Caption = "Tranf. Dinero"
        Me.btnTransferencia.Glyph = My.Resources.Resources.green_button
        Me.btnTransferencia.Id = 153
        Me.btnTransferencia.Name = "btnTransferencia"
        '
        'btnRegularizacion
        '
        Me.btnRegularizacion.Caption = "Regularización"
        Me.btnRegularizacion.Glyph = My.Resources.Resources.green_button
        Me.btnRegularizacion.Id = 154
        Me.btnRegularizacion.Name = "btnRegularizacion"
        '
        'btnAdelantos
        '
        Me.btnAdelantos.Caption = "Adelantos"
        Me.btnAdelantos.Glyph = My.Resources.Resources.green_button
        Me.btnAdelantos.Id = 155
        Me.btnAdelantos.Name = "btnAdelantos"
        '
        'btnCheques
        '
        Me.btnCheques.Caption = "Tranf. Cheques"
        Me.btnCheques.Glyph = My.Resources.Resources.green_button
        Me.btnCheques.Id = 156
        Me.btnCheques.Name = "btnCheques"
        '
        'btnReporteLiquidacion
        '
        Me.btnReporteLiquidacion.Caption = "Liquidación de caja"
        Me.btnReporteLiquidacion.Id = 157
        Me.btnReporteLiquidacion.LargeGlyph = My.Resources.Resources.attachment
        Me.btnReporteLiquidacion.LargeWidth = 70
        Me.btnReporteLiquidacion.Name = "btnReporteLiquidacion"
        Me.btnReporteLiquidacion.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnZonas
        '
        Me.btnZonas.Caption = "Zonas"
        Me.btnZonas.Glyph = My.Resources.Resources.green_button
        Me.btnZonas.Id = 158
        Me.btnZonas.Name = "btnZonas"
        '
        'btnRutas
        '
        Me.btnRutas.Caption = "Rutas"
        Me.btnRutas.Glyph = My.Resources.Resources.green_button
        Me.btnRutas.Id = 159
        Me.btnRutas.Name = "btnRutas"
        '
        'btnModulos
        '
        Me.btnModulos.Caption = "Modulos"
        Me.btnModulos.Glyph = My.Resources.Resources.green_button
        Me.btnModulos.Id = 160
        Me.btnModulos.Name = "btnModulos"
        '
        'btnAnalisisOD
        '
        Me.btnAnalisisOD.Caption = "Análisis de Distribución"
        Me.btnAnalisisOD.Id = 161
        Me.btnAnalisisOD.LargeGlyph = My.Resources.Resources.chart_add
        Me.btnAnalisisOD.LargeWidth = 65
        Me.btnAnalisisOD.Name = "btnAnalisisOD"
        '
        'btnAnalisisStock
        '
        Me.btnAnalisisStock.Caption = "Análsis de Stock"
        Me.btnAnalisisStock.Id = 162
        Me.btnAnalisisStock.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisStock.LargeWidth = 70
        Me.btnAnalisisStock.Name = "btnAnalisisStock"
        '
        'btnStock
        '
        Me.btnStock.Caption = "Stock"
        Me.btnStock.Id = 163
        Me.btnStock.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnStock.LargeWidth = 65
        Me.btnStock.Name = "btnStock"
        '
        'btnAnalisisVentas
        '
        Me.btnAnalisisVentas.Caption = "Análisis de Ventas"
        Me.btnAnalisisVentas.Id = 164
        Me.btnAnalisisVentas.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisVentas.LargeWidth = 65
        Me.btnAnalisisVentas.Name = "btnAnalisisVentas"
        '
        'btnContratos
        '
        Me.btnContratos.Caption = "Contratos de Prestamos"
        Me.btnContratos.Id = 165
        Me.btnContratos.LargeGlyph = My.Resources.Resources.prize_winner
        Me.btnContratos.Name = "btnContratos"
        '
        'btnLiquidacionCajaDiario
        '
        Me.btnLiquidacionCajaDiario.Caption = "Liquidación de Caja Diario"
        Me.btnLiquidacionCajaDiario.Id = 166
        Me.btnLiquidacionCajaDiario.LargeGlyph = My.Resources.Resources.folder
        Me.btnLiquidacionCajaDiario.Name = "btnLiquidacionCajaDiario"
        '
        'btnProductos
        '
        Me.btnProductos.Caption = "Productos"
        Me.btnProductos.Id = 167
        Me.btnProductos.LargeGlyph = My.Resources.Resources.tablet
        Me.btnProductos.LargeWidth = 65
        Me.btnProductos.Name = "btnProductos"
        '
        'btnVentasVendedor
        '
        Me.btnVentasVendedor.Caption = "Ventas por Vendedor"
        Me.btnVentasVendedor.Id = 169
        Me.btnVentasVendedor.LargeGlyph = My.Resources.Resources.user_search
        Me.btnVentasVendedor.Name = "btnVentasVendedor"
        '
        'btnRankingProducto
        '
        Me.btnRankingProducto.Caption = "Ranking por Producto"
        Me.btnRankingProducto.Id = 170
        Me.btnRankingProducto.LargeGlyph = My.Resources.Resources.chart1
        Me.btnRankingProducto.Name = "btnRankingProducto"
        '
        'btnRankingCliente
        '
        Me.btnRankingCliente.Caption = "Ranking por Cliente"
        Me.btnRankingCliente.Id = 171
        Me.btnRankingCliente.LargeGlyph = My.Resources.Resources.users
        Me.btnRankingCliente.Name = "btnRankingCliente"
        '
        'btnOrdenCompra
        '
        Me.btnOrdenCompra.Caption = "Orden de Compra"
        Me.btnOrdenCompra.Id = 172
        Me.btnOrdenCompra.LargeGlyph = My.Resources.Resources.folder_edit
        Me.btnOrdenCompra.LargeWidth = 65
        Me.btnOrdenCompra.Name = "btnOrdenCompra"
        '
        'btnBandejaAprobacion
        '
        Me.btnBandejaAprobacion.Caption = "Aprobación de OC"
        Me.btnBandejaAprobacion.Id = 173
        Me.btnBandejaAprobacion.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnBandejaAprobacion.LargeWidth = 65
        Me.btnBandejaAprobacion.Name = "btnBandejaAprobacion"
        '
        'btnComisiones
        '
        Me.btnComisiones.Caption = "Comisiones Por Vendedor"
        Me.btnComisiones.Id = 174
        Me.btnComisiones.LargeGlyph = My.Resources.Resources.user_search
        Me.btnComisiones.Name = "btnComisiones"
        '
        'btnCambioClave
        '
        Me.btnCambioClave.Caption = "Cambio de Clave"
        Me.btnCambioClave.Id = 175
        Me.btnCambioClave.LargeGlyph = My.Resources.Resources.lock
        Me.btnCambioClave.LargeWidth = 65
        Me.btnCambioClave.Name = "btnCambioClave"
        '
        'btnRecordVendedor
        '
        Me.btnRecordVendedor.Caption = "Record de Vendedor"
        Me.btnRecordVendedor.Id = 178
        Me.btnRecordVendedor.LargeGlyph = My.Resources.Resources.users
        Me.btnRecordVendedor.LargeWidth = 65
        Me.btnRecordVendedor.Name = "btnRecordVendedor"
        '
        'btnRecordCliente
        '
        Me.btnRecordCliente.Caption = "Record de Cliente"
        Me.btnRecordCliente.Id = 179
        Me.btnRecordCliente.LargeGlyph = My.Resources.Resources.user_accept
        Me.btnRecordCliente.LargeWidth = 65
        Me.btnRecordCliente.Name = "btnRecordCliente"
        '
        'btnResumenIngreso
        '
        Me.btnResumenIngreso.Caption = "Resumen de Ingreso Caja"
        Me.btnResumenIngreso.Id = 180
        Me.btnResumenIngreso.LargeGlyph = My.Resources.Resources.attachment2
        Me.btnResumenIngreso.LargeWidth = 70
        Me.btnResumenIngreso.Name = "btnResumenIngreso"
        '
        'btnCuentaCorrienteVendedor
        '
        Me.btnCuentaCorrienteVendedor.Caption = "Cuenta Corriente Vendedor"
        Me.btnCuentaCorrienteVendedor.Id = 182
        Me.btnCuentaCorrienteVendedor.LargeGlyph = My.Resources.Resources.chart
        Me.btnCuentaCorrienteVendedor.Name = "btnCuentaCorrienteVendedor"
        '
        'btnContabilizarVentas
        '
        Me.btnContabilizarVentas.Caption = "Contabilizar Ventas"
        Me.btnContabilizarVentas.Glyph = My.Resources.Resources.green_button
        Me.btnContabilizarVentas.Id = 183
        Me.btnContabilizarVentas.Name = "btnContabilizarVentas"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup10, Me.RibbonPageGroup11, Me.RibbonPageGroup22, Me.RibbonPageGroup14})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Liquidaciones"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnLiquidacionVentas)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnliquidacionComodato)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Text = "Liquidaciones"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnliquidacionCaja)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnCuentaCorriente)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnCuentaCorrienteVendedor)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnAdelantos)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnRegularizacion)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnContabilizarVentas)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        Me.RibbonPageGroup10.Text = "Caja"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnTransferencia)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnCheques)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.ShowCaptionButton = False
        Me.RibbonPageGroup11.Text = "Transferencias"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.ItemLinks.Add(Me.btnResumenIngreso)
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.ShowCaptionButton = False
        Me.RibbonPageGroup22.Text = "Consultas"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnAnalisisOD)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Documentos"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnRegistroVentas)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnComodato)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDepositosGarantia)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnControlActivos)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnContratos)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup9, Me.RibbonPageGroup16, Me.RibbonPageGroup15})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Inventarios"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnIngresoOC)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnParteEntrada)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnGuiaIngreso)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnGuiaRemision)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnParteSalida)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnDevoluciones)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnOrdenDistribucion)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.ShowCaptionButton = False
        Me.RibbonPageGroup9.Text = "Distribución"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnAnalisisLiquidacion)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnAnalisisStock)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnStock)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.ShowCaptionButton = False
        Me.RibbonPageGroup16.Text = "Consultas"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnOrdenCompra)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnBandejaAprobacion)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.ShowCaptionButton = False
        Me.RibbonPageGroup15.Text = "Compras"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup18, Me.RibbonPageGroup19, Me.RibbonPageGroup2, Me.RibbonPageGroup1, Me.RibbonPageGroup13})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Mantenimientos"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnSerieDocumento)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnProductos)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.ShowCaptionButton = False
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnClienes)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.ShowCaptionButton = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnListaPrecios)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnTipoPrecio)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Precios"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnTipoCambio)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnVendedores)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnFormaPago)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnZonas)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnRutas)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnModulos)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.ShowCaptionButton = False
        Me.RibbonPageGroup13.Text = "Zonificación"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup20, Me.RibbonPageGroup12, Me.RibbonPageGroup21})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Reportes"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnAnalisisVentas)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnVentasVendedor)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnRankingProducto)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnRankingCliente)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.ShowCaptionButton = False
        Me.RibbonPageGroup20.Text = "Análisis"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnLiquidacionCajaDiario)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnReporteLiquidacion)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.ShowCaptionButton = False
        '
        'RibbonPageGroup21
        '
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnComisiones)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnRecordVendedor)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnRecordCliente)
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.ShowCaptionButton = False
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup17})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Utilidades"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnCambioClave)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.ShowCaptionButton = False
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.gNombreUsuario)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 626)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(942, 23)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeader
        Me.XtraTabbedMdiManager1.Controller = Me.BarAndDockingController2
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'BarAndDockingController2
        '
        Me.BarAndDockingController2.LookAndFeel.SkinName = "VS2010"
        Me.BarAndDockingController2.LookAndFeel.UseWindowsXPTheme = True
        Me.BarAndDockingController2.PropertiesBar.AllowLinkLighting = False
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'Main_Distribucion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 649)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Distribucion"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "DISTRIBUCIÓN"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
