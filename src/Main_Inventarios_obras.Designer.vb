<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Inventarios_obras
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Inventarios_obras))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnBincard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSockFecha = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnAnalisisMovimientos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecalcularStcoks = New DevExpress.XtraBars.BarButtonItem()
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
        Me.btnRcepcionParteSalida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiaRemision = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrdenCompra = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProductos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMarcas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFamilia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnidadMedida = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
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
        Me.btnStockSucursales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockFecha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBindCard = New DevExpress.XtraBars.BarButtonItem()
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
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage10 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage9 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager()
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnMarca = New DevExpress.XtraBars.BarButtonItem()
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
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.logo_torberio3
        Me.RibbonControl.AutoSizeItems = True
        Me.RibbonControl.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Blue
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.ExpandCollapseItem.Name = ""
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.btnBincard, Me.btnSockFecha, Me.BarStaticItem1, Me.btnAnalisisMovimientos, Me.btnRecalcularStcoks, Me.btnAnalisisSaldosAlmacen, Me.btnOP, Me.btnRecepcionDocumentos, Me.btnProgPagos, Me.btnDocRechazados, Me.btnEntradaOC, Me.btnRecepcionDocumentosObra, Me.btnParteEntrada, Me.btnRequerimiento, Me.btnRecepcionarRequerimiento, Me.btnSalidaReq, Me.btnParteSalida, Me.btnRcepcionParteSalida, Me.btnGuiaRemision, Me.btnOrdenCompra, Me.btnProductos, Me.btnMarcas, Me.btnFamilia, Me.btnUnidadMedida, Me.BarButtonItem1, Me.BarButtonItem2, Me.btnProveedor, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonGroup1, Me.BarButtonGroup2, Me.BarButtonGroup3, Me.BarButtonGroup4, Me.BarButtonGroup5, Me.BarButtonGroup6, Me.BarButtonGroup7, Me.btnAnalisisMovimiento, Me.btnAnalisisStock, Me.btnStockSucursales, Me.btnStockFecha, Me.btnStock, Me.btnBindCard, Me.btnTomaInventario, Me.btnAperturaInventarioInicial, Me.btnInventarioInicial, Me.btnKardexProducto, Me.btnConsumoMaquinaria, Me.btnSolicitud, Me.btnAprobacionSolicitudes, Me.btnBandejaAprobacion, Me.btnParametros, Me.btnGuiaIngreso, Me.btnGuiasAutomaticas, Me.btnImpresionMasiva, Me.btnImpresionEtiquetas, Me.btnTopes, Me.btnTransportista, Me.btnSeparaciones})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 191
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage6, Me.RibbonPage10, Me.RibbonPage9, Me.RibbonPage7, Me.RibbonPage1, Me.RibbonPage5})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(1167, 149)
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
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.PingPong
        Me.RepositoryItemMarqueeProgressBar1.ShowTitle = True
        '
        'btnBincard
        '
        Me.btnBincard.Caption = "BINCARD"
        Me.btnBincard.Id = 48
        Me.btnBincard.LargeGlyph = CType(resources.GetObject("btnBincard.LargeGlyph"), System.Drawing.Image)
        Me.btnBincard.LargeWidth = 65
        Me.btnBincard.Name = "btnBincard"
        '
        'btnSockFecha
        '
        Me.btnSockFecha.Caption = "Stock a la Fecha"
        Me.btnSockFecha.Id = 50
        Me.btnSockFecha.LargeGlyph = CType(resources.GetObject("btnSockFecha.LargeGlyph"), System.Drawing.Image)
        Me.btnSockFecha.LargeWidth = 65
        Me.btnSockFecha.Name = "btnSockFecha"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.Appearance.ForeColor = System.Drawing.Color.LightBlue
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Appearance.Options.UseForeColor = True
        Me.BarStaticItem1.Caption = "INVENTARIOS"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnAnalisisMovimientos
        '
        Me.btnAnalisisMovimientos.Id = 155
        Me.btnAnalisisMovimientos.Name = "btnAnalisisMovimientos"
        '
        'btnRecalcularStcoks
        '
        Me.btnRecalcularStcoks.Caption = "Recalcular Stocks"
        Me.btnRecalcularStcoks.Id = 83
        Me.btnRecalcularStcoks.LargeGlyph = CType(resources.GetObject("btnRecalcularStcoks.LargeGlyph"), System.Drawing.Image)
        Me.btnRecalcularStcoks.LargeWidth = 65
        Me.btnRecalcularStcoks.Name = "btnRecalcularStcoks"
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
        Me.btnRequerimiento.LargeWidth = 80
        Me.btnRequerimiento.Name = "btnRequerimiento"
        '
        'btnRecepcionarRequerimiento
        '
        Me.btnRecepcionarRequerimiento.Caption = "Recepción Requerimientos"
        Me.btnRecepcionarRequerimiento.Id = 127
        Me.btnRecepcionarRequerimiento.LargeGlyph = CType(resources.GetObject("btnRecepcionarRequerimiento.LargeGlyph"), System.Drawing.Image)
        Me.btnRecepcionarRequerimiento.LargeWidth = 80
        Me.btnRecepcionarRequerimiento.Name = "btnRecepcionarRequerimiento"
        '
        'btnSalidaReq
        '
        Me.btnSalidaReq.Caption = "Salida con Requerimiento"
        Me.btnSalidaReq.Id = 128
        Me.btnSalidaReq.LargeGlyph = CType(resources.GetObject("btnSalidaReq.LargeGlyph"), System.Drawing.Image)
        Me.btnSalidaReq.LargeWidth = 74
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
        'btnRcepcionParteSalida
        '
        Me.btnRcepcionParteSalida.Caption = "Recepcion Parte Salida"
        Me.btnRcepcionParteSalida.Id = 130
        Me.btnRcepcionParteSalida.LargeGlyph = CType(resources.GetObject("btnRcepcionParteSalida.LargeGlyph"), System.Drawing.Image)
        Me.btnRcepcionParteSalida.LargeWidth = 70
        Me.btnRcepcionParteSalida.Name = "btnRcepcionParteSalida"
        '
        'btnGuiaRemision
        '
        Me.btnGuiaRemision.Caption = "Guia de Remisión"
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
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Almacenes"
        Me.BarButtonItem1.Glyph = My.Resources.Resources.green_button
        Me.BarButtonItem1.Id = 139
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Movimiento de Almacenes"
        Me.BarButtonItem2.Glyph = My.Resources.Resources.green_button
        Me.BarButtonItem2.Id = 140
        Me.BarButtonItem2.Name = "BarButtonItem2"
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
        Me.btnAnalisisMovimiento.Caption = "Analisis de Movimientos"
        Me.btnAnalisisMovimiento.Id = 157
        Me.btnAnalisisMovimiento.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnAnalisisMovimiento.LargeWidth = 65
        Me.btnAnalisisMovimiento.Name = "btnAnalisisMovimiento"
        '
        'btnAnalisisStock
        '
        Me.btnAnalisisStock.Caption = "Analisis de Stock"
        Me.btnAnalisisStock.Id = 158
        Me.btnAnalisisStock.LargeGlyph = My.Resources.Resources.folder_search
        Me.btnAnalisisStock.LargeWidth = 65
        Me.btnAnalisisStock.Name = "btnAnalisisStock"
        '
        'btnStockSucursales
        '
        Me.btnStockSucursales.Caption = "Stock Sucursales"
        Me.btnStockSucursales.Id = 159
        Me.btnStockSucursales.LargeGlyph = My.Resources.Resources.home1
        Me.btnStockSucursales.LargeWidth = 65
        Me.btnStockSucursales.Name = "btnStockSucursales"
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
        Me.btnBindCard.Id = 162
        Me.btnBindCard.Name = "btnBindCard"
        '
        'btnTomaInventario
        '
        Me.btnTomaInventario.Caption = "Toma de Inventario"
        Me.btnTomaInventario.Id = 168
        Me.btnTomaInventario.Name = "btnTomaInventario"
        '
        'btnAperturaInventarioInicial
        '
        Me.btnAperturaInventarioInicial.Caption = "Apertura de Inventario Inicial"
        Me.btnAperturaInventarioInicial.Id = 169
        Me.btnAperturaInventarioInicial.Name = "btnAperturaInventarioInicial"
        '
        'btnInventarioInicial
        '
        Me.btnInventarioInicial.Caption = "Inventario Inicial"
        Me.btnInventarioInicial.Id = 170
        Me.btnInventarioInicial.Name = "btnInventarioInicial"
        '
        'btnKardexProducto
        '
        Me.btnKardexProducto.Caption = "Kardex por Producto"
        Me.btnKardexProducto.Id = 171
        Me.btnKardexProducto.Name = "btnKardexProducto"
        '
        'btnConsumoMaquinaria
        '
        Me.btnConsumoMaquinaria.Caption = "Consumo de Maquinaria"
        Me.btnConsumoMaquinaria.Id = 172
        Me.btnConsumoMaquinaria.LargeGlyph = My.Resources.Resources.chart_add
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
        Me.btnParametros.Caption = "Parametros"
        Me.btnParametros.Id = 183
        Me.btnParametros.LargeGlyph = My.Resources.Resources.process_info
        Me.btnParametros.LargeWidth = 70
        Me.btnParametros.Name = "btnParametros"
        '
        'btnGuiaIngreso
        '
        Me.btnGuiaIngreso.Caption = "Guias de Ingreso"
        Me.btnGuiaIngreso.Id = 184
        Me.btnGuiaIngreso.LargeGlyph = My.Resources.Resources.shopping_cart
        Me.btnGuiaIngreso.LargeWidth = 65
        Me.btnGuiaIngreso.Name = "btnGuiaIngreso"
        '
        'btnGuiasAutomaticas
        '
        Me.btnGuiasAutomaticas.Caption = "Guias Automaticas"
        Me.btnGuiasAutomaticas.Id = 185
        Me.btnGuiasAutomaticas.Name = "btnGuiasAutomaticas"
        '
        'btnImpresionMasiva
        '
        Me.btnImpresionMasiva.Caption = "Impresion masiva"
        Me.btnImpresionMasiva.Id = 186
        Me.btnImpresionMasiva.Name = "btnImpresionMasiva"
        '
        'btnImpresionEtiquetas
        '
        Me.btnImpresionEtiquetas.Caption = "Impresion de etiquetas"
        Me.btnImpresionEtiquetas.Id = 187
        Me.btnImpresionEtiquetas.Name = "btnImpresionEtiquetas"
        '
        'btnTopes
        '
        Me.btnTopes.Caption = "Topes"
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
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11, Me.RibbonPageGroup15, Me.RibbonPageGroup16})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Movimientos de Almacen"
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
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnRecepcionarRequerimiento)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnConsumoMaquinaria)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.ShowCaptionButton = False
        Me.RibbonPageGroup16.Text = "       "
        '
        'RibbonPage10
        '
        Me.RibbonPage10.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup23})
        Me.RibbonPage10.Name = "RibbonPage10"
        Me.RibbonPage10.Text = "Solicitudes"
        '
        'RibbonPageGroup23
        '
        Me.RibbonPageGroup23.ItemLinks.Add(Me.btnSolicitud)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.btnAprobacionSolicitudes)
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.ShowCaptionButton = False
        '
        'RibbonPage9
        '
        Me.RibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.RibbonPageGroup18, Me.RibbonPageGroup22})
        Me.RibbonPage9.Name = "RibbonPage9"
        Me.RibbonPage9.Text = "Operaciones de Stock"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnAnalisisMovimiento)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnAnalisisStock)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        Me.RibbonPageGroup10.Text = "Analisis de Stock"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnStockSucursales)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnStockFecha)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnStock)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnBindCard)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnKardexProducto)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.ShowCaptionButton = False
        Me.RibbonPageGroup18.Text = "Consultas de Stock"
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
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup24})
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "Requerimientos al Almacen"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRequerimiento)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRcepcionParteSalida)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnSeparaciones)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        Me.RibbonPageGroup14.Text = "Requerimientos"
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
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Procesos"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnGuiasAutomaticas)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImpresionMasiva)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnImpresionEtiquetas)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRecalcularStcoks)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.RibbonPageGroup7, Me.RibbonPageGroup5, Me.RibbonPageGroup4})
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
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnTopes)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnTransportista)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        Me.RibbonPageGroup7.Text = "Almacenes"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnProductos)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnMarcas)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnFamilia)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnUnidadMedida)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        Me.RibbonPageGroup5.Text = "Productos"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnParametros)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.gNombreUsuario)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 549)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1167, 23)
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
        Me.BarAndDockingController2.LookAndFeel.SkinName = "VS2010"
        Me.BarAndDockingController2.LookAndFeel.UseWindowsXPTheme = True
        Me.BarAndDockingController2.PropertiesBar.AllowLinkLighting = False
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
        'Main_Inventarios_obras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1167, 572)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Inventarios_obras"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "INVENTARIOS"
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
    Friend WithEvents btnBincard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSockFecha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnAnalisisMovimientos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecalcularStcoks As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisSaldosAlmacen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecepcionDocumentos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProgPagos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDocRechazados As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEntradaOC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRecepcionDocumentosObra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteEntrada As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRequerimiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecepcionarRequerimiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSalidaReq As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteSalida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage7 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnRcepcionParteSalida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiaRemision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrdenCompra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMarca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProductos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMarcas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFamilia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUnidadMedida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnProveedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGroup1 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup2 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup3 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup4 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup5 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup6 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup7 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage9 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnalisisMovimiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockSucursales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockFecha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBindCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTomaInventario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAperturaInventarioInicial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInventarioInicial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKardexProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnConsumoMaquinaria As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSolicitud As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage10 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup23 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAprobacionSolicitudes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBandejaAprobacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup24 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnGuiaIngreso As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasAutomaticas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImpresionMasiva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImpresionEtiquetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTopes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransportista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeparaciones As DevExpress.XtraBars.BarButtonItem
End Class
