Partial Class Main_Compras
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Compras))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnSolicitud = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecepcionarSolicitud = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrdenCompra = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAlmacen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMovimiento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProducto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMarca = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFamiliaProductos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnidadMedida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProveedor = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAreasTrabajo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTranCompraDirecta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProforma = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAcuerdos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFormasPago = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAprobaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHistorialPrecios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisCompra = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAprobacionSolicitud = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBandejaAcuerdos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCambioClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGruposAprobaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAprobacionMultiple = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrdenCompraUsuario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoAprobador = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGrupoAprobadores = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockMRP = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSolicitudesUsuario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAprobacionPPTO = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLugarEntrega = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFamiliaCuentaContable = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResumenCompras = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFirmas = New DevExpress.XtraBars.BarButtonItem()
        Me.btntendencianPrecios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisPPTO = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingProveedores = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingProductos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoCambio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnABC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDesaprobacionOC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeguimiento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConceptosImportacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisEstadoSC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnComprasPorFamilia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCriteriosExportacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProcesamientoSCOC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAprobacionMultipleCorp = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisiDistribucionOC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisDistribucion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPackingList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProveedorCuentaBanco = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportacionesCerradas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetalleImportaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBA = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoEmbarque = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPuerto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFactorImportacionProveedor = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgSolicitud = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAprobacionSolicitud = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgOtros = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgCotizaciones = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgCompras = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAprobaciones = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAcuerdos = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgAnalisisCompra = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgProveedor = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgGrupoAprobaciones = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAlmacenes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgProductos = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAreaTrabajo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = CType(resources.GetObject("RibbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnSolicitud, Me.btnRecepcionarSolicitud, Me.btnOrdenCompra, Me.btnAlmacen, Me.btnMovimiento, Me.btnProducto, Me.btnMarca, Me.btnFamiliaProductos, Me.btnUnidadMedida, Me.btnProveedor, Me.btnAreasTrabajo, Me.btnTranCompraDirecta, Me.btnProforma, Me.btnAcuerdos, Me.btnFormasPago, Me.btnAprobaciones, Me.btnHistorialPrecios, Me.btnAnalisisCompra, Me.btnAprobacionSolicitud, Me.btnBandejaAcuerdos, Me.btnCambioClave, Me.btnGruposAprobaciones, Me.btnAprobacionMultiple, Me.btnOrdenCompraUsuario, Me.btnTipoAprobador, Me.btnGrupoAprobadores, Me.btnStockMRP, Me.btnSolicitudesUsuario, Me.btnAprobacionPPTO, Me.btnLugarEntrega, Me.btnFamiliaCuentaContable, Me.btnParametros, Me.btnResumenCompras, Me.btnActualizacion, Me.btnFirmas, Me.btntendencianPrecios, Me.btnAnalisisPPTO, Me.btnRankingProveedores, Me.btnRankingProductos, Me.btnTipoCambio, Me.btnImportaciones, Me.BarButtonItem1, Me.btnABC, Me.btnDesaprobacionOC, Me.btnSeguimiento, Me.btnConceptosImportacion, Me.btnAnalisisEstadoSC, Me.btnComprasPorFamilia, Me.btnCriteriosExportacion, Me.btnProcesamientoSCOC, Me.btnAprobacionMultipleCorp, Me.btnAnalisiDistribucionOC, Me.btnAnalisisDistribucion, Me.btnPackingList, Me.btnProveedorCuentaBanco, Me.btnImportacionesCerradas, Me.btnDetalleImportaciones, Me.btnBA, Me.btnTipoEmbarque, Me.btnPuerto, Me.btnFactorImportacionProveedor})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 9
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage6, Me.RibbonPage4, Me.RibbonPage5, Me.RibbonPage3, Me.RibbonPage2, Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemTextEdit1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(1150, 144)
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
        Me.BarStaticItem1.Caption = "COMPRAS"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnSolicitud
        '
        Me.btnSolicitud.Caption = "Solicitudes"
        Me.btnSolicitud.Id = 101
        Me.btnSolicitud.LargeGlyph = CType(resources.GetObject("btnSolicitud.LargeGlyph"), System.Drawing.Image)
        Me.btnSolicitud.LargeWidth = 65
        Me.btnSolicitud.Name = "btnSolicitud"
        '
        'btnRecepcionarSolicitud
        '
        Me.btnRecepcionarSolicitud.Caption = "Recepción Solicitudes"
        Me.btnRecepcionarSolicitud.Id = 102
        Me.btnRecepcionarSolicitud.LargeGlyph = CType(resources.GetObject("btnRecepcionarSolicitud.LargeGlyph"), System.Drawing.Image)
        Me.btnRecepcionarSolicitud.LargeWidth = 65
        Me.btnRecepcionarSolicitud.Name = "btnRecepcionarSolicitud"
        '
        'btnOrdenCompra
        '
        Me.btnOrdenCompra.Caption = "Orden de Compra"
        Me.btnOrdenCompra.Id = 105
        Me.btnOrdenCompra.LargeGlyph = CType(resources.GetObject("btnOrdenCompra.LargeGlyph"), System.Drawing.Image)
        Me.btnOrdenCompra.LargeWidth = 65
        Me.btnOrdenCompra.Name = "btnOrdenCompra"
        '
        'btnAlmacen
        '
        Me.btnAlmacen.Caption = "Almacenes"
        Me.btnAlmacen.Glyph = My.Resources.Resources.green_button
        Me.btnAlmacen.Id = 107
        Me.btnAlmacen.Name = "btnAlmacen"
        '
        'btnMovimiento
        '
        Me.btnMovimiento.Caption = "Movimientos de Almacen"
        Me.btnMovimiento.Glyph = My.Resources.Resources.green_button
        Me.btnMovimiento.Id = 108
        Me.btnMovimiento.Name = "btnMovimiento"
        '
        'btnProducto
        '
        Me.btnProducto.Caption = "Productos"
        Me.btnProducto.Id = 109
        Me.btnProducto.LargeGlyph = CType(resources.GetObject("btnProducto.LargeGlyph"), System.Drawing.Image)
        Me.btnProducto.LargeWidth = 65
        Me.btnProducto.Name = "btnProducto"
        '
        'btnMarca
        '
        Me.btnMarca.Caption = "Marcas"
        Me.btnMarca.Glyph = CType(resources.GetObject("btnMarca.Glyph"), System.Drawing.Image)
        Me.btnMarca.Id = 110
        Me.btnMarca.Name = "btnMarca"
        '
        'btnFamiliaProductos
        '
        Me.btnFamiliaProductos.Caption = "Familia de Productos"
        Me.btnFamiliaProductos.Glyph = CType(resources.GetObject("btnFamiliaProductos.Glyph"), System.Drawing.Image)
        Me.btnFamiliaProductos.Id = 111
        Me.btnFamiliaProductos.Name = "btnFamiliaProductos"
        '
        'btnUnidadMedida
        '
        Me.btnUnidadMedida.Caption = "Unidad Medida"
        Me.btnUnidadMedida.Glyph = CType(resources.GetObject("btnUnidadMedida.Glyph"), System.Drawing.Image)
        Me.btnUnidadMedida.Id = 112
        Me.btnUnidadMedida.Name = "btnUnidadMedida"
        '
        'btnProveedor
        '
        Me.btnProveedor.Caption = "Proveedores"
        Me.btnProveedor.Id = 115
        Me.btnProveedor.LargeGlyph = CType(resources.GetObject("btnProveedor.LargeGlyph"), System.Drawing.Image)
        Me.btnProveedor.LargeWidth = 70
        Me.btnProveedor.Name = "btnProveedor"
        '
        'btnAreasTrabajo
        '
        Me.btnAreasTrabajo.Caption = "Areas de Trabajo"
        Me.btnAreasTrabajo.Glyph = My.Resources.Resources.green_button
        Me.btnAreasTrabajo.Id = 119
        Me.btnAreasTrabajo.LargeWidth = 70
        Me.btnAreasTrabajo.Name = "btnAreasTrabajo"
        '
        'btnTranCompraDirecta
        '
        Me.btnTranCompraDirecta.Caption = "Compra Directa"
        Me.btnTranCompraDirecta.Id = 121
        Me.btnTranCompraDirecta.LargeGlyph = CType(resources.GetObject("btnTranCompraDirecta.LargeGlyph"), System.Drawing.Image)
        Me.btnTranCompraDirecta.LargeWidth = 65
        Me.btnTranCompraDirecta.Name = "btnTranCompraDirecta"
        '
        'btnProforma
        '
        Me.btnProforma.Caption = "Proformas"
        Me.btnProforma.Id = 132
        Me.btnProforma.LargeGlyph = My.Resources.Resources.attachment
        Me.btnProforma.LargeWidth = 70
        Me.btnProforma.Name = "btnProforma"
        '
        'btnAcuerdos
        '
        Me.btnAcuerdos.Caption = "Acuerdos"
        Me.btnAcuerdos.Id = 133
        Me.btnAcuerdos.LargeGlyph = My.Resources.Resources.users
        Me.btnAcuerdos.LargeWidth = 65
        Me.btnAcuerdos.Name = "btnAcuerdos"
        '
        'btnFormasPago
        '
        Me.btnFormasPago.Caption = "Formas de Pago"
        Me.btnFormasPago.Glyph = My.Resources.Resources.green_button
        Me.btnFormasPago.Id = 134
        Me.btnFormasPago.Name = "btnFormasPago"
        '
        'btnAprobaciones
        '
        Me.btnAprobaciones.Caption = "Aprobación de OC"
        Me.btnAprobaciones.Id = 135
        Me.btnAprobaciones.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnAprobaciones.LargeWidth = 65
        Me.btnAprobaciones.Name = "btnAprobaciones"
        '
        'btnHistorialPrecios
        '
        Me.btnHistorialPrecios.Caption = "Historial de Precios"
        Me.btnHistorialPrecios.Id = 137
        Me.btnHistorialPrecios.LargeGlyph = My.Resources.Resources.window_search
        Me.btnHistorialPrecios.LargeWidth = 70
        Me.btnHistorialPrecios.Name = "btnHistorialPrecios"
        '
        'btnAnalisisCompra
        '
        Me.btnAnalisisCompra.Caption = "Análisis de Compra"
        Me.btnAnalisisCompra.Id = 138
        Me.btnAnalisisCompra.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisCompra.LargeWidth = 70
        Me.btnAnalisisCompra.Name = "btnAnalisisCompra"
        '
        'btnAprobacionSolicitud
        '
        Me.btnAprobacionSolicitud.Caption = "Aprobación Solicitudes"
        Me.btnAprobacionSolicitud.Id = 139
        Me.btnAprobacionSolicitud.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnAprobacionSolicitud.LargeWidth = 70
        Me.btnAprobacionSolicitud.Name = "btnAprobacionSolicitud"
        '
        'btnBandejaAcuerdos
        '
        Me.btnBandejaAcuerdos.Caption = "Aprobación de AC"
        Me.btnBandejaAcuerdos.Id = 140
        Me.btnBandejaAcuerdos.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnBandejaAcuerdos.LargeWidth = 65
        Me.btnBandejaAcuerdos.Name = "btnBandejaAcuerdos"
        '
        'btnCambioClave
        '
        Me.btnCambioClave.Caption = "Cambio de Clave"
        Me.btnCambioClave.Id = 141
        Me.btnCambioClave.LargeGlyph = My.Resources.Resources.lock
        Me.btnCambioClave.LargeWidth = 70
        Me.btnCambioClave.Name = "btnCambioClave"
        '
        'btnGruposAprobaciones
        '
        Me.btnGruposAprobaciones.Caption = "Grupo de Aprobaciones"
        Me.btnGruposAprobaciones.Glyph = My.Resources.Resources.green_button
        Me.btnGruposAprobaciones.Id = 143
        Me.btnGruposAprobaciones.LargeGlyph = My.Resources.Resources.book_accept
        Me.btnGruposAprobaciones.LargeWidth = 75
        Me.btnGruposAprobaciones.Name = "btnGruposAprobaciones"
        '
        'btnAprobacionMultiple
        '
        Me.btnAprobacionMultiple.Caption = "Aprobación - Múltiple"
        Me.btnAprobacionMultiple.Id = 144
        Me.btnAprobacionMultiple.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnAprobacionMultiple.LargeWidth = 65
        Me.btnAprobacionMultiple.Name = "btnAprobacionMultiple"
        '
        'btnOrdenCompraUsuario
        '
        Me.btnOrdenCompraUsuario.Caption = "Orden de Compra Por Usuario"
        Me.btnOrdenCompraUsuario.Id = 145
        Me.btnOrdenCompraUsuario.LargeGlyph = My.Resources.Resources.folder_edit
        Me.btnOrdenCompraUsuario.Name = "btnOrdenCompraUsuario"
        '
        'btnTipoAprobador
        '
        Me.btnTipoAprobador.Caption = "Tipo de aprobador"
        Me.btnTipoAprobador.Enabled = False
        Me.btnTipoAprobador.Id = 146
        Me.btnTipoAprobador.LargeGlyph = My.Resources.Resources.business_user_accept
        Me.btnTipoAprobador.LargeWidth = 70
        Me.btnTipoAprobador.Name = "btnTipoAprobador"
        Me.btnTipoAprobador.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnGrupoAprobadores
        '
        Me.btnGrupoAprobadores.Caption = "Grupo de Aprobadores"
        Me.btnGrupoAprobadores.Id = 147
        Me.btnGrupoAprobadores.LargeGlyph = My.Resources.Resources.users_edit
        Me.btnGrupoAprobadores.Name = "btnGrupoAprobadores"
        '
        'btnStockMRP
        '
        Me.btnStockMRP.Caption = "Planificación Stock MRP"
        Me.btnStockMRP.Id = 148
        Me.btnStockMRP.LargeGlyph = My.Resources.Resources.tablet
        Me.btnStockMRP.LargeWidth = 70
        Me.btnStockMRP.Name = "btnStockMRP"
        '
        'btnSolicitudesUsuario
        '
        Me.btnSolicitudesUsuario.Caption = "Solicitudes por Usuario"
        Me.btnSolicitudesUsuario.Id = 149
        Me.btnSolicitudesUsuario.LargeGlyph = My.Resources.Resources.notebook_edit
        Me.btnSolicitudesUsuario.LargeWidth = 65
        Me.btnSolicitudesUsuario.Name = "btnSolicitudesUsuario"
        '
        'btnAprobacionPPTO
        '
        Me.btnAprobacionPPTO.Caption = "Aprobación PPTO"
        Me.btnAprobacionPPTO.Id = 150
        Me.btnAprobacionPPTO.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnAprobacionPPTO.LargeWidth = 65
        Me.btnAprobacionPPTO.Name = "btnAprobacionPPTO"
        '
        'btnLugarEntrega
        '
        Me.btnLugarEntrega.Caption = "Lugar Entrega"
        Me.btnLugarEntrega.Glyph = My.Resources.Resources.green_button
        Me.btnLugarEntrega.Id = 151
        Me.btnLugarEntrega.Name = "btnLugarEntrega"
        '
        'btnFamiliaCuentaContable
        '
        Me.btnFamiliaCuentaContable.Caption = "Familia Cuentas Contables"
        Me.btnFamiliaCuentaContable.Glyph = My.Resources.Resources.green_button
        Me.btnFamiliaCuentaContable.Id = 153
        Me.btnFamiliaCuentaContable.Name = "btnFamiliaCuentaContable"
        '
        'btnParametros
        '
        Me.btnParametros.Caption = "Parámetros"
        Me.btnParametros.Id = 155
        Me.btnParametros.LargeGlyph = My.Resources.Resources.process_down
        Me.btnParametros.LargeWidth = 65
        Me.btnParametros.Name = "btnParametros"
        '
        'btnResumenCompras
        '
        Me.btnResumenCompras.Caption = "Resumen de Compras"
        Me.btnResumenCompras.Id = 156
        Me.btnResumenCompras.LargeGlyph = My.Resources.Resources.calendar
        Me.btnResumenCompras.LargeWidth = 75
        Me.btnResumenCompras.Name = "btnResumenCompras"
        '
        'btnActualizacion
        '
        Me.btnActualizacion.Caption = "Buscar Actualización"
        Me.btnActualizacion.Id = 158
        Me.btnActualizacion.LargeGlyph = My.Resources.Resources.globe
        Me.btnActualizacion.LargeWidth = 75
        Me.btnActualizacion.Name = "btnActualizacion"
        '
        'btnFirmas
        '
        Me.btnFirmas.Caption = "Firmas"
        Me.btnFirmas.Glyph = My.Resources.Resources.green_button
        Me.btnFirmas.Id = 161
        Me.btnFirmas.Name = "btnFirmas"
        '
        'btntendencianPrecios
        '
        Me.btntendencianPrecios.Caption = "Tendencia de Precios"
        Me.btntendencianPrecios.Id = 162
        Me.btntendencianPrecios.LargeGlyph = My.Resources.Resources.report
        Me.btntendencianPrecios.LargeWidth = 70
        Me.btntendencianPrecios.Name = "btntendencianPrecios"
        '
        'btnAnalisisPPTO
        '
        Me.btnAnalisisPPTO.Caption = "Análisis PPTO"
        Me.btnAnalisisPPTO.Id = 163
        Me.btnAnalisisPPTO.LargeGlyph = My.Resources.Resources.report3
        Me.btnAnalisisPPTO.LargeWidth = 65
        Me.btnAnalisisPPTO.Name = "btnAnalisisPPTO"
        '
        'btnRankingProveedores
        '
        Me.btnRankingProveedores.Caption = "Ranking de Provedores"
        Me.btnRankingProveedores.Id = 164
        Me.btnRankingProveedores.LargeGlyph = My.Resources.Resources.users
        Me.btnRankingProveedores.Name = "btnRankingProveedores"
        '
        'btnRankingProductos
        '
        Me.btnRankingProductos.Caption = "Ranking de Productos"
        Me.btnRankingProductos.Id = 165
        Me.btnRankingProductos.LargeGlyph = My.Resources.Resources.chart1
        Me.btnRankingProductos.Name = "btnRankingProductos"
        '
        'btnTipoCambio
        '
        Me.btnTipoCambio.Caption = "Tipo de Cambio"
        Me.btnTipoCambio.Glyph = My.Resources.Resources.green_button
        Me.btnTipoCambio.Id = 166
        Me.btnTipoCambio.Name = "btnTipoCambio"
        '
        'btnImportaciones
        '
        Me.btnImportaciones.Caption = "Importaciones"
        Me.btnImportaciones.Id = 167
        Me.btnImportaciones.LargeGlyph = My.Resources.Resources.airplane
        Me.btnImportaciones.Name = "btnImportaciones"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 168
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnABC
        '
        Me.btnABC.Caption = "ABC Detallado"
        Me.btnABC.Id = 169
        Me.btnABC.LargeGlyph = My.Resources.Resources.chalk_board
        Me.btnABC.Name = "btnABC"
        '
        'btnDesaprobacionOC
        '
        Me.btnDesaprobacionOC.Caption = "Desaprobación de OC"
        Me.btnDesaprobacionOC.Id = 170
        Me.btnDesaprobacionOC.LargeGlyph = My.Resources.Resources.remove_from_shopping_cart
        Me.btnDesaprobacionOC.Name = "btnDesaprobacionOC"
        '
        'btnSeguimiento
        '
        Me.btnSeguimiento.Caption = "Seguimiento de SC"
        Me.btnSeguimiento.Id = 171
        Me.btnSeguimiento.LargeGlyph = My.Resources.Resources.search
        Me.btnSeguimiento.Name = "btnSeguimiento"
        '
        'btnConceptosImportacion
        '
        Me.btnConceptosImportacion.Caption = "Conceptos Importación"
        Me.btnConceptosImportacion.Glyph = My.Resources.Resources.green_button
        Me.btnConceptosImportacion.Id = 172
        Me.btnConceptosImportacion.Name = "btnConceptosImportacion"
        '
        'btnAnalisisEstadoSC
        '
        Me.btnAnalisisEstadoSC.Caption = "Análisis Estado SC"
        Me.btnAnalisisEstadoSC.Id = 173
        Me.btnAnalisisEstadoSC.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisEstadoSC.LargeWidth = 65
        Me.btnAnalisisEstadoSC.Name = "btnAnalisisEstadoSC"
        Me.btnAnalisisEstadoSC.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnComprasPorFamilia
        '
        Me.btnComprasPorFamilia.Caption = "Compras por Familia"
        Me.btnComprasPorFamilia.Id = 174
        Me.btnComprasPorFamilia.LargeGlyph = My.Resources.Resources.portfolio
        Me.btnComprasPorFamilia.Name = "btnComprasPorFamilia"
        '
        'btnCriteriosExportacion
        '
        Me.btnCriteriosExportacion.Caption = "Criterios del Exterior"
        Me.btnCriteriosExportacion.Glyph = My.Resources.Resources.green_button
        Me.btnCriteriosExportacion.Id = 175
        Me.btnCriteriosExportacion.Name = "btnCriteriosExportacion"
        '
        'btnProcesamientoSCOC
        '
        Me.btnProcesamientoSCOC.Caption = "Procesamiento SC a OC"
        Me.btnProcesamientoSCOC.Id = 176
        Me.btnProcesamientoSCOC.LargeGlyph = My.Resources.Resources.calendar
        Me.btnProcesamientoSCOC.Name = "btnProcesamientoSCOC"
        '
        'btnAprobacionMultipleCorp
        '
        Me.btnAprobacionMultipleCorp.Caption = "Aprobación Multiple Corp."
        Me.btnAprobacionMultipleCorp.Id = 177
        Me.btnAprobacionMultipleCorp.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnAprobacionMultipleCorp.Name = "btnAprobacionMultipleCorp"
        '
        'btnAnalisiDistribucionOC
        '
        Me.btnAnalisiDistribucionOC.Caption = "Análisis Dist. por OC"
        Me.btnAnalisiDistribucionOC.Id = 178
        Me.btnAnalisiDistribucionOC.LargeGlyph = My.Resources.Resources.network
        Me.btnAnalisiDistribucionOC.Name = "btnAnalisiDistribucionOC"
        '
        'btnAnalisisDistribucion
        '
        Me.btnAnalisisDistribucion.Caption = "Análisis de Distribución"
        Me.btnAnalisisDistribucion.Id = 179
        Me.btnAnalisisDistribucion.LargeGlyph = My.Resources.Resources.accept2
        Me.btnAnalisisDistribucion.Name = "btnAnalisisDistribucion"
        '
        'btnPackingList
        '
        Me.btnPackingList.Caption = "Packing List"
        Me.btnPackingList.Id = 1
        Me.btnPackingList.LargeGlyph = My.Resources.Resources.note_accept
        Me.btnPackingList.Name = "btnPackingList"
        '
        'btnProveedorCuentaBanco
        '
        Me.btnProveedorCuentaBanco.Caption = "Proveedor vs. Cuenta Banco"
        Me.btnProveedorCuentaBanco.Id = 2
        Me.btnProveedorCuentaBanco.LargeGlyph = My.Resources.Resources.folder_edit
        Me.btnProveedorCuentaBanco.Name = "btnProveedorCuentaBanco"
        '
        'btnImportacionesCerradas
        '
        Me.btnImportacionesCerradas.Caption = "Asignación de gastos reales"
        Me.btnImportacionesCerradas.Id = 3
        Me.btnImportacionesCerradas.LargeGlyph = My.Resources.Resources.airplane
        Me.btnImportacionesCerradas.Name = "btnImportacionesCerradas"
        '
        'btnDetalleImportaciones
        '
        Me.btnDetalleImportaciones.Caption = "Detalle Importaciones"
        Me.btnDetalleImportaciones.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnDetalleImportaciones.Id = 4
        Me.btnDetalleImportaciones.LargeGlyph = My.Resources.Resources.gerencial
        Me.btnDetalleImportaciones.Name = "btnDetalleImportaciones"
        '
        'btnBA
        '
        Me.btnBA.Caption = "BA"
        Me.btnBA.Id = 5
        Me.btnBA.LargeGlyph = My.Resources.Resources.book_accept
        Me.btnBA.Name = "btnBA"
        '
        'btnTipoEmbarque
        '
        Me.btnTipoEmbarque.Caption = "Tipo Embarque"
        Me.btnTipoEmbarque.Glyph = My.Resources.Resources.green_button
        Me.btnTipoEmbarque.Id = 6
        Me.btnTipoEmbarque.Name = "btnTipoEmbarque"
        '
        'btnPuerto
        '
        Me.btnPuerto.Caption = "Puerto"
        Me.btnPuerto.Glyph = My.Resources.Resources.green_button
        Me.btnPuerto.Id = 7
        Me.btnPuerto.Name = "btnPuerto"
        '
        'btnFactorImportacionProveedor
        '
        Me.btnFactorImportacionProveedor.Caption = "Factor Importación Proveedor"
        Me.btnFactorImportacionProveedor.Glyph = My.Resources.Resources.green_button
        Me.btnFactorImportacionProveedor.Id = 8
        Me.btnFactorImportacionProveedor.Name = "btnFactorImportacionProveedor"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgSolicitud, Me.rpgAprobacionSolicitud, Me.rpgOtros})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Solicitudes"
        '
        'rpgSolicitud
        '
        Me.rpgSolicitud.ItemLinks.Add(Me.btnSolicitudesUsuario)
        Me.rpgSolicitud.ItemLinks.Add(Me.btnSolicitud)
        Me.rpgSolicitud.Name = "rpgSolicitud"
        Me.rpgSolicitud.ShowCaptionButton = False
        '
        'rpgAprobacionSolicitud
        '
        Me.rpgAprobacionSolicitud.ItemLinks.Add(Me.btnAprobacionSolicitud)
        Me.rpgAprobacionSolicitud.Name = "rpgAprobacionSolicitud"
        Me.rpgAprobacionSolicitud.ShowCaptionButton = False
        '
        'rpgOtros
        '
        Me.rpgOtros.ItemLinks.Add(Me.btnStockMRP)
        Me.rpgOtros.Name = "rpgOtros"
        Me.rpgOtros.ShowCaptionButton = False
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgCotizaciones, Me.rpgCompras, Me.rpgAprobaciones, Me.rpgAcuerdos})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Abastecimientos"
        '
        'rpgCotizaciones
        '
        Me.rpgCotizaciones.ItemLinks.Add(Me.btnRecepcionarSolicitud)
        Me.rpgCotizaciones.ItemLinks.Add(Me.btnProforma)
        Me.rpgCotizaciones.Name = "rpgCotizaciones"
        Me.rpgCotizaciones.ShowCaptionButton = False
        Me.rpgCotizaciones.Text = "Cotizaciones"
        '
        'rpgCompras
        '
        Me.rpgCompras.ItemLinks.Add(Me.btnTranCompraDirecta)
        Me.rpgCompras.ItemLinks.Add(Me.btnOrdenCompra)
        Me.rpgCompras.ItemLinks.Add(Me.btnOrdenCompraUsuario)
        Me.rpgCompras.ItemLinks.Add(Me.btnImportaciones)
        Me.rpgCompras.ItemLinks.Add(Me.btnPackingList)
        Me.rpgCompras.Name = "rpgCompras"
        Me.rpgCompras.ShowCaptionButton = False
        Me.rpgCompras.Text = "Compras"
        '
        'rpgAprobaciones
        '
        Me.rpgAprobaciones.ItemLinks.Add(Me.btnAprobacionPPTO)
        Me.rpgAprobaciones.ItemLinks.Add(Me.btnAprobaciones)
        Me.rpgAprobaciones.ItemLinks.Add(Me.btnAprobacionMultiple)
        Me.rpgAprobaciones.ItemLinks.Add(Me.btnAprobacionMultipleCorp)
        Me.rpgAprobaciones.ItemLinks.Add(Me.btnBandejaAcuerdos)
        Me.rpgAprobaciones.ItemLinks.Add(Me.btnDesaprobacionOC)
        Me.rpgAprobaciones.Name = "rpgAprobaciones"
        Me.rpgAprobaciones.ShowCaptionButton = False
        '
        'rpgAcuerdos
        '
        Me.rpgAcuerdos.ItemLinks.Add(Me.btnAcuerdos)
        Me.rpgAcuerdos.Name = "rpgAcuerdos"
        Me.rpgAcuerdos.ShowCaptionButton = False
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgAnalisisCompra})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Consultas"
        '
        'rpgAnalisisCompra
        '
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnHistorialPrecios)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btntendencianPrecios)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnAnalisisCompra)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnRankingProveedores)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnRankingProductos)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnABC)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnAnalisisPPTO)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnSeguimiento)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnAnalisisEstadoSC)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnComprasPorFamilia)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnProcesamientoSCOC)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnAnalisiDistribucionOC)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnAnalisisDistribucion)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnProveedorCuentaBanco)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnImportacionesCerradas)
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnDetalleImportaciones)
        Me.rpgAnalisisCompra.Name = "rpgAnalisisCompra"
        Me.rpgAnalisisCompra.ShowCaptionButton = False
        Me.rpgAnalisisCompra.Text = "Análisis de Compra"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Reportes"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnResumenCompras)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgProveedor, Me.rpgGrupoAprobaciones, Me.rpgAlmacenes, Me.rpgProductos, Me.rpgAreaTrabajo})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Mantenimientos"
        '
        'rpgProveedor
        '
        Me.rpgProveedor.ItemLinks.Add(Me.btnProveedor)
        Me.rpgProveedor.Name = "rpgProveedor"
        Me.rpgProveedor.ShowCaptionButton = False
        '
        'rpgGrupoAprobaciones
        '
        Me.rpgGrupoAprobaciones.ItemLinks.Add(Me.btnGruposAprobaciones)
        Me.rpgGrupoAprobaciones.ItemLinks.Add(Me.btnGrupoAprobadores)
        Me.rpgGrupoAprobaciones.ItemLinks.Add(Me.btnTipoAprobador)
        Me.rpgGrupoAprobaciones.Name = "rpgGrupoAprobaciones"
        Me.rpgGrupoAprobaciones.ShowCaptionButton = False
        Me.rpgGrupoAprobaciones.Text = "Aprobaciones"
        '
        'rpgAlmacenes
        '
        Me.rpgAlmacenes.ItemLinks.Add(Me.btnAlmacen)
        Me.rpgAlmacenes.ItemLinks.Add(Me.btnMovimiento)
        Me.rpgAlmacenes.Name = "rpgAlmacenes"
        Me.rpgAlmacenes.ShowCaptionButton = False
        Me.rpgAlmacenes.Text = "Almacenes"
        '
        'rpgProductos
        '
        Me.rpgProductos.ItemLinks.Add(Me.btnProducto)
        Me.rpgProductos.ItemLinks.Add(Me.btnFamiliaProductos)
        Me.rpgProductos.ItemLinks.Add(Me.btnFamiliaCuentaContable)
        Me.rpgProductos.ItemLinks.Add(Me.btnMarca)
        Me.rpgProductos.ItemLinks.Add(Me.btnUnidadMedida)
        Me.rpgProductos.Name = "rpgProductos"
        Me.rpgProductos.ShowCaptionButton = False
        Me.rpgProductos.Text = "Productos"
        '
        'rpgAreaTrabajo
        '
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnParametros)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnAreasTrabajo)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnFormasPago)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnLugarEntrega)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnFirmas)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnTipoCambio)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnConceptosImportacion)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnCriteriosExportacion)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnBA)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnTipoEmbarque)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnPuerto)
        Me.rpgAreaTrabajo.ItemLinks.Add(Me.btnFactorImportacionProveedor)
        Me.rpgAreaTrabajo.Name = "rpgAreaTrabajo"
        Me.rpgAreaTrabajo.ShowCaptionButton = False
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Utilidades"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCambioClave)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnActualizacion)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.gNombreUsuario)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 553)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1150, 32)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPageHeaders
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'Main_Compras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 585)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Compras"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "COMPRAS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
