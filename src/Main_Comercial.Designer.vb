Partial Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnVentasEfectivo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegistroVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClienes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidacionVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnliquidacionComodato = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVendedores = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFormaPago = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnSerieDocumento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoCambio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFactura = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBoleta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNotaCredito = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNotaDebito = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCotizaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiasRemision = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListaPrecios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoPrecio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidarConsignaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCajaRegistradora = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCajas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCanales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZona = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRuta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnModulo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsignaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNotaVenta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVentasVendedor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingProducto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPuntosVencidos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProductos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisPuntos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidacionRipley = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPedidos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportarPedidos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTarjetaPuntos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoTarjetas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEvaluacionClientes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFormaPagoComercial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLetras = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConbilizarVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAprobacionPedidos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFacturarPedidos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiasContraPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPercepciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportarVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFacturarGuias = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPromociones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametrosPuntos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnValesMotivo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCostoVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisDistribucionComercial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGiftCard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDescuentosPreferenciales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnValeAutomatico = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReposicionesLocal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferencias = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisTRF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMaestroRutas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContabilizarVentasCredito = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIGMeta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIGTransaccion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReporteDAOT = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPromocionCruzada = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListaClientesPC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoNC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsignacion = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoPromocion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMotorPromociones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNotasCredito = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIncidenteTicket = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRPTVentaMayorista = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPedidoAgencia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZonas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAreas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnModulos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBandejaCierreCaja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCambioClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBuscarActualizacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGenerarDocMasivos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSucursales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquiConsignacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRPLM = New DevExpress.XtraBars.BarButtonItem()
        Me.RtpMotorPromocion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPersonaCampaniaRs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPersonaRs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFacturarMasivos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIGRptEncuesta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnControlMuestras = New DevExpress.XtraBars.BarButtonItem()
        Me.RtpMotorVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.RptConcesionario = New DevExpress.XtraBars.BarButtonItem()
        Me.MotorDescuentosManuales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRPTVentaMayoristaPed = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMillasBenefit = New DevExpress.XtraBars.BarButtonItem()
        Me.GCCorporativo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsignacionComercial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPromedioSerie = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPedidosComerciales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBA = New DevExpress.XtraBars.BarButtonItem()
        Me.RptTarjetas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.btnDashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFormasPago = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPedidosOnline = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFacturarPedidosLinio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVisorNC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametrosSurtido = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametrosReposicion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametrosMaximos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisSurtido = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisVentasRA = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisTiendaLinea = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCalculoSOQ = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevolucionCD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPedidosECEnviadosDinet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisDist = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAsignacionGR = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetalleImportaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGCorporativasComercial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImpresionMasivaComercial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImpresionEtiquetasComercial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetalleProductosComercial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisCompras_Comercial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRPL_Comercial = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FichaIndicadores = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FichaEncuesta = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpPlaneamiento = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgReporte = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup27 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup28 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup26 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage9 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup29 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.RibbonMiniToolbar1 = New DevExpress.XtraBars.Ribbon.RibbonMiniToolbar(Me.components)
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbEmpresa
        '
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cbEmpresa.Name = "cbEmpresa"
        Me.cbEmpresa.ValueMember = "idempresa"
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'RibbonControl
        '
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnVentasEfectivo, Me.btnRegistroVentas, Me.btnClienes, Me.btnLiquidacionVentas, Me.btnliquidacionComodato, Me.btnVendedores, Me.btnFormaPago, Me.BarButtonItem1, Me.BarStaticItem2, Me.btnSerieDocumento, Me.btnTipoCambio, Me.btnFactura, Me.btnBoleta, Me.btnNotaCredito, Me.btnNotaDebito, Me.btnCotizaciones, Me.btnGuiasRemision, Me.btnListaPrecios, Me.btnTipoPrecio, Me.btnLiquidarConsignaciones, Me.btnParametros, Me.btnCajaRegistradora, Me.btnCajas, Me.btnCanales, Me.btnZona, Me.btnRuta, Me.btnModulo, Me.btnConsignaciones, Me.btnNotaVenta, Me.btnAnalisisVentas, Me.btnVentasVendedor, Me.btnRankingProducto, Me.btnRankingCliente, Me.btnPuntosVencidos, Me.btnProductos, Me.btnAnalisisPuntos, Me.btnLiquidacionRipley, Me.btnPedidos, Me.btnImportarPedidos, Me.btnTarjetaPuntos, Me.btnTipoTarjetas, Me.btnEvaluacionClientes, Me.btnFormaPagoComercial, Me.btnLetras, Me.btnConbilizarVentas, Me.btnAprobacionPedidos, Me.btnFacturarPedidos, Me.btnGuiasContraPedido, Me.btnPercepciones, Me.btnImportarVentas, Me.btnAnalisisPedido, Me.btnFacturarGuias, Me.btnPromociones, Me.btnParametrosPuntos, Me.btnVales, Me.btnValesMotivo, Me.btnCostoVentas, Me.btnAnalisisDistribucionComercial, Me.btnGiftCard, Me.btnDescuentosPreferenciales, Me.btnLiquidaciones, Me.btnValeAutomatico, Me.btnReposicionesLocal, Me.btnTransferencias, Me.btnAnalisisTRF, Me.btnMaestroRutas, Me.btnContabilizarVentasCredito, Me.btnIGMeta, Me.btnIGTransaccion, Me.btnReporteDAOT, Me.btnPromocionCruzada, Me.btnListaClientesPC, Me.btnTipoNC, Me.btnConsignacion, Me.BarButtonItem2, Me.btnTipoPromocion, Me.btnMotorPromociones, Me.btnNotasCredito, Me.btnIncidenteTicket, Me.btnRPTVentaMayorista, Me.btnPedidoAgencia, Me.btnZonas, Me.btnAreas, Me.btnModulos, Me.btnBandejaCierreCaja, Me.btnCambioClave, Me.btnBuscarActualizacion, Me.btnGenerarDocMasivos, Me.btnSucursales, Me.btnLiquiConsignacion, Me.btnRPLM, Me.RtpMotorPromocion, Me.btnPersonaCampaniaRs, Me.btnPersonaRs, Me.btnFacturarMasivos, Me.btnIGRptEncuesta, Me.btnControlMuestras, Me.RtpMotorVentas, Me.RptConcesionario, Me.MotorDescuentosManuales, Me.btnRPTVentaMayoristaPed, Me.btnMillasBenefit, Me.GCCorporativo, Me.btnConsignacionComercial, Me.btnPromedioSerie, Me.btnPedidosComerciales, Me.btnBA, Me.RptTarjetas, Me.BarButtonGroup1, Me.btnDashboard, Me.btnFormasPago, Me.btnPedidosOnline, Me.btnFacturarPedidosLinio, Me.btnVisorNC, Me.btnParametrosSurtido, Me.btnParametrosReposicion, Me.btnParametrosMaximos, Me.btnAnalisisSurtido, Me.btnAnalisisVentasRA, Me.btnAnalisisTiendaLinea, Me.btnCalculoSOQ, Me.btnDevolucionCD, Me.btnPedidosECEnviadosDinet, Me.btnAnalisisDist, Me.btnAsignacionGR, Me.btnDetalleImportaciones, Me.btnGCorporativasComercial, Me.btnImpresionMasivaComercial, Me.btnImpresionEtiquetasComercial, Me.btnDetalleProductosComercial, Me.btnAnalisisCompras_Comercial, Me.btnRPL_Comercial})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage4, Me.RibbonPage5, Me.RibbonPage6, Me.RibbonPage7, Me.rpPlaneamiento, Me.RibbonPage8, Me.RibbonPage9})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'comboEmpresa
        '
        Me.comboEmpresa.Caption = "Empresa"
        Me.comboEmpresa.Edit = Me.cbEmpresa
        Me.comboEmpresa.Name = "comboEmpresa"
        Me.comboEmpresa.Width = 200
        '
        'gNombreUsuario
        '
        Me.gNombreUsuario.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.gNombreUsuario.Caption = "NombreUsuario"
        Me.gNombreUsuario.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.gNombreUsuario.Name = "gNombreUsuario"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "COMERCIAL"
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'btnVentasEfectivo
        '
        Me.btnVentasEfectivo.Caption = "VentasEfectivo"
        Me.btnVentasEfectivo.Name = "btnVentasEfectivo"
        '
        'btnRegistroVentas
        '
        Me.btnRegistroVentas.Caption = "RegistroVentas"
        Me.btnRegistroVentas.Name = "btnRegistroVentas"
        '
        'btnClienes
        '
        Me.btnClienes.Caption = "Clienes"
        Me.btnClienes.Name = "btnClienes"
        '
        'btnLiquidacionVentas
        '
        Me.btnLiquidacionVentas.Caption = "LiquidacionVentas"
        Me.btnLiquidacionVentas.Name = "btnLiquidacionVentas"
        '
        'btnliquidacionComodato
        '
        Me.btnliquidacionComodato.Caption = "liquidacionComodato"
        Me.btnliquidacionComodato.Name = "btnliquidacionComodato"
        '
        'btnVendedores
        '
        Me.btnVendedores.Caption = "Vendedores"
        Me.btnVendedores.Name = "btnVendedores"
        '
        'btnFormaPago
        '
        Me.btnFormaPago.Caption = "FormaPago"
        Me.btnFormaPago.Name = "btnFormaPago"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem2.Name = "BarStaticItem2"
        '
        'btnSerieDocumento
        '
        Me.btnSerieDocumento.Caption = "SerieDocumento"
        Me.btnSerieDocumento.Name = "btnSerieDocumento"
        '
        'btnTipoCambio
        '
        Me.btnTipoCambio.Caption = "TipoCambio"
        Me.btnTipoCambio.Name = "btnTipoCambio"
        '
        'btnFactura
        '
        Me.btnFactura.Caption = "Factura"
        Me.btnFactura.Name = "btnFactura"
        '
        'btnBoleta
        '
        Me.btnBoleta.Caption = "Boleta"
        Me.btnBoleta.Name = "btnBoleta"
        '
        'btnNotaCredito
        '
        Me.btnNotaCredito.Caption = "NotaCredito"
        Me.btnNotaCredito.Name = "btnNotaCredito"
        '
        'btnNotaDebito
        '
        Me.btnNotaDebito.Caption = "NotaDebito"
        Me.btnNotaDebito.Name = "btnNotaDebito"
        '
        'btnCotizaciones
        '
        Me.btnCotizaciones.Caption = "Cotizaciones"
        Me.btnCotizaciones.Name = "btnCotizaciones"
        '
        'btnGuiasRemision
        '
        Me.btnGuiasRemision.Caption = "GuiasRemision"
        Me.btnGuiasRemision.Name = "btnGuiasRemision"
        '
        'btnListaPrecios
        '
        Me.btnListaPrecios.Caption = "ListaPrecios"
        Me.btnListaPrecios.Name = "btnListaPrecios"
        '
        'btnTipoPrecio
        '
        Me.btnTipoPrecio.Caption = "TipoPrecio"
        Me.btnTipoPrecio.Name = "btnTipoPrecio"
        '
        'btnLiquidarConsignaciones
        '
        Me.btnLiquidarConsignaciones.Caption = "LiquidarConsignaciones"
        Me.btnLiquidarConsignaciones.Name = "btnLiquidarConsignaciones"
        '
        'btnParametros
        '
        Me.btnParametros.Caption = "Parametros"
        Me.btnParametros.Name = "btnParametros"
        '
        'btnCajaRegistradora
        '
        Me.btnCajaRegistradora.Caption = "CajaRegistradora"
        Me.btnCajaRegistradora.Name = "btnCajaRegistradora"
        '
        'btnCajas
        '
        Me.btnCajas.Caption = "Cajas"
        Me.btnCajas.Name = "btnCajas"
        '
        'btnCanales
        '
        Me.btnCanales.Caption = "Canales"
        Me.btnCanales.Name = "btnCanales"
        '
        'btnZona
        '
        Me.btnZona.Caption = "Zona"
        Me.btnZona.Name = "btnZona"
        '
        'btnRuta
        '
        Me.btnRuta.Caption = "Ruta"
        Me.btnRuta.Name = "btnRuta"
        '
        'btnModulo
        '
        Me.btnModulo.Caption = "Modulo"
        Me.btnModulo.Name = "btnModulo"
        '
        'btnConsignaciones
        '
        Me.btnConsignaciones.Caption = "Consignaciones"
        Me.btnConsignaciones.Name = "btnConsignaciones"
        '
        'btnNotaVenta
        '
        Me.btnNotaVenta.Caption = "NotaVenta"
        Me.btnNotaVenta.Name = "btnNotaVenta"
        '
        'btnAnalisisVentas
        '
        Me.btnAnalisisVentas.Caption = "AnalisisVentas"
        Me.btnAnalisisVentas.Name = "btnAnalisisVentas"
        '
        'btnVentasVendedor
        '
        Me.btnVentasVendedor.Caption = "VentasVendedor"
        Me.btnVentasVendedor.Name = "btnVentasVendedor"
        '
        'btnRankingProducto
        '
        Me.btnRankingProducto.Caption = "RankingProducto"
        Me.btnRankingProducto.Name = "btnRankingProducto"
        '
        'btnRankingCliente
        '
        Me.btnRankingCliente.Caption = "RankingCliente"
        Me.btnRankingCliente.Name = "btnRankingCliente"
        '
        'btnPuntosVencidos
        '
        Me.btnPuntosVencidos.Caption = "PuntosVencidos"
        Me.btnPuntosVencidos.Name = "btnPuntosVencidos"
        '
        'btnProductos
        '
        Me.btnProductos.Caption = "Productos"
        Me.btnProductos.Name = "btnProductos"
        '
        'btnAnalisisPuntos
        '
        Me.btnAnalisisPuntos.Caption = "AnalisisPuntos"
        Me.btnAnalisisPuntos.Name = "btnAnalisisPuntos"
        '
        'btnLiquidacionRipley
        '
        Me.btnLiquidacionRipley.Caption = "LiquidacionRipley"
        Me.btnLiquidacionRipley.Name = "btnLiquidacionRipley"
        '
        'btnPedidos
        '
        Me.btnPedidos.Caption = "Pedidos"
        Me.btnPedidos.Name = "btnPedidos"
        '
        'btnImportarPedidos
        '
        Me.btnImportarPedidos.Caption = "ImportarPedidos"
        Me.btnImportarPedidos.Name = "btnImportarPedidos"
        '
        'btnTarjetaPuntos
        '
        Me.btnTarjetaPuntos.Caption = "TarjetaPuntos"
        Me.btnTarjetaPuntos.Name = "btnTarjetaPuntos"
        '
        'btnTipoTarjetas
        '
        Me.btnTipoTarjetas.Caption = "TipoTarjetas"
        Me.btnTipoTarjetas.Name = "btnTipoTarjetas"
        '
        'btnEvaluacionClientes
        '
        Me.btnEvaluacionClientes.Caption = "EvaluacionClientes"
        Me.btnEvaluacionClientes.Name = "btnEvaluacionClientes"
        '
        'btnFormaPagoComercial
        '
        Me.btnFormaPagoComercial.Caption = "FormaPagoComercial"
        Me.btnFormaPagoComercial.Name = "btnFormaPagoComercial"
        '
        'btnLetras
        '
        Me.btnLetras.Caption = "Letras"
        Me.btnLetras.Name = "btnLetras"
        '
        'btnConbilizarVentas
        '
        Me.btnConbilizarVentas.Caption = "ConbilizarVentas"
        Me.btnConbilizarVentas.Name = "btnConbilizarVentas"
        '
        'btnAprobacionPedidos
        '
        Me.btnAprobacionPedidos.Caption = "AprobacionPedidos"
        Me.btnAprobacionPedidos.Name = "btnAprobacionPedidos"
        '
        'btnFacturarPedidos
        '
        Me.btnFacturarPedidos.Caption = "FacturarPedidos"
        Me.btnFacturarPedidos.Name = "btnFacturarPedidos"
        '
        'btnGuiasContraPedido
        '
        Me.btnGuiasContraPedido.Caption = "GuiasContraPedido"
        Me.btnGuiasContraPedido.Name = "btnGuiasContraPedido"
        '
        'btnPercepciones
        '
        Me.btnPercepciones.Caption = "Percepciones"
        Me.btnPercepciones.Name = "btnPercepciones"
        '
        'btnImportarVentas
        '
        Me.btnImportarVentas.Caption = "ImportarVentas"
        Me.btnImportarVentas.Name = "btnImportarVentas"
        '
        'btnAnalisisPedido
        '
        Me.btnAnalisisPedido.Caption = "AnalisisPedido"
        Me.btnAnalisisPedido.Name = "btnAnalisisPedido"
        '
        'btnFacturarGuias
        '
        Me.btnFacturarGuias.Caption = "FacturarGuias"
        Me.btnFacturarGuias.Name = "btnFacturarGuias"
        '
        'btnPromociones
        '
        Me.btnPromociones.Caption = "Promociones"
        Me.btnPromociones.Name = "btnPromociones"
        '
        'btnParametrosPuntos
        '
        Me.btnParametrosPuntos.Caption = "ParametrosPuntos"
        Me.btnParametrosPuntos.Name = "btnParametrosPuntos"
        '
        'btnVales
        '
        Me.btnVales.Caption = "Vales"
        Me.btnVales.Name = "btnVales"
        '
        'btnValesMotivo
        '
        Me.btnValesMotivo.Caption = "ValesMotivo"
        Me.btnValesMotivo.Name = "btnValesMotivo"
        '
        'btnCostoVentas
        '
        Me.btnCostoVentas.Caption = "CostoVentas"
        Me.btnCostoVentas.Name = "btnCostoVentas"
        '
        'btnAnalisisDistribucionComercial
        '
        Me.btnAnalisisDistribucionComercial.Caption = "AnalisisDistribucionComercial"
        Me.btnAnalisisDistribucionComercial.Name = "btnAnalisisDistribucionComercial"
        '
        'btnGiftCard
        '
        Me.btnGiftCard.Caption = "GiftCard"
        Me.btnGiftCard.Name = "btnGiftCard"
        '
        'btnDescuentosPreferenciales
        '
        Me.btnDescuentosPreferenciales.Caption = "DescuentosPreferenciales"
        Me.btnDescuentosPreferenciales.Name = "btnDescuentosPreferenciales"
        '
        'btnLiquidaciones
        '
        Me.btnLiquidaciones.Caption = "Liquidaciones"
        Me.btnLiquidaciones.Name = "btnLiquidaciones"
        '
        'btnValeAutomatico
        '
        Me.btnValeAutomatico.Caption = "ValeAutomatico"
        Me.btnValeAutomatico.Name = "btnValeAutomatico"
        '
        'btnReposicionesLocal
        '
        Me.btnReposicionesLocal.Caption = "ReposicionesLocal"
        Me.btnReposicionesLocal.Name = "btnReposicionesLocal"
        '
        'btnTransferencias
        '
        Me.btnTransferencias.Caption = "Transferencias"
        Me.btnTransferencias.Name = "btnTransferencias"
        '
        'btnAnalisisTRF
        '
        Me.btnAnalisisTRF.Caption = "AnalisisTRF"
        Me.btnAnalisisTRF.Name = "btnAnalisisTRF"
        '
        'btnMaestroRutas
        '
        Me.btnMaestroRutas.Caption = "MaestroRutas"
        Me.btnMaestroRutas.Name = "btnMaestroRutas"
        '
        'btnContabilizarVentasCredito
        '
        Me.btnContabilizarVentasCredito.Caption = "ContabilizarVentasCredito"
        Me.btnContabilizarVentasCredito.Name = "btnContabilizarVentasCredito"
        '
        'btnIGMeta
        '
        Me.btnIGMeta.Caption = "IGMeta"
        Me.btnIGMeta.Name = "btnIGMeta"
        '
        'btnIGTransaccion
        '
        Me.btnIGTransaccion.Caption = "IGTransaccion"
        Me.btnIGTransaccion.Name = "btnIGTransaccion"
        '
        'btnReporteDAOT
        '
        Me.btnReporteDAOT.Caption = "ReporteDAOT"
        Me.btnReporteDAOT.Name = "btnReporteDAOT"
        '
        'btnPromocionCruzada
        '
        Me.btnPromocionCruzada.Caption = "PromocionCruzada"
        Me.btnPromocionCruzada.Name = "btnPromocionCruzada"
        '
        'btnListaClientesPC
        '
        Me.btnListaClientesPC.Caption = "ListaClientesPC"
        Me.btnListaClientesPC.Name = "btnListaClientesPC"
        '
        'btnTipoNC
        '
        Me.btnTipoNC.Caption = "TipoNC"
        Me.btnTipoNC.Name = "btnTipoNC"
        '
        'btnConsignacion
        '
        Me.btnConsignacion.Caption = "Consignacion"
        Me.btnConsignacion.Name = "btnConsignacion"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btnTipoPromocion
        '
        Me.btnTipoPromocion.Caption = "TipoPromocion"
        Me.btnTipoPromocion.Name = "btnTipoPromocion"
        '
        'btnMotorPromociones
        '
        Me.btnMotorPromociones.Caption = "MotorPromociones"
        Me.btnMotorPromociones.Name = "btnMotorPromociones"
        '
        'btnNotasCredito
        '
        Me.btnNotasCredito.Caption = "NotasCredito"
        Me.btnNotasCredito.Name = "btnNotasCredito"
        '
        'btnIncidenteTicket
        '
        Me.btnIncidenteTicket.Caption = "IncidenteTicket"
        Me.btnIncidenteTicket.Name = "btnIncidenteTicket"
        '
        'btnRPTVentaMayorista
        '
        Me.btnRPTVentaMayorista.Caption = "RPTVentaMayorista"
        Me.btnRPTVentaMayorista.Name = "btnRPTVentaMayorista"
        '
        'btnPedidoAgencia
        '
        Me.btnPedidoAgencia.Caption = "PedidoAgencia"
        Me.btnPedidoAgencia.Name = "btnPedidoAgencia"
        '
        'btnZonas
        '
        Me.btnZonas.Caption = "Zonas"
        Me.btnZonas.Name = "btnZonas"
        '
        'btnAreas
        '
        Me.btnAreas.Caption = "Areas"
        Me.btnAreas.Name = "btnAreas"
        '
        'btnModulos
        '
        Me.btnModulos.Caption = "Modulos"
        Me.btnModulos.Name = "btnModulos"
        '
        'btnBandejaCierreCaja
        '
        Me.btnBandejaCierreCaja.Caption = "BandejaCierreCaja"
        Me.btnBandejaCierreCaja.Name = "btnBandejaCierreCaja"
        '
        'btnCambioClave
        '
        Me.btnCambioClave.Caption = "CambioClave"
        Me.btnCambioClave.Name = "btnCambioClave"
        '
        'btnBuscarActualizacion
        '
        Me.btnBuscarActualizacion.Caption = "BuscarActualizacion"
        Me.btnBuscarActualizacion.Name = "btnBuscarActualizacion"
        '
        'btnGenerarDocMasivos
        '
        Me.btnGenerarDocMasivos.Caption = "GenerarDocMasivos"
        Me.btnGenerarDocMasivos.Name = "btnGenerarDocMasivos"
        '
        'btnSucursales
        '
        Me.btnSucursales.Caption = "Sucursales"
        Me.btnSucursales.Name = "btnSucursales"
        '
        'btnLiquiConsignacion
        '
        Me.btnLiquiConsignacion.Caption = "LiquiConsignacion"
        Me.btnLiquiConsignacion.Name = "btnLiquiConsignacion"
        '
        'btnRPLM
        '
        Me.btnRPLM.Caption = "RPLM"
        Me.btnRPLM.Name = "btnRPLM"
        '
        'RtpMotorPromocion
        '
        Me.RtpMotorPromocion.Caption = "MotorPromocion"
        Me.RtpMotorPromocion.Name = "RtpMotorPromocion"
        '
        'btnPersonaCampaniaRs
        '
        Me.btnPersonaCampaniaRs.Caption = "PersonaCampaniaRs"
        Me.btnPersonaCampaniaRs.Name = "btnPersonaCampaniaRs"
        '
        'btnPersonaRs
        '
        Me.btnPersonaRs.Caption = "PersonaRs"
        Me.btnPersonaRs.Name = "btnPersonaRs"
        '
        'btnFacturarMasivos
        '
        Me.btnFacturarMasivos.Caption = "FacturarMasivos"
        Me.btnFacturarMasivos.Name = "btnFacturarMasivos"
        '
        'btnIGRptEncuesta
        '
        Me.btnIGRptEncuesta.Caption = "IGRptEncuesta"
        Me.btnIGRptEncuesta.Name = "btnIGRptEncuesta"
        '
        'btnControlMuestras
        '
        Me.btnControlMuestras.Caption = "ControlMuestras"
        Me.btnControlMuestras.Name = "btnControlMuestras"
        '
        'RtpMotorVentas
        '
        Me.RtpMotorVentas.Caption = "MotorVentas"
        Me.RtpMotorVentas.Name = "RtpMotorVentas"
        '
        'RptConcesionario
        '
        Me.RptConcesionario.Caption = "Concesionario"
        Me.RptConcesionario.Name = "RptConcesionario"
        '
        'MotorDescuentosManuales
        '
        Me.MotorDescuentosManuales.Caption = "MotorDescuentosManuales"
        Me.MotorDescuentosManuales.Name = "MotorDescuentosManuales"
        '
        'btnRPTVentaMayoristaPed
        '
        Me.btnRPTVentaMayoristaPed.Caption = "RPTVentaMayoristaPed"
        Me.btnRPTVentaMayoristaPed.Name = "btnRPTVentaMayoristaPed"
        '
        'btnMillasBenefit
        '
        Me.btnMillasBenefit.Caption = "MillasBenefit"
        Me.btnMillasBenefit.Name = "btnMillasBenefit"
        '
        'GCCorporativo
        '
        Me.GCCorporativo.Caption = "GCCorporativo"
        Me.GCCorporativo.Name = "GCCorporativo"
        '
        'btnConsignacionComercial
        '
        Me.btnConsignacionComercial.Caption = "ConsignacionComercial"
        Me.btnConsignacionComercial.Name = "btnConsignacionComercial"
        '
        'btnPromedioSerie
        '
        Me.btnPromedioSerie.Caption = "PromedioSerie"
        Me.btnPromedioSerie.Name = "btnPromedioSerie"
        '
        'btnPedidosComerciales
        '
        Me.btnPedidosComerciales.Caption = "PedidosComerciales"
        Me.btnPedidosComerciales.Name = "btnPedidosComerciales"
        '
        'btnBA
        '
        Me.btnBA.Caption = "BA"
        Me.btnBA.Name = "btnBA"
        '
        'RptTarjetas
        '
        Me.RptTarjetas.Caption = "Tarjetas"
        Me.RptTarjetas.Name = "RptTarjetas"
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Caption = "BarButtonGroup1"
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'btnDashboard
        '
        Me.btnDashboard.Caption = "Dashboard"
        Me.btnDashboard.Name = "btnDashboard"
        '
        'btnFormasPago
        '
        Me.btnFormasPago.Caption = "FormasPago"
        Me.btnFormasPago.Name = "btnFormasPago"
        '
        'btnPedidosOnline
        '
        Me.btnPedidosOnline.Caption = "PedidosOnline"
        Me.btnPedidosOnline.Name = "btnPedidosOnline"
        '
        'btnFacturarPedidosLinio
        '
        Me.btnFacturarPedidosLinio.Caption = "FacturarPedidosLinio"
        Me.btnFacturarPedidosLinio.Name = "btnFacturarPedidosLinio"
        '
        'btnVisorNC
        '
        Me.btnVisorNC.Caption = "VisorNC"
        Me.btnVisorNC.Name = "btnVisorNC"
        '
        'btnParametrosSurtido
        '
        Me.btnParametrosSurtido.Caption = "ParametrosSurtido"
        Me.btnParametrosSurtido.Name = "btnParametrosSurtido"
        '
        'btnParametrosReposicion
        '
        Me.btnParametrosReposicion.Caption = "ParametrosReposicion"
        Me.btnParametrosReposicion.Name = "btnParametrosReposicion"
        '
        'btnParametrosMaximos
        '
        Me.btnParametrosMaximos.Caption = "ParametrosMaximos"
        Me.btnParametrosMaximos.Name = "btnParametrosMaximos"
        '
        'btnAnalisisSurtido
        '
        Me.btnAnalisisSurtido.Caption = "AnalisisSurtido"
        Me.btnAnalisisSurtido.Name = "btnAnalisisSurtido"
        '
        'btnAnalisisVentasRA
        '
        Me.btnAnalisisVentasRA.Caption = "AnalisisVentasRA"
        Me.btnAnalisisVentasRA.Name = "btnAnalisisVentasRA"
        '
        'btnAnalisisTiendaLinea
        '
        Me.btnAnalisisTiendaLinea.Caption = "AnalisisTiendaLinea"
        Me.btnAnalisisTiendaLinea.Name = "btnAnalisisTiendaLinea"
        '
        'btnCalculoSOQ
        '
        Me.btnCalculoSOQ.Caption = "CalculoSOQ"
        Me.btnCalculoSOQ.Name = "btnCalculoSOQ"
        '
        'btnDevolucionCD
        '
        Me.btnDevolucionCD.Caption = "DevolucionCD"
        Me.btnDevolucionCD.Name = "btnDevolucionCD"
        '
        'btnPedidosECEnviadosDinet
        '
        Me.btnPedidosECEnviadosDinet.Caption = "PedidosECEnviadosDinet"
        Me.btnPedidosECEnviadosDinet.Name = "btnPedidosECEnviadosDinet"
        '
        'btnAnalisisDist
        '
        Me.btnAnalisisDist.Caption = "AnalisisDist"
        Me.btnAnalisisDist.Name = "btnAnalisisDist"
        '
        'btnAsignacionGR
        '
        Me.btnAsignacionGR.Caption = "AsignacionGR"
        Me.btnAsignacionGR.Name = "btnAsignacionGR"
        '
        'btnDetalleImportaciones
        '
        Me.btnDetalleImportaciones.Caption = "DetalleImportaciones"
        Me.btnDetalleImportaciones.Name = "btnDetalleImportaciones"
        '
        'btnGCorporativasComercial
        '
        Me.btnGCorporativasComercial.Caption = "GCorporativasComercial"
        Me.btnGCorporativasComercial.Name = "btnGCorporativasComercial"
        '
        'btnImpresionMasivaComercial
        '
        Me.btnImpresionMasivaComercial.Caption = "ImpresionMasivaComercial"
        Me.btnImpresionMasivaComercial.Name = "btnImpresionMasivaComercial"
        '
        'btnImpresionEtiquetasComercial
        '
        Me.btnImpresionEtiquetasComercial.Caption = "ImpresionEtiquetasComercial"
        Me.btnImpresionEtiquetasComercial.Name = "btnImpresionEtiquetasComercial"
        '
        'btnDetalleProductosComercial
        '
        Me.btnDetalleProductosComercial.Caption = "DetalleProductosComercial"
        Me.btnDetalleProductosComercial.Name = "btnDetalleProductosComercial"
        '
        'btnAnalisisCompras_Comercial
        '
        Me.btnAnalisisCompras_Comercial.Caption = "AnalisisCompras_Comercial"
        Me.btnAnalisisCompras_Comercial.Name = "btnAnalisisCompras_Comercial"
        '
        'btnRPL_Comercial
        '
        Me.btnRPL_Comercial.Caption = "RPL_Comercial"
        Me.btnRPL_Comercial.Name = "btnRPL_Comercial"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnVentasEfectivo)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRegistroVentas)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup6, Me.RibbonPageGroup8, Me.RibbonPageGroup7})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClienes)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnLiquidacionVentas)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnliquidacionComodato)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnVendedores)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnFormaPago)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnSerieDocumento)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnTipoCambio)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnFactura)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnBoleta)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnNotaCredito)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnNotaDebito)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCotizaciones)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnGuiasRemision)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnListaPrecios)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnTipoPrecio)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnLiquidarConsignaciones)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnParametros)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCajaRegistradora)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCajas)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCanales)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnZona)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnRuta)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnModulo)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11, Me.RibbonPageGroup12, Me.RibbonPageGroup13})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "RibbonPage4"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnConsignaciones)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnNotaVenta)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnAnalisisVentas)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnVentasVendedor)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnRankingProducto)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnRankingCliente)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnPuntosVencidos)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnProductos)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnAnalisisPuntos)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnLiquidacionRipley)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup15, Me.RibbonPageGroup16, Me.RibbonPageGroup17, Me.RibbonPageGroup9, Me.RibbonPageGroup18})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "RibbonPage5"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnPedidos)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnImportarPedidos)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnTarjetaPuntos)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnTipoTarjetas)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnEvaluacionClientes)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "RibbonPageGroup14"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnFormaPagoComercial)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnLetras)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnConbilizarVentas)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "RibbonPageGroup15"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnAprobacionPedidos)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "RibbonPageGroup16"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnFacturarPedidos)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnGuiasContraPedido)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnPercepciones)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnImportarVentas)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnAnalisisPedido)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnFacturarGuias)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnPromociones)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnParametrosPuntos)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "RibbonPageGroup17"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnVales)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnValesMotivo)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCostoVentas)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnAnalisisDistribucionComercial)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnGiftCard)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnDescuentosPreferenciales)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnLiquidaciones)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnValeAutomatico)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnReposicionesLocal)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnTransferencias)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnAnalisisTRF)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnMaestroRutas)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.Text = "RibbonPageGroup18"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.FichaIndicadores})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "RibbonPage6"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnContabilizarVentasCredito)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnReporteDAOT)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnPromocionCruzada)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnListaClientesPC)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnTipoNC)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnConsignacion)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnTipoPromocion)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnMotorPromociones)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnNotasCredito)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnIncidenteTicket)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnRPTVentaMayorista)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnPedidoAgencia)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnZonas)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnAreas)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnModulos)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnBandejaCierreCaja)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        '
        'FichaIndicadores
        '
        Me.FichaIndicadores.ItemLinks.Add(Me.btnIGMeta)
        Me.FichaIndicadores.ItemLinks.Add(Me.btnIGTransaccion)
        Me.FichaIndicadores.Name = "FichaIndicadores"
        Me.FichaIndicadores.Text = "Indicadores"
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup19, Me.FichaEncuesta})
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "RibbonPage7"
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnCambioClave)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnBuscarActualizacion)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnGenerarDocMasivos)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnSucursales)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnLiquiConsignacion)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnRPLM)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.RtpMotorPromocion)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnPersonaCampaniaRs)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnPersonaRs)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnFacturarMasivos)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.Text = "RibbonPageGroup19"
        '
        'FichaEncuesta
        '
        Me.FichaEncuesta.ItemLinks.Add(Me.btnIGRptEncuesta)
        Me.FichaEncuesta.ItemLinks.Add(Me.btnControlMuestras)
        Me.FichaEncuesta.ItemLinks.Add(Me.RtpMotorVentas)
        Me.FichaEncuesta.ItemLinks.Add(Me.RptConcesionario)
        Me.FichaEncuesta.ItemLinks.Add(Me.MotorDescuentosManuales)
        Me.FichaEncuesta.ItemLinks.Add(Me.btnRPTVentaMayoristaPed)
        Me.FichaEncuesta.ItemLinks.Add(Me.btnMillasBenefit)
        Me.FichaEncuesta.ItemLinks.Add(Me.GCCorporativo)
        Me.FichaEncuesta.ItemLinks.Add(Me.btnConsignacionComercial)
        Me.FichaEncuesta.ItemLinks.Add(Me.btnPromedioSerie)
        Me.FichaEncuesta.ItemLinks.Add(Me.btnPedidosComerciales)
        Me.FichaEncuesta.ItemLinks.Add(Me.RptTarjetas)
        Me.FichaEncuesta.ItemLinks.Add(Me.btnDashboard)
        Me.FichaEncuesta.Name = "FichaEncuesta"
        Me.FichaEncuesta.Text = "Encuesta"
        '
        'rpPlaneamiento
        '
        Me.rpPlaneamiento.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup20})
        Me.rpPlaneamiento.Name = "rpPlaneamiento"
        Me.rpPlaneamiento.Text = "Planeamiento"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnBA)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.Text = "RibbonPageGroup20"
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgReporte, Me.RibbonPageGroup27, Me.RibbonPageGroup28, Me.RibbonPageGroup21, Me.RibbonPageGroup23, Me.RibbonPageGroup22, Me.RibbonPageGroup24, Me.RibbonPageGroup26, Me.RibbonPageGroup25})
        Me.RibbonPage8.Name = "RibbonPage8"
        Me.RibbonPage8.Text = "RibbonPage8"
        '
        'rpgReporte
        '
        Me.rpgReporte.ItemLinks.Add(Me.btnFormasPago)
        Me.rpgReporte.ItemLinks.Add(Me.btnPedidosOnline)
        Me.rpgReporte.ItemLinks.Add(Me.btnFacturarPedidosLinio)
        Me.rpgReporte.ItemLinks.Add(Me.btnVisorNC)
        Me.rpgReporte.ItemLinks.Add(Me.btnParametrosSurtido)
        Me.rpgReporte.ItemLinks.Add(Me.btnParametrosReposicion)
        Me.rpgReporte.ItemLinks.Add(Me.btnParametrosMaximos)
        Me.rpgReporte.ItemLinks.Add(Me.btnAnalisisSurtido)
        Me.rpgReporte.ItemLinks.Add(Me.btnAnalisisVentasRA)
        Me.rpgReporte.ItemLinks.Add(Me.btnAnalisisTiendaLinea)
        Me.rpgReporte.ItemLinks.Add(Me.btnCalculoSOQ)
        Me.rpgReporte.ItemLinks.Add(Me.btnDevolucionCD)
        Me.rpgReporte.ItemLinks.Add(Me.btnPedidosECEnviadosDinet)
        Me.rpgReporte.Name = "rpgReporte"
        Me.rpgReporte.Text = "Reporte"
        '
        'RibbonPageGroup27
        '
        Me.RibbonPageGroup27.Name = "RibbonPageGroup27"
        Me.RibbonPageGroup27.Text = "RibbonPageGroup27"
        '
        'RibbonPageGroup28
        '
        Me.RibbonPageGroup28.Name = "RibbonPageGroup28"
        Me.RibbonPageGroup28.Text = "RibbonPageGroup28"
        '
        'RibbonPageGroup21
        '
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.Text = "RibbonPageGroup21"
        '
        'RibbonPageGroup23
        '
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.Text = "RibbonPageGroup23"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.Text = "RibbonPageGroup22"
        '
        'RibbonPageGroup24
        '
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.Text = "RibbonPageGroup24"
        '
        'RibbonPageGroup26
        '
        Me.RibbonPageGroup26.Name = "RibbonPageGroup26"
        Me.RibbonPageGroup26.Text = "RibbonPageGroup26"
        '
        'RibbonPageGroup25
        '
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnAnalisisDist)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnAsignacionGR)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnDetalleImportaciones)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        Me.RibbonPageGroup25.Text = "RibbonPageGroup25"
        '
        'RibbonPage9
        '
        Me.RibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup29})
        Me.RibbonPage9.Name = "RibbonPage9"
        Me.RibbonPage9.Text = "RibbonPage9"
        '
        'RibbonPageGroup29
        '
        Me.RibbonPageGroup29.ItemLinks.Add(Me.btnGCorporativasComercial)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.btnImpresionMasivaComercial)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.btnImpresionEtiquetasComercial)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.btnDetalleProductosComercial)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.btnAnalisisCompras_Comercial)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.btnRPL_Comercial)
        Me.RibbonPageGroup29.Name = "RibbonPageGroup29"
        Me.RibbonPageGroup29.Text = "RibbonPageGroup29"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.gNombreUsuario)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.Controller = Me.BarAndDockingController2
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'Main_Comercial
        '
        Me.ClientSize = New System.Drawing.Size(1157, 465)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IsMdiContainer = True
        Me.Name = "Main_Comercial"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "COMERCIAL"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents BarAndDockingController2 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVentasEfectivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRegistroVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClienes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidacionVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnliquidacionComodato As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVendedores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFormaPago As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnSerieDocumento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTipoCambio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFactura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBoleta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNotaCredito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNotaDebito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCotizaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasRemision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnListaPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoPrecio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidarConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCajaRegistradora As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCajas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCanales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZona As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRuta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnModulo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage

End Class
