Partial Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Inventarios))
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnAnalisisMovimientos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecalcularStocks = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisSaldosAlmacen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOP = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecepcionDocumentos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProgPagos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDocRechazados = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEntradaOC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecepcionDocumentosObra = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParteEntrada = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRequerimiento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecepcionarRequerimiento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalidaReq = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParteSalida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecepcionParteSalida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiaRemision = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrdenCompra = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProductos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMarcas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFamilia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnidadMedida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAlmacenes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMovimientoAlmacenes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProveedor = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup2 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup3 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup4 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup5 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup6 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup7 = New DevExpress.XtraBars.BarButtonGroup()
        Me.btnAnalisisMovimiento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockFecha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBindCard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsultasAlmacen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIngresoMErcaderia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalidaMercaderia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecalcularStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTomaInventario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAperturaInventarioInicial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInventarioInicial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKardexProducto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsumoMaquinaria = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSolicitud = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAprobacionSolicitudes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBandejaAprobacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiaIngreso = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiasAutomaticas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImpresionMasiva = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImpresionEtiquetas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTopes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransportista = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeparaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisSeparaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCuentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidacionSeparaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockCostos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockFechaCostos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKardexProductoCostos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCaracteristicas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrepararDespacho = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnulacionMasiva = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGenerarAnulados = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFichaTecnicaTelas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCambioClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImpresoras = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFirmas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBusquedaAvanzada = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUbicaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTrabajadores = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransformaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSkuClientes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecepcionDespachos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMaquinaria = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSolicitudesUsuario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportacionNathan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsumoPartidas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetalleMovimientos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoCambio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBindCardCostos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInventarioUnidades = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInventarioValorizado = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKardexAlmacen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLineaContable = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCostoVenta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSFvsSI = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMovNoValidos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSFVsSIPorAlmacen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMovimientosSaldoCero = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVariacionCostoUnit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCodigoAjusteCosto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferenciasInconsistentes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReposicionesLocal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReposicionesLocalColor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReposicionesCubicajeLocal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReposicionesPlantillaCurvas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportar_Parametros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametroMax = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportarReposiciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferencias = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListarParametros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRPL = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCruceSaldos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiaCorporativas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMarcaPorLocal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisTRF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferenciaAlmacenes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNivelStockTienda = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTRFPredistPorAprobar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisRQ = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInterfaces = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRequerimientoTela = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferenciasTelas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZona = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferenciasSuministros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCorteInventario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrivilegiosAlmacenes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKpis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCanal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametroTiendaLinea = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCalculoSOQ = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMaestroRutas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMaestroRepo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTrfParametros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnlisisSurtido = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevolucionCD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeparacionStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnControlAbastecimientos = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDockingMenuItem1 = New DevExpress.XtraBars.BarDockingMenuItem()
        Me.btnConfigConsignaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRPLM = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKPIs2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevCd = New DevExpress.XtraBars.BarButtonItem()
        Me.btnObsolescencia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetalleProductos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAuditoriaSaldo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisDetallado = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKardexVsAsiento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFamiliaSUNAT = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKardexVsVoucherXCuenta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPedidosECEnviadosDinet = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage10 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage9 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup27 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup35 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage11 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup50 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage12 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup36 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FichaTransferencias = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup28 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup26 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup34 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup32 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup31 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup30 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup33 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnMarca = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.RibbonPageGroup29 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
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
        Me.cbEmpresa.AutoHeight = False
        Me.cbEmpresa.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEmpresa.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_empresa", "Codigo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "Empresa")})
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cbEmpresa.Name = "cbEmpresa"
        Me.cbEmpresa.NullText = "[Empresa]"
        Me.cbEmpresa.ShowHeader = False
        Me.cbEmpresa.ValueMember = "idempresa"
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RepositoryItemMarqueeProgressBar1.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 250
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Cycle
        Me.RepositoryItemMarqueeProgressBar1.ShowTitle = True
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = CType(resources.GetObject("RibbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl.ColorScheme = CType(2, DevExpress.XtraBars.Ribbon.RibbonControlColorScheme)
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnAnalisisMovimientos, Me.btnRecalcularStocks, Me.btnAnalisisSaldosAlmacen, Me.btnOP, Me.btnRecepcionDocumentos, Me.btnProgPagos, Me.btnDocRechazados, Me.btnEntradaOC, Me.btnRecepcionDocumentosObra, Me.btnParteEntrada, Me.btnRequerimiento, Me.btnRecepcionarRequerimiento, Me.btnSalidaReq, Me.btnParteSalida, Me.btnRecepcionParteSalida, Me.btnGuiaRemision, Me.btnOrdenCompra, Me.btnProductos, Me.btnMarcas, Me.btnFamilia, Me.btnUnidadMedida, Me.btnAlmacenes, Me.btnMovimientoAlmacenes, Me.btnProveedor, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonGroup1, Me.BarButtonGroup2, Me.BarButtonGroup3, Me.BarButtonGroup4, Me.BarButtonGroup5, Me.BarButtonGroup6, Me.BarButtonGroup7, Me.btnAnalisisMovimiento, Me.btnAnalisisStock, Me.btnStockFecha, Me.btnStock, Me.btnBindCard, Me.btnConsultasAlmacen, Me.btnIngresoMErcaderia, Me.btnSalidaMercaderia, Me.btnRecalcularStock, Me.btnTomaInventario, Me.btnAperturaInventarioInicial, Me.btnInventarioInicial, Me.btnKardexProducto, Me.btnConsumoMaquinaria, Me.btnSolicitud, Me.btnAprobacionSolicitudes, Me.btnBandejaAprobacion, Me.btnParametros, Me.btnGuiaIngreso, Me.btnGuiasAutomaticas, Me.btnImpresionMasiva, Me.btnImpresionEtiquetas, Me.btnTopes, Me.btnTransportista, Me.btnSeparaciones, Me.btnAnalisisSeparaciones, Me.btnCuentas, Me.btnLiquidacionSeparaciones, Me.btnStockCostos, Me.btnStockFechaCostos, Me.btnKardexProductoCostos, Me.btnCaracteristicas, Me.btnPrepararDespacho, Me.btnAnulacionMasiva, Me.btnGenerarAnulados, Me.btnFichaTecnicaTelas, Me.btnCambioClave, Me.btnImpresoras, Me.btnFirmas, Me.btnBusquedaAvanzada, Me.btnActualizacion, Me.btnUbicaciones, Me.btnTrabajadores, Me.btnTransformaciones, Me.btnSkuClientes, Me.btnRecepcionDespachos, Me.btnMaquinaria, Me.btnSolicitudesUsuario, Me.btnImportacionNathan, Me.btnConsumoPartidas, Me.btnDetalleMovimientos, Me.btnTipoCambio, Me.btnBindCardCostos, Me.btnInventarioUnidades, Me.btnInventarioValorizado, Me.btnKardexAlmacen, Me.btnLineaContable, Me.btnCostoVenta, Me.btnSFvsSI, Me.btnMovNoValidos, Me.btnSFVsSIPorAlmacen, Me.btnMovimientosSaldoCero, Me.btnVariacionCostoUnit, Me.btnCodigoAjusteCosto, Me.btnTransferenciasInconsistentes, Me.btnReposicionesLocal, Me.btnReposicionesLocalColor, Me.btnReposicionesCubicajeLocal, Me.btnReposicionesPlantillaCurvas, Me.btnImportar_Parametros, Me.btnParametroMax, Me.btnImportarReposiciones, Me.btnTransferencias, Me.btnListarParametros, Me.btnRPL, Me.btnCruceSaldos, Me.btnGuiaCorporativas, Me.btnMarcaPorLocal, Me.btnAnalisisTRF, Me.btnTransferenciaAlmacenes, Me.btnNivelStockTienda, Me.btnTRFPredistPorAprobar, Me.btnAnalisisRQ, Me.btnInterfaces, Me.btnRequerimientoTela, Me.btnTransferenciasTelas, Me.btnZona, Me.btnTransferenciasSuministros, Me.btnCorteInventario, Me.btnPrivilegiosAlmacenes, Me.btnKpis, Me.btnCanal, Me.btnParametroTiendaLinea, Me.btnCalculoSOQ, Me.btnAnalisisVentas, Me.btnMaestroRutas, Me.btnMaestroRepo, Me.btnTrfParametros, Me.btnAnlisisSurtido, Me.btnDevolucionCD, Me.btnSeparacionStock, Me.btnControlAbastecimientos, Me.BarDockingMenuItem1, Me.btnConfigConsignaciones, Me.btnRPLM, Me.btnKPIs2, Me.btnDevCd, Me.btnObsolescencia, Me.btnDetalleProductos, Me.btnAuditoriaSaldo, Me.btnAnalisisDetallado, Me.btnKardexVsAsiento, Me.btnFamiliaSUNAT, Me.btnKardexVsVoucherXCuenta, Me.btnPedidosECEnviadosDinet})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 21
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage6, Me.RibbonPage10, Me.RibbonPage9, Me.RibbonPage7, Me.RibbonPage1, Me.RibbonPage11, Me.RibbonPage5, Me.RibbonPage12, Me.FichaTransferencias, Me.RibbonPage3})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(1157, 144)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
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
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "INVENTARIOS"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnAnalisisMovimientos
        '
        Me.btnAnalisisMovimientos.Id = 155
        Me.btnAnalisisMovimientos.Name = "btnAnalisisMovimientos"
        '
        'btnRecalcularStocks
        '
        Me.btnRecalcularStocks.Caption = "Recalcular Stocks"
        Me.btnRecalcularStocks.Id = 83
        Me.btnRecalcularStocks.LargeGlyph = CType(resources.GetObject("btnRecalcularStocks.LargeGlyph"), System.Drawing.Image)
        Me.btnRecalcularStocks.LargeWidth = 65
        Me.btnRecalcularStocks.Name = "btnRecalcularStocks"
        '
        'btnAnalisisSaldosAlmacen
        '
        Me.btnAnalisisSaldosAlmacen.Caption = "Analisis de Stock"
        Me.btnAnalisisSaldosAlmacen.Id = 90
        Me.btnAnalisisSaldosAlmacen.LargeGlyph = CType(resources.GetObject("btnAnalisisSaldosAlmacen.LargeGlyph"), System.Drawing.Image)
        Me.btnAnalisisSaldosAlmacen.LargeWidth = 65
        Me.btnAnalisisSaldosAlmacen.Name = "btnAnalisisSaldosAlmacen"
        '
        'btnOP
        '
        Me.btnOP.Caption = "Orden de Produccion"
        Me.btnOP.Id = 95
        Me.btnOP.LargeGlyph = CType(resources.GetObject("btnOP.LargeGlyph"), System.Drawing.Image)
        Me.btnOP.LargeWidth = 65
        Me.btnOP.Name = "btnOP"
        '
        'btnRecepcionDocumentos
        '
        Me.btnRecepcionDocumentos.Caption = "Recepccion Documentos"
        Me.btnRecepcionDocumentos.Id = 116
        Me.btnRecepcionDocumentos.LargeGlyph = CType(resources.GetObject("btnRecepcionDocumentos.LargeGlyph"), System.Drawing.Image)
        Me.btnRecepcionDocumentos.LargeWidth = 70
        Me.btnRecepcionDocumentos.Name = "btnRecepcionDocumentos"
        '
        'btnProgPagos
        '
        Me.btnProgPagos.Caption = "Programacion de Pagos"
        Me.btnProgPagos.Id = 117
        Me.btnProgPagos.LargeGlyph = CType(resources.GetObject("btnProgPagos.LargeGlyph"), System.Drawing.Image)
        Me.btnProgPagos.LargeWidth = 70
        Me.btnProgPagos.Name = "btnProgPagos"
        '
        'btnDocRechazados
        '
        Me.btnDocRechazados.Caption = "Documentos Rechazados"
        Me.btnDocRechazados.Id = 118
        Me.btnDocRechazados.LargeGlyph = CType(resources.GetObject("btnDocRechazados.LargeGlyph"), System.Drawing.Image)
        Me.btnDocRechazados.LargeWidth = 70
        Me.btnDocRechazados.Name = "btnDocRechazados"
        '
        'btnEntradaOC
        '
        Me.btnEntradaOC.Caption = "Entrada con O.C."
        Me.btnEntradaOC.Id = 123
        Me.btnEntradaOC.LargeGlyph = CType(resources.GetObject("btnEntradaOC.LargeGlyph"), System.Drawing.Image)
        Me.btnEntradaOC.LargeWidth = 65
        Me.btnEntradaOC.Name = "btnEntradaOC"
        '
        'btnRecepcionDocumentosObra
        '
        Me.btnRecepcionDocumentosObra.Caption = "Recepcion Documentos"
        Me.btnRecepcionDocumentosObra.Id = 124
        Me.btnRecepcionDocumentosObra.LargeGlyph = CType(resources.GetObject("btnRecepcionDocumentosObra.LargeGlyph"), System.Drawing.Image)
        Me.btnRecepcionDocumentosObra.LargeWidth = 70
        Me.btnRecepcionDocumentosObra.Name = "btnRecepcionDocumentosObra"
        '
        'btnParteEntrada
        '
        Me.btnParteEntrada.Caption = "Parte de Entrada"
        Me.btnParteEntrada.Id = 125
        Me.btnParteEntrada.LargeGlyph = CType(resources.GetObject("btnParteEntrada.LargeGlyph"), System.Drawing.Image)
        Me.btnParteEntrada.LargeWidth = 65
        Me.btnParteEntrada.Name = "btnParteEntrada"
        '
        'btnRequerimiento
        '
        Me.btnRequerimiento.Caption = "Requerimientos"
        Me.btnRequerimiento.Id = 126
        Me.btnRequerimiento.LargeGlyph = CType(resources.GetObject("btnRequerimiento.LargeGlyph"), System.Drawing.Image)
        Me.btnRequerimiento.LargeWidth = 85
        Me.btnRequerimiento.Name = "btnRequerimiento"
        '
        'btnRecepcionarRequerimiento
        '
        Me.btnRecepcionarRequerimiento.Caption = "Recepción Requerimientos"
        Me.btnRecepcionarRequerimiento.Id = 127
        Me.btnRecepcionarRequerimiento.LargeGlyph = CType(resources.GetObject("btnRecepcionarRequerimiento.LargeGlyph"), System.Drawing.Image)
        Me.btnRecepcionarRequerimiento.LargeWidth = 85
        Me.btnRecepcionarRequerimiento.Name = "btnRecepcionarRequerimiento"
        '
        'btnSalidaReq
        '
        Me.btnSalidaReq.Caption = "Salida con Requerimiento"
        Me.btnSalidaReq.Id = 128
        Me.btnSalidaReq.LargeGlyph = CType(resources.GetObject("btnSalidaReq.LargeGlyph"), System.Drawing.Image)
        Me.btnSalidaReq.LargeWidth = 80
        Me.btnSalidaReq.Name = "btnSalidaReq"
        '
        'btnParteSalida
        '
        Me.btnParteSalida.Caption = "Parte de Salida"
        Me.btnParteSalida.Id = 129
        Me.btnParteSalida.LargeGlyph = CType(resources.GetObject("btnParteSalida.LargeGlyph"), System.Drawing.Image)
        Me.btnParteSalida.LargeWidth = 65
        Me.btnParteSalida.Name = "btnParteSalida"
        '
        'btnRecepcionParteSalida
        '
        Me.btnRecepcionParteSalida.Caption = "Recepcion Parte Salida"
        Me.btnRecepcionParteSalida.Id = 130
        Me.btnRecepcionParteSalida.LargeGlyph = CType(resources.GetObject("btnRecepcionParteSalida.LargeGlyph"), System.Drawing.Image)
        Me.btnRecepcionParteSalida.LargeWidth = 70
        Me.btnRecepcionParteSalida.Name = "btnRecepcionParteSalida"
        '
        'btnGuiaRemision
        '
        Me.btnGuiaRemision.Caption = "Guía de Remisión"
        Me.btnGuiaRemision.Id = 131
        Me.btnGuiaRemision.LargeGlyph = CType(resources.GetObject("btnGuiaRemision.LargeGlyph"), System.Drawing.Image)
        Me.btnGuiaRemision.LargeWidth = 65
        Me.btnGuiaRemision.Name = "btnGuiaRemision"
        '
        'btnOrdenCompra
        '
        Me.btnOrdenCompra.Caption = "Orden de Compra"
        Me.btnOrdenCompra.Id = 134
        Me.btnOrdenCompra.LargeGlyph = My.Resources.Resources.folder_edit
        Me.btnOrdenCompra.LargeWidth = 70
        Me.btnOrdenCompra.Name = "btnOrdenCompra"
        '
        'btnProductos
        '
        Me.btnProductos.Caption = "Productos"
        Me.btnProductos.Id = 135
        Me.btnProductos.LargeGlyph = My.Resources.Resources.tablet
        Me.btnProductos.LargeWidth = 65
        Me.btnProductos.Name = "btnProductos"
        '
        'btnMarcas
        '
        Me.btnMarcas.Caption = "Marcas"
        Me.btnMarcas.Glyph = My.Resources.Resources.green_button
        Me.btnMarcas.Id = 136
        Me.btnMarcas.Name = "btnMarcas"
        '
        'btnFamilia
        '
        Me.btnFamilia.Caption = "Familia de Productos"
        Me.btnFamilia.Glyph = My.Resources.Resources.green_button
        Me.btnFamilia.Id = 137
        Me.btnFamilia.Name = "btnFamilia"
        '
        'btnUnidadMedida
        '
        Me.btnUnidadMedida.Caption = "Unidad Medida"
        Me.btnUnidadMedida.Glyph = My.Resources.Resources.green_button
        Me.btnUnidadMedida.Id = 138
        Me.btnUnidadMedida.Name = "btnUnidadMedida"
        '
        'btnAlmacenes
        '
        Me.btnAlmacenes.Caption = "Almacenes"
        Me.btnAlmacenes.Glyph = My.Resources.Resources.green_button
        Me.btnAlmacenes.Id = 139
        Me.btnAlmacenes.Name = "btnAlmacenes"
        '
        'btnMovimientoAlmacenes
        '
        Me.btnMovimientoAlmacenes.Caption = "Movimiento de Almacenes"
        Me.btnMovimientoAlmacenes.Glyph = My.Resources.Resources.green_button
        Me.btnMovimientoAlmacenes.Id = 140
        Me.btnMovimientoAlmacenes.Name = "btnMovimientoAlmacenes"
        '
        'btnProveedor
        '
        Me.btnProveedor.Caption = "Proveedores"
        Me.btnProveedor.Id = 141
        Me.btnProveedor.LargeGlyph = My.Resources.Resources.add_user1
        Me.btnProveedor.Name = "btnProveedor"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 142
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 143
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Id = 144
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem6.Id = 145
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Id = 146
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem8.Id = 147
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Caption = "BarButtonGroup1"
        Me.BarButtonGroup1.Id = 148
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'BarButtonGroup2
        '
        Me.BarButtonGroup2.Caption = "BarButtonGroup2"
        Me.BarButtonGroup2.Id = 149
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        '
        'BarButtonGroup3
        '
        Me.BarButtonGroup3.Caption = "BarButtonGroup3"
        Me.BarButtonGroup3.Id = 150
        Me.BarButtonGroup3.Name = "BarButtonGroup3"
        '
        'BarButtonGroup4
        '
        Me.BarButtonGroup4.Caption = "BarButtonGroup4"
        Me.BarButtonGroup4.Id = 151
        Me.BarButtonGroup4.Name = "BarButtonGroup4"
        '
        'BarButtonGroup5
        '
        Me.BarButtonGroup5.Caption = "BarButtonGroup5"
        Me.BarButtonGroup5.Id = 152
        Me.BarButtonGroup5.Name = "BarButtonGroup5"
        '
        'BarButtonGroup6
        '
        Me.BarButtonGroup6.Caption = "BarButtonGroup6"
        Me.BarButtonGroup6.Id = 153
        Me.BarButtonGroup6.Name = "BarButtonGroup6"
        '
        'BarButtonGroup7
        '
        Me.BarButtonGroup7.Caption = "BarButtonGroup7"
        Me.BarButtonGroup7.Id = 154
        Me.BarButtonGroup7.Name = "BarButtonGroup7"
        '
        'btnAnalisisMovimiento
        '
        Me.btnAnalisisMovimiento.Caption = "Análisis de Movimientos"
        Me.btnAnalisisMovimiento.Id = 157
        Me.btnAnalisisMovimiento.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnAnalisisMovimiento.LargeWidth = 70
        Me.btnAnalisisMovimiento.Name = "btnAnalisisMovimiento"
        '
        'btnAnalisisStock
        '
        Me.btnAnalisisStock.Caption = "Análisis de Stock"
        Me.btnAnalisisStock.Id = 158
        Me.btnAnalisisStock.LargeGlyph = My.Resources.Resources.folder_search
        Me.btnAnalisisStock.LargeWidth = 65
        Me.btnAnalisisStock.Name = "btnAnalisisStock"
        '
        'btnStockFecha
        '
        Me.btnStockFecha.Caption = "Stock a la fecha"
        Me.btnStockFecha.Id = 160
        Me.btnStockFecha.LargeGlyph = My.Resources.Resources.calendar
        Me.btnStockFecha.LargeWidth = 65
        Me.btnStockFecha.Name = "btnStockFecha"
        '
        'btnStock
        '
        Me.btnStock.Caption = "Stock"
        Me.btnStock.Id = 161
        Me.btnStock.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnStock.LargeWidth = 65
        Me.btnStock.Name = "btnStock"
        '
        'btnBindCard
        '
        Me.btnBindCard.Caption = "Bind Card"
        Me.btnBindCard.Glyph = My.Resources.Resources.green_button
        Me.btnBindCard.Id = 162
        Me.btnBindCard.Name = "btnBindCard"
        '
        'btnConsultasAlmacen
        '
        Me.btnConsultasAlmacen.Caption = "Consultas Almacen"
        Me.btnConsultasAlmacen.Id = 164
        Me.btnConsultasAlmacen.LargeGlyph = My.Resources.Resources.phone_book_edit
        Me.btnConsultasAlmacen.LargeWidth = 65
        Me.btnConsultasAlmacen.Name = "btnConsultasAlmacen"
        '
        'btnIngresoMErcaderia
        '
        Me.btnIngresoMErcaderia.Caption = "Ingreso de Mercaderia"
        Me.btnIngresoMErcaderia.Id = 165
        Me.btnIngresoMErcaderia.LargeGlyph = My.Resources.Resources.add
        Me.btnIngresoMErcaderia.LargeWidth = 65
        Me.btnIngresoMErcaderia.Name = "btnIngresoMErcaderia"
        '
        'btnSalidaMercaderia
        '
        Me.btnSalidaMercaderia.Caption = "Salida de Mercaderia"
        Me.btnSalidaMercaderia.Id = 166
        Me.btnSalidaMercaderia.LargeGlyph = My.Resources.Resources.remove
        Me.btnSalidaMercaderia.LargeWidth = 65
        Me.btnSalidaMercaderia.Name = "btnSalidaMercaderia"
        '
        'btnRecalcularStock
        '
        Me.btnRecalcularStock.Caption = "Recalcular Stock"
        Me.btnRecalcularStock.Id = 167
        Me.btnRecalcularStock.LargeGlyph = My.Resources.Resources.process_down
        Me.btnRecalcularStock.LargeWidth = 65
        Me.btnRecalcularStock.Name = "btnRecalcularStock"
        '
        'btnTomaInventario
        '
        Me.btnTomaInventario.Caption = "Toma de Inventario"
        Me.btnTomaInventario.Glyph = My.Resources.Resources.green_button
        Me.btnTomaInventario.Id = 168
        Me.btnTomaInventario.Name = "btnTomaInventario"
        '
        'btnAperturaInventarioInicial
        '
        Me.btnAperturaInventarioInicial.Caption = "Apertura de Inventario Inicial"
        Me.btnAperturaInventarioInicial.Glyph = My.Resources.Resources.green_button
        Me.btnAperturaInventarioInicial.Id = 169
        Me.btnAperturaInventarioInicial.Name = "btnAperturaInventarioInicial"
        '
        'btnInventarioInicial
        '
        Me.btnInventarioInicial.Caption = "Inventario Inicial"
        Me.btnInventarioInicial.Glyph = My.Resources.Resources.green_button
        Me.btnInventarioInicial.Id = 170
        Me.btnInventarioInicial.Name = "btnInventarioInicial"
        '
        'btnKardexProducto
        '
        Me.btnKardexProducto.Caption = "Kardex por Producto"
        Me.btnKardexProducto.Glyph = My.Resources.Resources.green_button
        Me.btnKardexProducto.Id = 171
        Me.btnKardexProducto.Name = "btnKardexProducto"
        '
        'btnConsumoMaquinaria
        '
        Me.btnConsumoMaquinaria.Caption = "Consumo de Maquinaria"
        Me.btnConsumoMaquinaria.Id = 172
        Me.btnConsumoMaquinaria.LargeGlyph = My.Resources.Resources.chart
        Me.btnConsumoMaquinaria.Name = "btnConsumoMaquinaria"
        '
        'btnSolicitud
        '
        Me.btnSolicitud.Caption = "Solicitudes"
        Me.btnSolicitud.Id = 176
        Me.btnSolicitud.LargeGlyph = My.Resources.Resources.notebook_edit
        Me.btnSolicitud.LargeWidth = 70
        Me.btnSolicitud.Name = "btnSolicitud"
        '
        'btnAprobacionSolicitudes
        '
        Me.btnAprobacionSolicitudes.Caption = "Aprobación Solicitudes"
        Me.btnAprobacionSolicitudes.Id = 181
        Me.btnAprobacionSolicitudes.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnAprobacionSolicitudes.LargeWidth = 70
        Me.btnAprobacionSolicitudes.Name = "btnAprobacionSolicitudes"
        '
        'btnBandejaAprobacion
        '
        Me.btnBandejaAprobacion.Caption = "Aprobación de O.C."
        Me.btnBandejaAprobacion.Id = 182
        Me.btnBandejaAprobacion.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnBandejaAprobacion.LargeWidth = 70
        Me.btnBandejaAprobacion.Name = "btnBandejaAprobacion"
        '
        'btnParametros
        '
        Me.btnParametros.Caption = "Parámetros"
        Me.btnParametros.Id = 183
        Me.btnParametros.LargeGlyph = My.Resources.Resources.process_info
        Me.btnParametros.LargeWidth = 70
        Me.btnParametros.Name = "btnParametros"
        '
        'btnGuiaIngreso
        '
        Me.btnGuiaIngreso.Caption = "Guías de Ingreso"
        Me.btnGuiaIngreso.Id = 184
        Me.btnGuiaIngreso.LargeGlyph = My.Resources.Resources.shopping_cart
        Me.btnGuiaIngreso.LargeWidth = 65
        Me.btnGuiaIngreso.Name = "btnGuiaIngreso"
        Me.btnGuiaIngreso.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnGuiasAutomaticas
        '
        Me.btnGuiasAutomaticas.Caption = "Guias Automaticas"
        Me.btnGuiasAutomaticas.Glyph = My.Resources.Resources.green_button
        Me.btnGuiasAutomaticas.Id = 185
        Me.btnGuiasAutomaticas.Name = "btnGuiasAutomaticas"
        '
        'btnImpresionMasiva
        '
        Me.btnImpresionMasiva.Caption = "Impresion Masiva"
        Me.btnImpresionMasiva.Glyph = My.Resources.Resources.green_button
        Me.btnImpresionMasiva.Id = 186
        Me.btnImpresionMasiva.Name = "btnImpresionMasiva"
        '
        'btnImpresionEtiquetas
        '
        Me.btnImpresionEtiquetas.Caption = "Impresion de etiquetas"
        Me.btnImpresionEtiquetas.Glyph = My.Resources.Resources.green_button
        Me.btnImpresionEtiquetas.Id = 187
        Me.btnImpresionEtiquetas.Name = "btnImpresionEtiquetas"
        '
        'btnTopes
        '
        Me.btnTopes.Caption = "Mínimos / Máximos"
        Me.btnTopes.Glyph = My.Resources.Resources.green_button
        Me.btnTopes.Id = 188
        Me.btnTopes.Name = "btnTopes"
        '
        'btnTransportista
        '
        Me.btnTransportista.Caption = "Transportistas"
        Me.btnTransportista.Glyph = My.Resources.Resources.green_button
        Me.btnTransportista.Id = 189
        Me.btnTransportista.Name = "btnTransportista"
        '
        'btnSeparaciones
        '
        Me.btnSeparaciones.Caption = "Separaciones"
        Me.btnSeparaciones.Id = 190
        Me.btnSeparaciones.LargeGlyph = My.Resources.Resources.attachment2
        Me.btnSeparaciones.Name = "btnSeparaciones"
        '
        'btnAnalisisSeparaciones
        '
        Me.btnAnalisisSeparaciones.Caption = "Analisis de Separaciones"
        Me.btnAnalisisSeparaciones.Id = 191
        Me.btnAnalisisSeparaciones.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisSeparaciones.Name = "btnAnalisisSeparaciones"
        '
        'btnCuentas
        '
        Me.btnCuentas.Caption = "Familia Cuentas"
        Me.btnCuentas.Glyph = My.Resources.Resources.green_button
        Me.btnCuentas.Id = 192
        Me.btnCuentas.Name = "btnCuentas"
        '
        'btnLiquidacionSeparaciones
        '
        Me.btnLiquidacionSeparaciones.Caption = "Liquidación Separaciones"
        Me.btnLiquidacionSeparaciones.Id = 193
        Me.btnLiquidacionSeparaciones.LargeGlyph = My.Resources.Resources.phone_book_edit
        Me.btnLiquidacionSeparaciones.LargeWidth = 75
        Me.btnLiquidacionSeparaciones.Name = "btnLiquidacionSeparaciones"
        '
        'btnStockCostos
        '
        Me.btnStockCostos.Caption = "Stock Valorizado"
        Me.btnStockCostos.Glyph = My.Resources.Resources.green_button
        Me.btnStockCostos.Id = 195
        Me.btnStockCostos.Name = "btnStockCostos"
        '
        'btnStockFechaCostos
        '
        Me.btnStockFechaCostos.Caption = "Stock a la fecha Valorizado"
        Me.btnStockFechaCostos.Glyph = My.Resources.Resources.green_button
        Me.btnStockFechaCostos.Id = 196
        Me.btnStockFechaCostos.Name = "btnStockFechaCostos"
        '
        'btnKardexProductoCostos
        '
        Me.btnKardexProductoCostos.Caption = "Kardex Valorizado"
        Me.btnKardexProductoCostos.Glyph = My.Resources.Resources.green_button
        Me.btnKardexProductoCostos.Id = 197
        Me.btnKardexProductoCostos.Name = "btnKardexProductoCostos"
        '
        'btnCaracteristicas
        '
        Me.btnCaracteristicas.Caption = "Características"
        Me.btnCaracteristicas.Glyph = My.Resources.Resources.green_button
        Me.btnCaracteristicas.Id = 198
        Me.btnCaracteristicas.Name = "btnCaracteristicas"
        '
        'btnPrepararDespacho
        '
        Me.btnPrepararDespacho.Caption = "Preparar Despacho"
        Me.btnPrepararDespacho.Glyph = My.Resources.Resources.green_button
        Me.btnPrepararDespacho.Id = 199
        Me.btnPrepararDespacho.Name = "btnPrepararDespacho"
        '
        'btnAnulacionMasiva
        '
        Me.btnAnulacionMasiva.Caption = "Anulación Masiva"
        Me.btnAnulacionMasiva.Glyph = My.Resources.Resources.green_button
        Me.btnAnulacionMasiva.Id = 200
        Me.btnAnulacionMasiva.Name = "btnAnulacionMasiva"
        '
        'btnGenerarAnulados
        '
        Me.btnGenerarAnulados.Caption = "Generar Doc Anulados"
        Me.btnGenerarAnulados.Glyph = My.Resources.Resources.green_button
        Me.btnGenerarAnulados.Id = 201
        Me.btnGenerarAnulados.Name = "btnGenerarAnulados"
        '
        'btnFichaTecnicaTelas
        '
        Me.btnFichaTecnicaTelas.Caption = "Ficha Técnica"
        Me.btnFichaTecnicaTelas.Id = 203
        Me.btnFichaTecnicaTelas.LargeGlyph = My.Resources.Resources.folder_accept
        Me.btnFichaTecnicaTelas.LargeWidth = 65
        Me.btnFichaTecnicaTelas.Name = "btnFichaTecnicaTelas"
        '
        'btnCambioClave
        '
        Me.btnCambioClave.Caption = "Cambio de clave"
        Me.btnCambioClave.Id = 204
        Me.btnCambioClave.LargeGlyph = My.Resources.Resources.lock
        Me.btnCambioClave.LargeWidth = 65
        Me.btnCambioClave.Name = "btnCambioClave"
        '
        'btnImpresoras
        '
        Me.btnImpresoras.Caption = "Impresoras"
        Me.btnImpresoras.Glyph = My.Resources.Resources.green_button
        Me.btnImpresoras.Id = 206
        Me.btnImpresoras.Name = "btnImpresoras"
        '
        'btnFirmas
        '
        Me.btnFirmas.Caption = "Firmas"
        Me.btnFirmas.Glyph = My.Resources.Resources.green_button
        Me.btnFirmas.Id = 207
        Me.btnFirmas.Name = "btnFirmas"
        '
        'btnBusquedaAvanzada
        '
        Me.btnBusquedaAvanzada.Caption = "Búsqueda Avanzada"
        Me.btnBusquedaAvanzada.Id = 208
        Me.btnBusquedaAvanzada.LargeGlyph = My.Resources.Resources.search_add
        Me.btnBusquedaAvanzada.LargeWidth = 65
        Me.btnBusquedaAvanzada.Name = "btnBusquedaAvanzada"
        '
        'btnActualizacion
        '
        Me.btnActualizacion.Caption = "Buscar Actualización"
        Me.btnActualizacion.Id = 209
        Me.btnActualizacion.LargeGlyph = My.Resources.Resources.globe
        Me.btnActualizacion.Name = "btnActualizacion"
        '
        'btnUbicaciones
        '
        Me.btnUbicaciones.Caption = "Ubicaciones"
        Me.btnUbicaciones.Glyph = My.Resources.Resources.green_button
        Me.btnUbicaciones.Id = 210
        Me.btnUbicaciones.Name = "btnUbicaciones"
        Me.btnUbicaciones.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnTrabajadores
        '
        Me.btnTrabajadores.Caption = "Trabajadores"
        Me.btnTrabajadores.Glyph = My.Resources.Resources.green_button
        Me.btnTrabajadores.Id = 211
        Me.btnTrabajadores.Name = "btnTrabajadores"
        '
        'btnTransformaciones
        '
        Me.btnTransformaciones.Caption = "Transformaciones"
        Me.btnTransformaciones.Id = 212
        Me.btnTransformaciones.LargeGlyph = My.Resources.Resources.factory
        Me.btnTransformaciones.Name = "btnTransformaciones"
        '
        'btnSkuClientes
        '
        Me.btnSkuClientes.Caption = "Sku Clientes"
        Me.btnSkuClientes.Glyph = My.Resources.Resources.green_button
        Me.btnSkuClientes.Id = 216
        Me.btnSkuClientes.Name = "btnSkuClientes"
        '
        'btnRecepcionDespachos
        '
        Me.btnRecepcionDespachos.Caption = "Recepción Despachos"
        Me.btnRecepcionDespachos.Id = 217
        Me.btnRecepcionDespachos.LargeGlyph = My.Resources.Resources.shopping_cart_accept
        Me.btnRecepcionDespachos.LargeWidth = 65
        Me.btnRecepcionDespachos.Name = "btnRecepcionDespachos"
        '
        'btnMaquinaria
        '
        Me.btnMaquinaria.Caption = "Maquinaria"
        Me.btnMaquinaria.Glyph = My.Resources.Resources.green_button
        Me.btnMaquinaria.Id = 218
        Me.btnMaquinaria.Name = "btnMaquinaria"
        '
        'btnSolicitudesUsuario
        '
        Me.btnSolicitudesUsuario.Caption = "Solicitudes por Usuario"
        Me.btnSolicitudesUsuario.Id = 219
        Me.btnSolicitudesUsuario.LargeGlyph = My.Resources.Resources.notebook_edit
        Me.btnSolicitudesUsuario.Name = "btnSolicitudesUsuario"
        '
        'btnImportacionNathan
        '
        Me.btnImportacionNathan.Caption = "Importación Alfombras"
        Me.btnImportacionNathan.Glyph = My.Resources.Resources.green_button
        Me.btnImportacionNathan.Id = 220
        Me.btnImportacionNathan.Name = "btnImportacionNathan"
        '
        'btnConsumoPartidas
        '
        Me.btnConsumoPartidas.Caption = "Consumos por Partidas"
        Me.btnConsumoPartidas.Id = 221
        Me.btnConsumoPartidas.LargeGlyph = My.Resources.Resources.chart
        Me.btnConsumoPartidas.Name = "btnConsumoPartidas"
        '
        'btnDetalleMovimientos
        '
        Me.btnDetalleMovimientos.Caption = "Detalle Movimientos"
        Me.btnDetalleMovimientos.Id = 222
        Me.btnDetalleMovimientos.LargeGlyph = My.Resources.Resources.book_search1
        Me.btnDetalleMovimientos.Name = "btnDetalleMovimientos"
        '
        'btnTipoCambio
        '
        Me.btnTipoCambio.Caption = "Tipo de Cambio"
        Me.btnTipoCambio.Glyph = My.Resources.Resources.green_button
        Me.btnTipoCambio.Id = 223
        Me.btnTipoCambio.Name = "btnTipoCambio"
        '
        'btnBindCardCostos
        '
        Me.btnBindCardCostos.Caption = "Bind Card Valorizado"
        Me.btnBindCardCostos.Glyph = My.Resources.Resources.green_button
        Me.btnBindCardCostos.Id = 224
        Me.btnBindCardCostos.Name = "btnBindCardCostos"
        '
        'btnInventarioUnidades
        '
        Me.btnInventarioUnidades.Caption = "Inventario Unidades"
        Me.btnInventarioUnidades.Glyph = My.Resources.Resources.green_button
        Me.btnInventarioUnidades.Id = 225
        Me.btnInventarioUnidades.Name = "btnInventarioUnidades"
        '
        'btnInventarioValorizado
        '
        Me.btnInventarioValorizado.Caption = "Inventario Valorizado"
        Me.btnInventarioValorizado.Glyph = My.Resources.Resources.green_button
        Me.btnInventarioValorizado.Id = 226
        Me.btnInventarioValorizado.Name = "btnInventarioValorizado"
        '
        'btnKardexAlmacen
        '
        Me.btnKardexAlmacen.Caption = "Kardex Por Almacén"
        Me.btnKardexAlmacen.Glyph = My.Resources.Resources.green_button
        Me.btnKardexAlmacen.Id = 227
        Me.btnKardexAlmacen.Name = "btnKardexAlmacen"
        '
        'btnLineaContable
        '
        Me.btnLineaContable.Caption = "Linea Contable"
        Me.btnLineaContable.Glyph = My.Resources.Resources.green_button
        Me.btnLineaContable.Id = 228
        Me.btnLineaContable.Name = "btnLineaContable"
        '
        'btnCostoVenta
        '
        Me.btnCostoVenta.Caption = "Costo de Ventas"
        Me.btnCostoVenta.Id = 229
        Me.btnCostoVenta.LargeGlyph = My.Resources.Resources.gerencial
        Me.btnCostoVenta.LargeWidth = 65
        Me.btnCostoVenta.Name = "btnCostoVenta"
        '
        'btnSFvsSI
        '
        Me.btnSFvsSI.Caption = "Saldo Final vs Saldo Inicial"
        Me.btnSFvsSI.Glyph = My.Resources.Resources.orange_button
        Me.btnSFvsSI.Id = 230
        Me.btnSFvsSI.Name = "btnSFvsSI"
        '
        'btnMovNoValidos
        '
        Me.btnMovNoValidos.Caption = "Movimientos no valorizados"
        Me.btnMovNoValidos.Glyph = My.Resources.Resources.orange_button
        Me.btnMovNoValidos.Id = 231
        Me.btnMovNoValidos.Name = "btnMovNoValidos"
        '
        'btnSFVsSIPorAlmacen
        '
        Me.btnSFVsSIPorAlmacen.Caption = "Diferencias por Almacén"
        Me.btnSFVsSIPorAlmacen.Glyph = My.Resources.Resources.orange_button
        Me.btnSFVsSIPorAlmacen.Id = 233
        Me.btnSFVsSIPorAlmacen.Name = "btnSFVsSIPorAlmacen"
        '
        'btnMovimientosSaldoCero
        '
        Me.btnMovimientosSaldoCero.Caption = "Movimientos Saldo en Negativo"
        Me.btnMovimientosSaldoCero.Glyph = My.Resources.Resources.orange_button
        Me.btnMovimientosSaldoCero.Id = 234
        Me.btnMovimientosSaldoCero.Name = "btnMovimientosSaldoCero"
        '
        'btnVariacionCostoUnit
        '
        Me.btnVariacionCostoUnit.Caption = "Variación Costo Unit."
        Me.btnVariacionCostoUnit.Glyph = My.Resources.Resources.orange_button
        Me.btnVariacionCostoUnit.Id = 235
        Me.btnVariacionCostoUnit.Name = "btnVariacionCostoUnit"
        '
        'btnCodigoAjusteCosto
        '
        Me.btnCodigoAjusteCosto.Caption = "Códigos con Ajuste de Costo"
        Me.btnCodigoAjusteCosto.Glyph = My.Resources.Resources.orange_button
        Me.btnCodigoAjusteCosto.Id = 236
        Me.btnCodigoAjusteCosto.Name = "btnCodigoAjusteCosto"
        '
        'btnTransferenciasInconsistentes
        '
        Me.btnTransferenciasInconsistentes.Caption = "Trans. Inconsistentes"
        Me.btnTransferenciasInconsistentes.Glyph = My.Resources.Resources.orange_button
        Me.btnTransferenciasInconsistentes.Id = 237
        Me.btnTransferenciasInconsistentes.Name = "btnTransferenciasInconsistentes"
        '
        'btnReposicionesLocal
        '
        Me.btnReposicionesLocal.Caption = "Local"
        Me.btnReposicionesLocal.Glyph = My.Resources.Resources.green_button
        Me.btnReposicionesLocal.Id = 238
        Me.btnReposicionesLocal.Name = "btnReposicionesLocal"
        '
        'btnReposicionesLocalColor
        '
        Me.btnReposicionesLocalColor.Caption = "Color"
        Me.btnReposicionesLocalColor.Glyph = My.Resources.Resources.green_button
        Me.btnReposicionesLocalColor.Id = 239
        Me.btnReposicionesLocalColor.Name = "btnReposicionesLocalColor"
        '
        'btnReposicionesCubicajeLocal
        '
        Me.btnReposicionesCubicajeLocal.Caption = "Cubicaje"
        Me.btnReposicionesCubicajeLocal.Glyph = My.Resources.Resources.green_button
        Me.btnReposicionesCubicajeLocal.Id = 240
        Me.btnReposicionesCubicajeLocal.Name = "btnReposicionesCubicajeLocal"
        '
        'btnReposicionesPlantillaCurvas
        '
        Me.btnReposicionesPlantillaCurvas.Caption = "Curvas"
        Me.btnReposicionesPlantillaCurvas.Glyph = My.Resources.Resources.green_button
        Me.btnReposicionesPlantillaCurvas.Id = 241
        Me.btnReposicionesPlantillaCurvas.Name = "btnReposicionesPlantillaCurvas"
        '
        'btnImportar_Parametros
        '
        Me.btnImportar_Parametros.Caption = "Imp. Parámetros"
        Me.btnImportar_Parametros.Glyph = My.Resources.Resources.green_button
        Me.btnImportar_Parametros.Id = 242
        Me.btnImportar_Parametros.Name = "btnImportar_Parametros"
        '
        'btnParametroMax
        '
        Me.btnParametroMax.Caption = "Parámetros Máximos"
        Me.btnParametroMax.Glyph = My.Resources.Resources.green_button
        Me.btnParametroMax.Id = 244
        Me.btnParametroMax.Name = "btnParametroMax"
        '
        'btnImportarReposiciones
        '
        Me.btnImportarReposiciones.Caption = "Importar"
        Me.btnImportarReposiciones.Glyph = My.Resources.Resources.process_down
        Me.btnImportarReposiciones.Id = 243
        Me.btnImportarReposiciones.Name = "btnImportarReposiciones"
        '
        'btnTransferencias
        '
        Me.btnTransferencias.Caption = "Transferencias"
        Me.btnTransferencias.Glyph = My.Resources.Resources.green_button
        Me.btnTransferencias.Id = 244
        Me.btnTransferencias.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnTransferencias.Name = "btnTransferencias"
        '
        'btnListarParametros
        '
        Me.btnListarParametros.Caption = "Listar Parámetros"
        Me.btnListarParametros.Glyph = My.Resources.Resources.green_button
        Me.btnListarParametros.Id = 246
        Me.btnListarParametros.Name = "btnListarParametros"
        '
        'btnRPL
        '
        Me.btnRPL.Caption = "RPL"
        Me.btnRPL.Id = 247
        Me.btnRPL.LargeGlyph = My.Resources.Resources.chart1
        Me.btnRPL.LargeWidth = 65
        Me.btnRPL.Name = "btnRPL"
        '
        'btnCruceSaldos
        '
        Me.btnCruceSaldos.Caption = "Cruce de Saldos"
        Me.btnCruceSaldos.Id = 248
        Me.btnCruceSaldos.LargeGlyph = My.Resources.Resources.calendar
        Me.btnCruceSaldos.LargeWidth = 65
        Me.btnCruceSaldos.Name = "btnCruceSaldos"
        '
        'btnGuiaCorporativas
        '
        Me.btnGuiaCorporativas.Caption = "Guías Corporativas"
        Me.btnGuiaCorporativas.Glyph = My.Resources.Resources.green_button
        Me.btnGuiaCorporativas.Id = 249
        Me.btnGuiaCorporativas.Name = "btnGuiaCorporativas"
        '
        'btnMarcaPorLocal
        '
        Me.btnMarcaPorLocal.Caption = "Marcas por Local"
        Me.btnMarcaPorLocal.Glyph = My.Resources.Resources.green_button
        Me.btnMarcaPorLocal.Id = 250
        Me.btnMarcaPorLocal.Name = "btnMarcaPorLocal"
        '
        'btnAnalisisTRF
        '
        Me.btnAnalisisTRF.Caption = "Análisis de TRF"
        Me.btnAnalisisTRF.Id = 251
        Me.btnAnalisisTRF.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisTRF.LargeWidth = 65
        Me.btnAnalisisTRF.Name = "btnAnalisisTRF"
        '
        'btnTransferenciaAlmacenes
        '
        Me.btnTransferenciaAlmacenes.Caption = "Transf. Almacenes"
        Me.btnTransferenciaAlmacenes.Glyph = My.Resources.Resources.orange_button
        Me.btnTransferenciaAlmacenes.Id = 252
        Me.btnTransferenciaAlmacenes.Name = "btnTransferenciaAlmacenes"
        '
        'btnNivelStockTienda
        '
        Me.btnNivelStockTienda.Caption = "Nivel Stock Tienda"
        Me.btnNivelStockTienda.Id = 253
        Me.btnNivelStockTienda.LargeGlyph = My.Resources.Resources.gerencial
        Me.btnNivelStockTienda.Name = "btnNivelStockTienda"
        '
        'btnTRFPredistPorAprobar
        '
        Me.btnTRFPredistPorAprobar.Caption = "TRF Predist. Por Aprobar"
        Me.btnTRFPredistPorAprobar.Id = 254
        Me.btnTRFPredistPorAprobar.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnTRFPredistPorAprobar.Name = "btnTRFPredistPorAprobar"
        '
        'btnAnalisisRQ
        '
        Me.btnAnalisisRQ.Caption = "Analisis RQ"
        Me.btnAnalisisRQ.Id = 255
        Me.btnAnalisisRQ.LargeGlyph = My.Resources.Resources.report2
        Me.btnAnalisisRQ.Name = "btnAnalisisRQ"
        '
        'btnInterfaces
        '
        Me.btnInterfaces.Caption = "Interfaces"
        Me.btnInterfaces.Glyph = My.Resources.Resources.green_button
        Me.btnInterfaces.Id = 256
        Me.btnInterfaces.Name = "btnInterfaces"
        '
        'btnRequerimientoTela
        '
        Me.btnRequerimientoTela.Caption = "Requerimiento Telas - Suministros"
        Me.btnRequerimientoTela.Id = 257
        Me.btnRequerimientoTela.LargeGlyph = CType(resources.GetObject("btnRequerimientoTela.LargeGlyph"), System.Drawing.Image)
        Me.btnRequerimientoTela.Name = "btnRequerimientoTela"
        '
        'btnTransferenciasTelas
        '
        Me.btnTransferenciasTelas.Caption = "Transferencias de Telas"
        Me.btnTransferenciasTelas.Glyph = My.Resources.Resources.add_pages
        Me.btnTransferenciasTelas.Id = 258
        Me.btnTransferenciasTelas.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnTransferenciasTelas.Name = "btnTransferenciasTelas"
        '
        'btnZona
        '
        Me.btnZona.Caption = "Zonas"
        Me.btnZona.Glyph = My.Resources.Resources.green_button
        Me.btnZona.Id = 259
        Me.btnZona.Name = "btnZona"
        '
        'btnTransferenciasSuministros
        '
        Me.btnTransferenciasSuministros.Caption = "Transferencias a Suministros"
        Me.btnTransferenciasSuministros.Glyph = My.Resources.Resources.add_pages
        Me.btnTransferenciasSuministros.Id = 260
        Me.btnTransferenciasSuministros.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnTransferenciasSuministros.Name = "btnTransferenciasSuministros"
        '
        'btnCorteInventario
        '
        Me.btnCorteInventario.Caption = "Corte de Inventario"
        Me.btnCorteInventario.Glyph = My.Resources.Resources.orange_button
        Me.btnCorteInventario.Id = 261
        Me.btnCorteInventario.Name = "btnCorteInventario"
        '
        'btnPrivilegiosAlmacenes
        '
        Me.btnPrivilegiosAlmacenes.Caption = "Privilegios de Almacenes"
        Me.btnPrivilegiosAlmacenes.Glyph = My.Resources.Resources.green_button
        Me.btnPrivilegiosAlmacenes.Id = 262
        Me.btnPrivilegiosAlmacenes.Name = "btnPrivilegiosAlmacenes"
        '
        'btnKpis
        '
        Me.btnKpis.Caption = "KPI's de Despacho y Distribución"
        Me.btnKpis.Glyph = My.Resources.Resources.green_button
        Me.btnKpis.Id = 263
        Me.btnKpis.Name = "btnKpis"
        '
        'btnCanal
        '
        Me.btnCanal.Caption = "Canal"
        Me.btnCanal.Glyph = My.Resources.Resources.green_button
        Me.btnCanal.Id = 264
        Me.btnCanal.Name = "btnCanal"
        '
        'btnParametroTiendaLinea
        '
        Me.btnParametroTiendaLinea.Caption = "Análisis Tienda Línea"
        Me.btnParametroTiendaLinea.Glyph = My.Resources.Resources.green_button
        Me.btnParametroTiendaLinea.Id = 266
        Me.btnParametroTiendaLinea.Name = "btnParametroTiendaLinea"
        '
        'btnCalculoSOQ
        '
        Me.btnCalculoSOQ.Caption = "Cálculo SOQ"
        Me.btnCalculoSOQ.Glyph = My.Resources.Resources.green_button
        Me.btnCalculoSOQ.Id = 267
        Me.btnCalculoSOQ.Name = "btnCalculoSOQ"
        '
        'btnAnalisisVentas
        '
        Me.btnAnalisisVentas.Caption = "Análisis Ventas"
        Me.btnAnalisisVentas.Glyph = My.Resources.Resources.green_button
        Me.btnAnalisisVentas.Id = 268
        Me.btnAnalisisVentas.Name = "btnAnalisisVentas"
        '
        'btnMaestroRutas
        '
        Me.btnMaestroRutas.Caption = "Maestro de Rutas"
        Me.btnMaestroRutas.Glyph = My.Resources.Resources.green_button
        Me.btnMaestroRutas.Id = 269
        Me.btnMaestroRutas.Name = "btnMaestroRutas"
        '
        'btnMaestroRepo
        '
        Me.btnMaestroRepo.Caption = "Parámetros de Surtido"
        Me.btnMaestroRepo.Glyph = My.Resources.Resources.green_button
        Me.btnMaestroRepo.Id = 270
        Me.btnMaestroRepo.Name = "btnMaestroRepo"
        '
        'btnTrfParametros
        '
        Me.btnTrfParametros.Caption = "Parámetros de Reposición"
        Me.btnTrfParametros.Glyph = My.Resources.Resources.green_button
        Me.btnTrfParametros.Id = 271
        Me.btnTrfParametros.Name = "btnTrfParametros"
        '
        'btnAnlisisSurtido
        '
        Me.btnAnlisisSurtido.Caption = "Análisis de Surtido"
        Me.btnAnlisisSurtido.Glyph = My.Resources.Resources.green_button
        Me.btnAnlisisSurtido.Id = 273
        Me.btnAnlisisSurtido.Name = "btnAnlisisSurtido"
        '
        'btnDevolucionCD
        '
        Me.btnDevolucionCD.Caption = "Devolución CD"
        Me.btnDevolucionCD.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnDevolucionCD.Glyph = My.Resources.Resources.green_button
        Me.btnDevolucionCD.Id = 278
        Me.btnDevolucionCD.Name = "btnDevolucionCD"
        '
        'btnSeparacionStock
        '
        Me.btnSeparacionStock.Caption = "Separacion Stock"
        Me.btnSeparacionStock.Glyph = My.Resources.Resources.green_button
        Me.btnSeparacionStock.Id = 279
        Me.btnSeparacionStock.Name = "btnSeparacionStock"
        '
        'btnControlAbastecimientos
        '
        Me.btnControlAbastecimientos.Caption = "Control de Abastecimientos"
        Me.btnControlAbastecimientos.Glyph = My.Resources.Resources.green_button
        Me.btnControlAbastecimientos.Id = 280
        Me.btnControlAbastecimientos.Name = "btnControlAbastecimientos"
        '
        'BarDockingMenuItem1
        '
        Me.BarDockingMenuItem1.Caption = "BarDockingMenuItem1"
        Me.BarDockingMenuItem1.Id = 1
        Me.BarDockingMenuItem1.Name = "BarDockingMenuItem1"
        '
        'btnConfigConsignaciones
        '
        Me.btnConfigConsignaciones.Caption = "Config. Consignaciones"
        Me.btnConfigConsignaciones.Glyph = My.Resources.Resources.green_button
        Me.btnConfigConsignaciones.Id = 2
        Me.btnConfigConsignaciones.Name = "btnConfigConsignaciones"
        '
        'btnRPLM
        '
        Me.btnRPLM.Caption = "RPL Mayorista"
        Me.btnRPLM.Id = 3
        Me.btnRPLM.LargeGlyph = My.Resources.Resources.chart1
        Me.btnRPLM.Name = "btnRPLM"
        '
        'btnKPIs2
        '
        Me.btnKPIs2.Caption = "KPI's de Despacho y Distribución - Mensual"
        Me.btnKPIs2.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnKPIs2.Glyph = My.Resources.Resources.green_button
        Me.btnKPIs2.Id = 4
        Me.btnKPIs2.Name = "btnKPIs2"
        '
        'btnDevCd
        '
        Me.btnDevCd.Caption = "Transferencias CD"
        Me.btnDevCd.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnDevCd.Id = 6
        Me.btnDevCd.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnDevCd.Name = "btnDevCd"
        '
        'btnObsolescencia
        '
        Me.btnObsolescencia.Caption = "Obsolescencia"
        Me.btnObsolescencia.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnObsolescencia.Id = 7
        Me.btnObsolescencia.LargeGlyph = My.Resources.Resources.user_search
        Me.btnObsolescencia.Name = "btnObsolescencia"
        '
        'btnDetalleProductos
        '
        Me.btnDetalleProductos.Caption = "Detalle Productos"
        Me.btnDetalleProductos.Id = 8
        Me.btnDetalleProductos.LargeGlyph = My.Resources.Resources.gerencial
        Me.btnDetalleProductos.Name = "btnDetalleProductos"
        '
        'btnAuditoriaSaldo
        '
        Me.btnAuditoriaSaldo.Caption = "Auditoria de Costo"
        Me.btnAuditoriaSaldo.Glyph = My.Resources.Resources.green_button
        Me.btnAuditoriaSaldo.Id = 10
        Me.btnAuditoriaSaldo.Name = "btnAuditoriaSaldo"
        '
        'btnAnalisisDetallado
        '
        Me.btnAnalisisDetallado.Caption = "Análisis Seguimiento de TRF"
        Me.btnAnalisisDetallado.Id = 11
        Me.btnAnalisisDetallado.LargeGlyph = My.Resources.Resources.business_package_box_accept_productorpackagetoaccept_negocio_paquet_2334__1_
        Me.btnAnalisisDetallado.Name = "btnAnalisisDetallado"
        '
        'btnKardexVsAsiento
        '
        Me.btnKardexVsAsiento.Caption = "Mov. Kardex vs Voucher Contable"
        Me.btnKardexVsAsiento.Glyph = My.Resources.Resources.orange_button
        Me.btnKardexVsAsiento.Id = 12
        Me.btnKardexVsAsiento.Name = "btnKardexVsAsiento"
        '
        'btnFamiliaSUNAT
        '
        Me.btnFamiliaSUNAT.Caption = "Familia de SUNAT"
        Me.btnFamiliaSUNAT.Glyph = My.Resources.Resources.green_button
        Me.btnFamiliaSUNAT.Id = 13
        Me.btnFamiliaSUNAT.Name = "btnFamiliaSUNAT"
        '
        'btnKardexVsVoucherXCuenta
        '
        Me.btnKardexVsVoucherXCuenta.Caption = "Mov. Kardex vs Voucher X Cuenta"
        Me.btnKardexVsVoucherXCuenta.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnKardexVsVoucherXCuenta.Glyph = My.Resources.Resources.orange_button
        Me.btnKardexVsVoucherXCuenta.Id = 14
        Me.btnKardexVsVoucherXCuenta.Name = "btnKardexVsVoucherXCuenta"
        '
        'btnPedidosECEnviadosDinet
        '
        Me.btnPedidosECEnviadosDinet.Caption = "Pedidos EC Enviados Dinet"
        Me.btnPedidosECEnviadosDinet.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnPedidosECEnviadosDinet.Id = 15
        Me.btnPedidosECEnviadosDinet.LargeGlyph = My.Resources.Resources.business_package_box_accept_productorpackagetoaccept_negocio_paquet_2334__1_
        Me.btnPedidosECEnviadosDinet.Name = "btnPedidosECEnviadosDinet"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11, Me.RibbonPageGroup15, Me.RibbonPageGroup16, Me.RibbonPageGroup12})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Movimientos"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnEntradaOC)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnParteEntrada)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnGuiaIngreso)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.ShowCaptionButton = False
        Me.RibbonPageGroup11.Text = "Entradas"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnGuiaRemision)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnSalidaReq)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnParteSalida)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.ShowCaptionButton = False
        Me.RibbonPageGroup15.Text = "Salidas"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnTransformaciones)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.ShowCaptionButton = False
        Me.RibbonPageGroup16.Text = "       "
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnRecepcionDespachos)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.ShowCaptionButton = False
        '
        'RibbonPage10
        '
        Me.RibbonPage10.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup23})
        Me.RibbonPage10.Name = "RibbonPage10"
        Me.RibbonPage10.Text = "Solicitudes"
        '
        'RibbonPageGroup23
        '
        Me.RibbonPageGroup23.ItemLinks.Add(Me.btnSolicitudesUsuario)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.btnSolicitud)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.btnAprobacionSolicitudes)
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.ShowCaptionButton = False
        '
        'RibbonPage9
        '
        Me.RibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.RibbonPageGroup18, Me.RibbonPageGroup25, Me.RibbonPageGroup22})
        Me.RibbonPage9.Name = "RibbonPage9"
        Me.RibbonPage9.Text = "Operaciones de Stock"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnAnalisisMovimiento)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnAnalisisStock)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        Me.RibbonPageGroup10.Text = "Análisis de Stock"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnStockFecha)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnStock)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnBindCard)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnKardexProducto)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.ShowCaptionButton = False
        Me.RibbonPageGroup18.Text = "Consultas de Stock"
        '
        'RibbonPageGroup25
        '
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnStockCostos)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnStockFechaCostos)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnBindCardCostos)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnKardexProductoCostos)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        Me.RibbonPageGroup25.ShowCaptionButton = False
        Me.RibbonPageGroup25.Text = "Costos"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.ItemLinks.Add(Me.btnTomaInventario)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.btnAperturaInventarioInicial)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.btnInventarioInicial)
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.ShowCaptionButton = False
        Me.RibbonPageGroup22.Text = "Inventarios"
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup17, Me.RibbonPageGroup24})
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "Requerimientos"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRequerimiento)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRequerimientoTela)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRecepcionarRequerimiento)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRecepcionParteSalida)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnAnalisisRQ)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        Me.RibbonPageGroup14.Text = "Requerimientos"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnSeparaciones)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnLiquidacionSeparaciones)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnAnalisisSeparaciones)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.ShowCaptionButton = False
        Me.RibbonPageGroup17.Text = "Separaciones"
        '
        'RibbonPageGroup24
        '
        Me.RibbonPageGroup24.ItemLinks.Add(Me.btnBandejaAprobacion)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.btnOrdenCompra)
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.ShowCaptionButton = False
        Me.RibbonPageGroup24.Text = "Compras"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup27, Me.RibbonPageGroup35})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Procesos"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrepararDespacho)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuiasAutomaticas)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAnulacionMasiva)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImpresionMasiva)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGenerarAnulados)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImpresionEtiquetas)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImpresoras)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImportacionNathan)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuiaCorporativas)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPageGroup27
        '
        Me.RibbonPageGroup27.ItemLinks.Add(Me.btnRecalcularStocks)
        Me.RibbonPageGroup27.Name = "RibbonPageGroup27"
        Me.RibbonPageGroup27.ShowCaptionButton = False
        '
        'RibbonPageGroup35
        '
        Me.RibbonPageGroup35.ItemLinks.Add(Me.btnDevolucionCD)
        Me.RibbonPageGroup35.ItemLinks.Add(Me.btnSeparacionStock)
        Me.RibbonPageGroup35.ItemLinks.Add(Me.btnControlAbastecimientos)
        Me.RibbonPageGroup35.ItemLinks.Add(Me.btnConfigConsignaciones)
        Me.RibbonPageGroup35.ItemLinks.Add(Me.btnAuditoriaSaldo)
        Me.RibbonPageGroup35.Name = "RibbonPageGroup35"
        Me.RibbonPageGroup35.ShowCaptionButton = False
        '
        'RibbonPage11
        '
        Me.RibbonPage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8, Me.RibbonPageGroup13})
        Me.RibbonPage11.Name = "RibbonPage11"
        Me.RibbonPage11.Text = "Consultas"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnConsumoMaquinaria)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnBusquedaAvanzada)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnFichaTecnicaTelas)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnConsumoPartidas)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnDetalleMovimientos)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCostoVenta)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnRPL)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnRPLM)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCruceSaldos)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnNivelStockTienda)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnObsolescencia)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnDetalleProductos)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnPedidosECEnviadosDinet)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnInventarioUnidades)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnInventarioValorizado)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnKardexAlmacen)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnKpis)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnKPIs2)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.ShowCaptionButton = False
        Me.RibbonPageGroup13.Text = "Reporte"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.RibbonPageGroup7, Me.RibbonPageGroup5, Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup50})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Mantenimientos"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnProveedor)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.ShowCaptionButton = False
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnAlmacenes)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnMovimientoAlmacenes)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnTopes)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnUbicaciones)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnPrivilegiosAlmacenes)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        Me.RibbonPageGroup7.Text = "Almacenes"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnProductos)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnMarcas)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnFamilia)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnFamiliaSUNAT)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnTransportista)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnUnidadMedida)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCuentas)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCaracteristicas)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnSkuClientes)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnLineaContable)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        Me.RibbonPageGroup5.Text = "Productos"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnFirmas)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnTrabajadores)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnMaquinaria)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnTipoCambio)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnParametros)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        '
        'RibbonPageGroup50
        '
        Me.RibbonPageGroup50.ItemLinks.Add(Me.btnZona)
        Me.RibbonPageGroup50.Name = "RibbonPageGroup50"
        Me.RibbonPageGroup50.ShowCaptionButton = False
        '
        'RibbonPage12
        '
        Me.RibbonPage12.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup19, Me.RibbonPageGroup36})
        Me.RibbonPage12.Name = "RibbonPage12"
        Me.RibbonPage12.Text = "Auditoria"
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnSFVsSIPorAlmacen)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnSFvsSI)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnMovNoValidos)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnMovimientosSaldoCero)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnVariacionCostoUnit)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnCodigoAjusteCosto)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnTransferenciasInconsistentes)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnTransferenciaAlmacenes)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnCorteInventario)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.ShowCaptionButton = False
        '
        'RibbonPageGroup36
        '
        Me.RibbonPageGroup36.ItemLinks.Add(Me.btnKardexVsAsiento)
        Me.RibbonPageGroup36.ItemLinks.Add(Me.btnKardexVsVoucherXCuenta)
        Me.RibbonPageGroup36.Name = "RibbonPageGroup36"
        Me.RibbonPageGroup36.Text = "Contabilidad"
        '
        'FichaTransferencias
        '
        Me.FichaTransferencias.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup21, Me.RibbonPageGroup28, Me.RibbonPageGroup20, Me.RibbonPageGroup26, Me.RibbonPageGroup34, Me.RibbonPageGroup32, Me.RibbonPageGroup31, Me.RibbonPageGroup30, Me.RibbonPageGroup33})
        Me.FichaTransferencias.Name = "FichaTransferencias"
        Me.FichaTransferencias.Text = "Transferencias"
        '
        'RibbonPageGroup21
        '
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnTransferencias)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnTransferenciasTelas)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnTransferenciasSuministros)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnTRFPredistPorAprobar)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnDevCd)
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.ShowCaptionButton = False
        Me.RibbonPageGroup21.Text = "Procesos"
        '
        'RibbonPageGroup28
        '
        Me.RibbonPageGroup28.ItemLinks.Add(Me.btnAnalisisTRF)
        Me.RibbonPageGroup28.ItemLinks.Add(Me.btnAnalisisDetallado)
        Me.RibbonPageGroup28.Name = "RibbonPageGroup28"
        Me.RibbonPageGroup28.ShowCaptionButton = False
        Me.RibbonPageGroup28.Text = "Consultas"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnReposicionesLocalColor)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnReposicionesPlantillaCurvas)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnReposicionesCubicajeLocal)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnImportar_Parametros)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnListarParametros)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnInterfaces)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.ShowCaptionButton = False
        Me.RibbonPageGroup20.Text = "Mantenimientos"
        '
        'RibbonPageGroup26
        '
        Me.RibbonPageGroup26.ItemLinks.Add(Me.btnImportarReposiciones)
        Me.RibbonPageGroup26.Name = "RibbonPageGroup26"
        Me.RibbonPageGroup26.ShowCaptionButton = False
        Me.RibbonPageGroup26.Text = "Importar"
        Me.RibbonPageGroup26.Visible = False
        '
        'RibbonPageGroup34
        '
        Me.RibbonPageGroup34.ItemLinks.Add(Me.btnReposicionesLocal)
        Me.RibbonPageGroup34.ItemLinks.Add(Me.btnCanal)
        Me.RibbonPageGroup34.Name = "RibbonPageGroup34"
        Me.RibbonPageGroup34.ShowCaptionButton = False
        Me.RibbonPageGroup34.Text = "Sucursales"
        '
        'RibbonPageGroup32
        '
        Me.RibbonPageGroup32.ItemLinks.Add(Me.btnMaestroRutas)
        Me.RibbonPageGroup32.Name = "RibbonPageGroup32"
        Me.RibbonPageGroup32.ShowCaptionButton = False
        Me.RibbonPageGroup32.Text = "Despacho"
        '
        'RibbonPageGroup31
        '
        Me.RibbonPageGroup31.ItemLinks.Add(Me.btnMaestroRepo)
        Me.RibbonPageGroup31.ItemLinks.Add(Me.btnTrfParametros)
        Me.RibbonPageGroup31.ItemLinks.Add(Me.btnParametroMax)
        Me.RibbonPageGroup31.Name = "RibbonPageGroup31"
        Me.RibbonPageGroup31.ShowCaptionButton = False
        Me.RibbonPageGroup31.Text = "Parámetros"
        '
        'RibbonPageGroup30
        '
        Me.RibbonPageGroup30.ItemLinks.Add(Me.btnAnlisisSurtido)
        Me.RibbonPageGroup30.ItemLinks.Add(Me.btnAnalisisVentas)
        Me.RibbonPageGroup30.ItemLinks.Add(Me.btnParametroTiendaLinea)
        Me.RibbonPageGroup30.Name = "RibbonPageGroup30"
        Me.RibbonPageGroup30.ShowCaptionButton = False
        Me.RibbonPageGroup30.Text = "Reportes"
        '
        'RibbonPageGroup33
        '
        Me.RibbonPageGroup33.ItemLinks.Add(Me.btnCalculoSOQ)
        Me.RibbonPageGroup33.Name = "RibbonPageGroup33"
        Me.RibbonPageGroup33.ShowCaptionButton = False
        Me.RibbonPageGroup33.Text = "Cálculo"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Utilidades"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCambioClave)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnActualizacion)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.RibbonStatusBar.ItemLinks.Add(Me.gNombreUsuario)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 433)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1157, 32)
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Name = "RibbonPage8"
        Me.RibbonPage8.Text = "RibbonPage8"
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPageHeaders
        Me.XtraTabbedMdiManager1.Controller = Me.BarAndDockingController2
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'BarAndDockingController2
        '
        Me.BarAndDockingController2.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController2.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController2.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Name = "RibbonPage4"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        Me.RibbonPageGroup6.Text = "Productos"
        '
        'btnMarca
        '
        Me.btnMarca.Caption = "Marcas"
        Me.btnMarca.Glyph = CType(resources.GetObject("btnMarca.Glyph"), System.Drawing.Image)
        Me.btnMarca.Id = 110
        Me.btnMarca.Name = "btnMarca"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Costo de Ventas"
        Me.BarButtonItem1.Id = 229
        Me.BarButtonItem1.LargeGlyph = My.Resources.Resources.gerencial
        Me.BarButtonItem1.LargeWidth = 65
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'RibbonPageGroup29
        '
        Me.RibbonPageGroup29.ItemLinks.Add(Me.btnParametroMax)
        Me.RibbonPageGroup29.Name = "RibbonPageGroup29"
        Me.RibbonPageGroup29.ShowCaptionButton = False
        Me.RibbonPageGroup29.Text = "Importar"
        Me.RibbonPageGroup29.Visible = False
        '
        'Main_Inventarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1157, 465)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Inventarios"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "INVENTARIOS"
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

End Class
