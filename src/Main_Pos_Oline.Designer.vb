Partial Class Main_Pos_Oline
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Pos_Oline))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnAfiliado = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClienes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidacionVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnliquidacionComodato = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVendedores = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFormaPago = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnSerieDocumento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoCambio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiasRemision = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListaPrecios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoPrecio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVentaRapida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCajaRegistradora = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListaVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMovimientoCaja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCierreCaja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNotaCredito = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevolucionDinero = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisVenta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVentaVenderes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingProducto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockDocumentos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParteEntrada = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParteSalida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProveedores = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecalcularStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAperturaInventario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTomaInventario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockFecha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisMovimiento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStock2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInventarioInicial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListaConsignaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidarConsignaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockConListaPrecios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisVenta2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVentaVendedor2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingproductos2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingCliente2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProductos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImpresionEtiquetas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCambioClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualización = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKardexProducto = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProductosVendidos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecalcular = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNuevaTarjeta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsultaSaldosPuntos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMovimientosPuntos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPuntosChic2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecepcionDespachos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGiftCard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCuentasXCobrar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEntreTiendas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAvanceMeta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeguimientoTRF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegAsistencia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnincidentes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEntradaOC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizarSqlCompact = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProductosVendidos1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVentasVendedorRDCDetalle = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpPuntos = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.btnPuntosChic = New DevExpress.XtraBars.BarButtonItem()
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
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnAfiliado, Me.btnClienes, Me.btnLiquidacionVentas, Me.btnliquidacionComodato, Me.btnVendedores, Me.btnFormaPago, Me.BarButtonItem1, Me.BarStaticItem2, Me.btnSerieDocumento, Me.btnTipoCambio, Me.btnGuiasRemision, Me.btnListaPrecios, Me.btnTipoPrecio, Me.btnVentaRapida, Me.btnParametros, Me.btnCajaRegistradora, Me.btnListaVentas, Me.btnMovimientoCaja, Me.btnCierreCaja, Me.btnNotaCredito, Me.btnDevolucionDinero, Me.btnAnalisisVenta, Me.btnVentaVenderes, Me.btnRankingProducto, Me.btnStockDocumentos, Me.btnRankingCliente, Me.btnParteEntrada, Me.btnParteSalida, Me.btnProveedores, Me.btnRecalcularStock, Me.btnAperturaInventario, Me.btnTomaInventario, Me.btnStockFecha, Me.btnAnalisisMovimiento, Me.btnAnalisisStock, Me.btnStock2, Me.btnInventarioInicial, Me.btnListaConsignaciones, Me.btnLiquidarConsignaciones, Me.btnStockConListaPrecios, Me.btnAnalisisVenta2, Me.btnVentaVendedor2, Me.btnRankingproductos2, Me.btnRankingCliente2, Me.btnProductos, Me.btnImpresionEtiquetas, Me.btnCambioClave, Me.btnActualización, Me.btnKardexProducto, Me.btnProductosVendidos, Me.btnRecalcular, Me.btnNuevaTarjeta, Me.btnConsultaSaldosPuntos, Me.btnMovimientosPuntos, Me.btnPuntosChic2, Me.btnRecepcionDespachos, Me.btnGiftCard, Me.btnCuentasXCobrar, Me.btnEntreTiendas, Me.btnAvanceMeta, Me.btnSeguimientoTRF, Me.btnRegAsistencia, Me.btnincidentes, Me.btnEntradaOC, Me.btnActualizarSqlCompact, Me.BarButtonItem2, Me.btnProductosVendidos1, Me.btnVentasVendedorRDCDetalle})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 206
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage3, Me.rpPuntos, Me.RibbonPage4, Me.RibbonPage2, Me.RibbonPage1, Me.RibbonPage5, Me.RibbonPage6})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1})
        Me.RibbonControl.Size = New System.Drawing.Size(1143, 146)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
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
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.PingPong
        Me.RepositoryItemMarqueeProgressBar1.ShowTitle = True
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "POS ONLINE"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.ForeColor = System.Drawing.Color.LightBlue
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnAfiliado
        '
        Me.btnAfiliado.Caption = "Afiliado"
        Me.btnAfiliado.Id = 115
        Me.btnAfiliado.LargeGlyph = CType(resources.GetObject("btnAfiliado.LargeGlyph"), System.Drawing.Image)
        Me.btnAfiliado.LargeWidth = 70
        Me.btnAfiliado.Name = "btnAfiliado"
        Me.btnAfiliado.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnClienes
        '
        Me.btnClienes.Caption = "Clientes"
        Me.btnClienes.Id = 123
        Me.btnClienes.LargeGlyph = My.Resources.Resources.add_user1
        Me.btnClienes.LargeWidth = 70
        Me.btnClienes.Name = "btnClienes"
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
        'btnSerieDocumento
        '
        Me.btnSerieDocumento.Caption = "Serie Documentos"
        Me.btnSerieDocumento.Id = 135
        Me.btnSerieDocumento.LargeGlyph = My.Resources.Resources.edit_page
        Me.btnSerieDocumento.LargeWidth = 70
        Me.btnSerieDocumento.Name = "btnSerieDocumento"
        '
        'btnTipoCambio
        '
        Me.btnTipoCambio.Caption = "Tipo de Cambio"
        Me.btnTipoCambio.Glyph = My.Resources.Resources.green_button
        Me.btnTipoCambio.Id = 136
        Me.btnTipoCambio.Name = "btnTipoCambio"
        '
        'btnGuiasRemision
        '
        Me.btnGuiasRemision.Caption = "Guías de Remisión"
        Me.btnGuiasRemision.Id = 142
        Me.btnGuiasRemision.LargeGlyph = My.Resources.Resources.shopping_cart
        Me.btnGuiasRemision.LargeWidth = 65
        Me.btnGuiasRemision.Name = "btnGuiasRemision"
        '
        'btnListaPrecios
        '
        Me.btnListaPrecios.Caption = "Lista de Precios"
        Me.btnListaPrecios.Id = 143
        Me.btnListaPrecios.LargeGlyph = My.Resources.Resources.book_accept
        Me.btnListaPrecios.LargeWidth = 70
        Me.btnListaPrecios.Name = "btnListaPrecios"
        '
        'btnTipoPrecio
        '
        Me.btnTipoPrecio.Caption = "Tipo de Precio"
        Me.btnTipoPrecio.Id = 144
        Me.btnTipoPrecio.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnTipoPrecio.LargeWidth = 70
        Me.btnTipoPrecio.Name = "btnTipoPrecio"
        '
        'btnVentaRapida
        '
        Me.btnVentaRapida.Caption = "Venta Rapida"
        Me.btnVentaRapida.Id = 145
        Me.btnVentaRapida.LargeGlyph = My.Resources.Resources.shopping_cart
        Me.btnVentaRapida.LargeWidth = 60
        Me.btnVentaRapida.Name = "btnVentaRapida"
        '
        'btnParametros
        '
        Me.btnParametros.Caption = "Parametros de Venta"
        Me.btnParametros.Id = 147
        Me.btnParametros.LargeGlyph = My.Resources.Resources.process_info
        Me.btnParametros.LargeWidth = 70
        Me.btnParametros.MergeType = DevExpress.XtraBars.BarMenuMerge.MergeItems
        Me.btnParametros.Name = "btnParametros"
        '
        'btnCajaRegistradora
        '
        Me.btnCajaRegistradora.Caption = "Caja Registradora"
        Me.btnCajaRegistradora.Glyph = My.Resources.Resources.green_button
        Me.btnCajaRegistradora.Id = 148
        Me.btnCajaRegistradora.Name = "btnCajaRegistradora"
        Me.btnCajaRegistradora.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnListaVentas
        '
        Me.btnListaVentas.Caption = "Lista de Ventas"
        Me.btnListaVentas.Id = 149
        Me.btnListaVentas.LargeGlyph = My.Resources.Resources.sale
        Me.btnListaVentas.LargeWidth = 60
        Me.btnListaVentas.Name = "btnListaVentas"
        '
        'btnMovimientoCaja
        '
        Me.btnMovimientoCaja.Caption = "Movimiento Caja"
        Me.btnMovimientoCaja.Id = 150
        Me.btnMovimientoCaja.LargeGlyph = My.Resources.Resources.book_search
        Me.btnMovimientoCaja.LargeWidth = 62
        Me.btnMovimientoCaja.Name = "btnMovimientoCaja"
        '
        'btnCierreCaja
        '
        Me.btnCierreCaja.Caption = "Cierre Caja"
        Me.btnCierreCaja.Id = 151
        Me.btnCierreCaja.LargeGlyph = My.Resources.Resources.note_accept
        Me.btnCierreCaja.LargeWidth = 60
        Me.btnCierreCaja.Name = "btnCierreCaja"
        '
        'btnNotaCredito
        '
        Me.btnNotaCredito.Caption = "Nota de Credito"
        Me.btnNotaCredito.Id = 153
        Me.btnNotaCredito.LargeGlyph = My.Resources.Resources.folder_down
        Me.btnNotaCredito.LargeWidth = 60
        Me.btnNotaCredito.Name = "btnNotaCredito"
        '
        'btnDevolucionDinero
        '
        Me.btnDevolucionDinero.Caption = "Devolución Dinero"
        Me.btnDevolucionDinero.Id = 154
        Me.btnDevolucionDinero.LargeGlyph = My.Resources.Resources.page_delete
        Me.btnDevolucionDinero.LargeWidth = 60
        Me.btnDevolucionDinero.Name = "btnDevolucionDinero"
        '
        'btnAnalisisVenta
        '
        Me.btnAnalisisVenta.Caption = "Analisis de Ventas"
        Me.btnAnalisisVenta.Id = 155
        Me.btnAnalisisVenta.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisVenta.LargeWidth = 60
        Me.btnAnalisisVenta.Name = "btnAnalisisVenta"
        '
        'btnVentaVenderes
        '
        Me.btnVentaVenderes.Caption = "Ventas por Vendedor"
        Me.btnVentaVenderes.Id = 156
        Me.btnVentaVenderes.LargeGlyph = My.Resources.Resources.user_search
        Me.btnVentaVenderes.LargeWidth = 62
        Me.btnVentaVenderes.Name = "btnVentaVenderes"
        '
        'btnRankingProducto
        '
        Me.btnRankingProducto.Caption = "Ranking por Producto"
        Me.btnRankingProducto.Id = 157
        Me.btnRankingProducto.LargeGlyph = My.Resources.Resources.chart1
        Me.btnRankingProducto.LargeWidth = 62
        Me.btnRankingProducto.Name = "btnRankingProducto"
        '
        'btnStockDocumentos
        '
        Me.btnStockDocumentos.Caption = "Stocks"
        Me.btnStockDocumentos.Id = 158
        Me.btnStockDocumentos.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnStockDocumentos.LargeWidth = 60
        Me.btnStockDocumentos.Name = "btnStockDocumentos"
        Me.btnStockDocumentos.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnRankingCliente
        '
        Me.btnRankingCliente.Caption = "Ranking por Cliente"
        Me.btnRankingCliente.Id = 159
        Me.btnRankingCliente.LargeGlyph = My.Resources.Resources.users
        Me.btnRankingCliente.LargeWidth = 62
        Me.btnRankingCliente.Name = "btnRankingCliente"
        '
        'btnParteEntrada
        '
        Me.btnParteEntrada.Caption = "Parte de Entrada"
        Me.btnParteEntrada.Id = 161
        Me.btnParteEntrada.LargeGlyph = My.Resources.Resources.page_next
        Me.btnParteEntrada.LargeWidth = 70
        Me.btnParteEntrada.Name = "btnParteEntrada"
        '
        'btnParteSalida
        '
        Me.btnParteSalida.Caption = "Parte de Salida"
        Me.btnParteSalida.Id = 162
        Me.btnParteSalida.LargeGlyph = My.Resources.Resources.page_previous
        Me.btnParteSalida.LargeWidth = 70
        Me.btnParteSalida.Name = "btnParteSalida"
        '
        'btnProveedores
        '
        Me.btnProveedores.Caption = "Proveedores"
        Me.btnProveedores.Id = 163
        Me.btnProveedores.LargeGlyph = My.Resources.Resources.add_user1
        Me.btnProveedores.LargeWidth = 70
        Me.btnProveedores.Name = "btnProveedores"
        '
        'btnRecalcularStock
        '
        Me.btnRecalcularStock.Caption = "Recalcular Stock"
        Me.btnRecalcularStock.Id = 164
        Me.btnRecalcularStock.LargeGlyph = My.Resources.Resources.process_down
        Me.btnRecalcularStock.LargeWidth = 65
        Me.btnRecalcularStock.Name = "btnRecalcularStock"
        '
        'btnAperturaInventario
        '
        Me.btnAperturaInventario.Caption = "Apertura Inventario Inicial"
        Me.btnAperturaInventario.Id = 165
        Me.btnAperturaInventario.Name = "btnAperturaInventario"
        '
        'btnTomaInventario
        '
        Me.btnTomaInventario.Caption = "Toma de Inventario"
        Me.btnTomaInventario.Id = 166
        Me.btnTomaInventario.Name = "btnTomaInventario"
        '
        'btnStockFecha
        '
        Me.btnStockFecha.Caption = "Stock a la fecha"
        Me.btnStockFecha.Id = 167
        Me.btnStockFecha.LargeGlyph = My.Resources.Resources.calendar
        Me.btnStockFecha.LargeWidth = 65
        Me.btnStockFecha.Name = "btnStockFecha"
        '
        'btnAnalisisMovimiento
        '
        Me.btnAnalisisMovimiento.Caption = "Análisis de Movimiento"
        Me.btnAnalisisMovimiento.Id = 168
        Me.btnAnalisisMovimiento.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnAnalisisMovimiento.LargeWidth = 65
        Me.btnAnalisisMovimiento.Name = "btnAnalisisMovimiento"
        '
        'btnAnalisisStock
        '
        Me.btnAnalisisStock.Caption = "Análisis de Stock"
        Me.btnAnalisisStock.Id = 169
        Me.btnAnalisisStock.LargeGlyph = My.Resources.Resources.folder_search
        Me.btnAnalisisStock.LargeWidth = 65
        Me.btnAnalisisStock.Name = "btnAnalisisStock"
        '
        'btnStock2
        '
        Me.btnStock2.Caption = "Stock"
        Me.btnStock2.Id = 171
        Me.btnStock2.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnStock2.LargeWidth = 65
        Me.btnStock2.Name = "btnStock2"
        Me.btnStock2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnInventarioInicial
        '
        Me.btnInventarioInicial.Caption = "Inventario Inicial"
        Me.btnInventarioInicial.Id = 172
        Me.btnInventarioInicial.Name = "btnInventarioInicial"
        '
        'btnListaConsignaciones
        '
        Me.btnListaConsignaciones.Caption = "Lista Consiganciones"
        Me.btnListaConsignaciones.Id = 173
        Me.btnListaConsignaciones.LargeGlyph = My.Resources.Resources.page_add
        Me.btnListaConsignaciones.LargeWidth = 80
        Me.btnListaConsignaciones.Name = "btnListaConsignaciones"
        '
        'btnLiquidarConsignaciones
        '
        Me.btnLiquidarConsignaciones.Caption = "Liquidar Consignaciones"
        Me.btnLiquidarConsignaciones.Id = 174
        Me.btnLiquidarConsignaciones.LargeGlyph = My.Resources.Resources.phone_book_edit
        Me.btnLiquidarConsignaciones.LargeWidth = 80
        Me.btnLiquidarConsignaciones.Name = "btnLiquidarConsignaciones"
        '
        'btnStockConListaPrecios
        '
        Me.btnStockConListaPrecios.Caption = "Stock y PVP"
        Me.btnStockConListaPrecios.Id = 175
        Me.btnStockConListaPrecios.LargeGlyph = My.Resources.Resources.book_accept
        Me.btnStockConListaPrecios.LargeWidth = 65
        Me.btnStockConListaPrecios.Name = "btnStockConListaPrecios"
        Me.btnStockConListaPrecios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAnalisisVenta2
        '
        Me.btnAnalisisVenta2.Caption = "Análisis de Venta"
        Me.btnAnalisisVenta2.Id = 176
        Me.btnAnalisisVenta2.LargeGlyph = My.Resources.Resources.chart
        Me.btnAnalisisVenta2.LargeWidth = 65
        Me.btnAnalisisVenta2.Name = "btnAnalisisVenta2"
        '
        'btnVentaVendedor2
        '
        Me.btnVentaVendedor2.Caption = "Venta por Vendedor"
        Me.btnVentaVendedor2.Id = 177
        Me.btnVentaVendedor2.LargeGlyph = My.Resources.Resources.user_search
        Me.btnVentaVendedor2.LargeWidth = 65
        Me.btnVentaVendedor2.Name = "btnVentaVendedor2"
        '
        'btnRankingproductos2
        '
        Me.btnRankingproductos2.Caption = "Ranking de Productos"
        Me.btnRankingproductos2.Id = 178
        Me.btnRankingproductos2.LargeGlyph = My.Resources.Resources.chart1
        Me.btnRankingproductos2.LargeWidth = 65
        Me.btnRankingproductos2.Name = "btnRankingproductos2"
        '
        'btnRankingCliente2
        '
        Me.btnRankingCliente2.Caption = "Ranking por Cliente"
        Me.btnRankingCliente2.Id = 179
        Me.btnRankingCliente2.LargeGlyph = My.Resources.Resources.users
        Me.btnRankingCliente2.LargeWidth = 65
        Me.btnRankingCliente2.Name = "btnRankingCliente2"
        '
        'btnProductos
        '
        Me.btnProductos.Caption = "Productos"
        Me.btnProductos.Id = 180
        Me.btnProductos.LargeGlyph = My.Resources.Resources.tablet
        Me.btnProductos.LargeWidth = 65
        Me.btnProductos.Name = "btnProductos"
        '
        'btnImpresionEtiquetas
        '
        Me.btnImpresionEtiquetas.Caption = "Impresión de Etiquetas"
        Me.btnImpresionEtiquetas.Id = 181
        Me.btnImpresionEtiquetas.LargeGlyph = My.Resources.Resources.sale2
        Me.btnImpresionEtiquetas.Name = "btnImpresionEtiquetas"
        '
        'btnCambioClave
        '
        Me.btnCambioClave.Caption = "Cambio de Clave"
        Me.btnCambioClave.Id = 182
        Me.btnCambioClave.LargeGlyph = My.Resources.Resources.lock
        Me.btnCambioClave.LargeWidth = 65
        Me.btnCambioClave.Name = "btnCambioClave"
        Me.btnCambioClave.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnActualización
        '
        Me.btnActualización.Caption = "Buscar Actualización"
        Me.btnActualización.Id = 183
        Me.btnActualización.LargeGlyph = My.Resources.Resources.globe
        Me.btnActualización.LargeWidth = 65
        Me.btnActualización.Name = "btnActualización"
        '
        'btnKardexProducto
        '
        Me.btnKardexProducto.Caption = "Kardex por Producto"
        Me.btnKardexProducto.Glyph = My.Resources.Resources.green_button
        Me.btnKardexProducto.Id = 184
        Me.btnKardexProducto.Name = "btnKardexProducto"
        '
        'btnProductosVendidos
        '
        Me.btnProductosVendidos.Caption = "Productos Vendidos"
        Me.btnProductosVendidos.Glyph = My.Resources.Resources.green_button
        Me.btnProductosVendidos.Id = 185
        Me.btnProductosVendidos.Name = "btnProductosVendidos"
        '
        'btnRecalcular
        '
        Me.btnRecalcular.Caption = "Recalcular Stock"
        Me.btnRecalcular.Id = 186
        Me.btnRecalcular.LargeGlyph = My.Resources.Resources.process_down
        Me.btnRecalcular.LargeWidth = 65
        Me.btnRecalcular.Name = "btnRecalcular"
        '
        'btnNuevaTarjeta
        '
        Me.btnNuevaTarjeta.Caption = "Nueva Tarjeta Puntos Chic"
        Me.btnNuevaTarjeta.Id = 187
        Me.btnNuevaTarjeta.LargeGlyph = My.Resources.Resources.credit_cart
        Me.btnNuevaTarjeta.Name = "btnNuevaTarjeta"
        Me.btnNuevaTarjeta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnConsultaSaldosPuntos
        '
        Me.btnConsultaSaldosPuntos.Caption = "Consulta de Saldos"
        Me.btnConsultaSaldosPuntos.Id = 188
        Me.btnConsultaSaldosPuntos.LargeGlyph = My.Resources.Resources.shopping_cart
        Me.btnConsultaSaldosPuntos.LargeWidth = 65
        Me.btnConsultaSaldosPuntos.Name = "btnConsultaSaldosPuntos"
        '
        'btnMovimientosPuntos
        '
        Me.btnMovimientosPuntos.Caption = "Movimientos"
        Me.btnMovimientosPuntos.Id = 189
        Me.btnMovimientosPuntos.LargeGlyph = My.Resources.Resources.phone_book_edit
        Me.btnMovimientosPuntos.LargeWidth = 65
        Me.btnMovimientosPuntos.Name = "btnMovimientosPuntos"
        '
        'btnPuntosChic2
        '
        Me.btnPuntosChic2.Caption = "Puntos Chic"
        Me.btnPuntosChic2.Id = 190
        Me.btnPuntosChic2.LargeGlyph = My.Resources.Resources.sale
        Me.btnPuntosChic2.LargeWidth = 65
        Me.btnPuntosChic2.Name = "btnPuntosChic2"
        '
        'btnRecepcionDespachos
        '
        Me.btnRecepcionDespachos.Caption = "Recepción Despachos"
        Me.btnRecepcionDespachos.Id = 191
        Me.btnRecepcionDespachos.LargeGlyph = My.Resources.Resources.package
        Me.btnRecepcionDespachos.LargeWidth = 60
        Me.btnRecepcionDespachos.Name = "btnRecepcionDespachos"
        '
        'btnGiftCard
        '
        Me.btnGiftCard.Caption = "Gift Card"
        Me.btnGiftCard.Id = 192
        Me.btnGiftCard.LargeGlyph = My.Resources.Resources.credit_cart
        Me.btnGiftCard.LargeWidth = 60
        Me.btnGiftCard.Name = "btnGiftCard"
        Me.btnGiftCard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnCuentasXCobrar
        '
        Me.btnCuentasXCobrar.Caption = "Ctas. x  Cobrar"
        Me.btnCuentasXCobrar.Id = 193
        Me.btnCuentasXCobrar.LargeGlyph = CType(resources.GetObject("btnCuentasXCobrar.LargeGlyph"), System.Drawing.Image)
        Me.btnCuentasXCobrar.Name = "btnCuentasXCobrar"
        '
        'btnEntreTiendas
        '
        Me.btnEntreTiendas.Caption = "Transferencias"
        Me.btnEntreTiendas.Glyph = My.Resources.Resources.green_button
        Me.btnEntreTiendas.Id = 194
        Me.btnEntreTiendas.Name = "btnEntreTiendas"
        '
        'btnAvanceMeta
        '
        Me.btnAvanceMeta.Caption = "Avance de Meta"
        Me.btnAvanceMeta.Id = 195
        Me.btnAvanceMeta.LargeGlyph = CType(resources.GetObject("btnAvanceMeta.LargeGlyph"), System.Drawing.Image)
        Me.btnAvanceMeta.Name = "btnAvanceMeta"
        '
        'btnSeguimientoTRF
        '
        Me.btnSeguimientoTRF.Caption = "Seguimiento de TRF"
        Me.btnSeguimientoTRF.Glyph = My.Resources.Resources.green_button
        Me.btnSeguimientoTRF.Id = 196
        Me.btnSeguimientoTRF.Name = "btnSeguimientoTRF"
        '
        'btnRegAsistencia
        '
        Me.btnRegAsistencia.Caption = "Reg. Asistencia"
        Me.btnRegAsistencia.Glyph = My.Resources.Resources.green_button
        Me.btnRegAsistencia.Id = 197
        Me.btnRegAsistencia.Name = "btnRegAsistencia"
        '
        'btnincidentes
        '
        Me.btnincidentes.Caption = "Incidentes"
        Me.btnincidentes.Glyph = My.Resources.Resources.green_button
        Me.btnincidentes.Id = 198
        Me.btnincidentes.Name = "btnincidentes"
        '
        'btnEntradaOC
        '
        Me.btnEntradaOC.Caption = "Entrada con O.C."
        Me.btnEntradaOC.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnEntradaOC.Id = 199
        Me.btnEntradaOC.LargeGlyph = My.Resources.Resources.folder_up
        Me.btnEntradaOC.LargeWidth = 65
        Me.btnEntradaOC.Name = "btnEntradaOC"
        '
        'btnActualizarSqlCompact
        '
        Me.btnActualizarSqlCompact.Caption = "Actualizar SqlCompact Local"
        Me.btnActualizarSqlCompact.Id = 200
        Me.btnActualizarSqlCompact.LargeGlyph = My.Resources.Resources.database_process
        Me.btnActualizarSqlCompact.Name = "btnActualizarSqlCompact"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Concesionario Ripley"
        Me.BarButtonItem2.Glyph = My.Resources.Resources.green_button
        Me.BarButtonItem2.Id = 201
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btnProductosVendidos1
        '
        Me.btnProductosVendidos1.Caption = "Productos Vendidos"
        Me.btnProductosVendidos1.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnProductosVendidos1.Glyph = My.Resources.Resources.orange_button
        Me.btnProductosVendidos1.Id = 203
        Me.btnProductosVendidos1.Name = "btnProductosVendidos1"
        '
        'btnVentasVendedorRDCDetalle
        '
        Me.btnVentasVendedorRDCDetalle.Caption = "Ventas por Vendedor"
        Me.btnVentasVendedorRDCDetalle.Id = 205
        Me.btnVentasVendedorRDCDetalle.LargeGlyph = My.Resources.Resources.user_search
        Me.btnVentasVendedorRDCDetalle.Name = "btnVentasVendedorRDCDetalle"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup2, Me.RibbonPageGroup13, Me.RibbonPageGroup5})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Documentos"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnVentaRapida)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnListaVentas)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnMovimientoCaja)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnRecepcionDespachos)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnCierreCaja)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnGiftCard)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnCuentasXCobrar)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        Me.RibbonPageGroup7.Text = "Movimientos"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnNotaCredito)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDevolucionDinero)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Devoluciones"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnListaConsignaciones)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnLiquidarConsignaciones)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.ShowCaptionButton = False
        Me.RibbonPageGroup13.Text = "Consignaciones"
        Me.RibbonPageGroup13.Visible = False
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnStockDocumentos)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnAnalisisVenta)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnVentaVenderes)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnVentasVendedorRDCDetalle)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnRankingProducto)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnRankingCliente)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnAvanceMeta)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnProductosVendidos1)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        Me.RibbonPageGroup5.Text = "Analisis"
        '
        'rpPuntos
        '
        Me.rpPuntos.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup19})
        Me.rpPuntos.Name = "rpPuntos"
        Me.rpPuntos.Text = "Puntos"
        Me.rpPuntos.Visible = False
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnNuevaTarjeta)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnConsultaSaldosPuntos)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnMovimientosPuntos)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnPuntosChic2)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.ShowCaptionButton = False
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup18})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Consultas de Ventas"
        Me.RibbonPage4.Visible = False
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnStockConListaPrecios)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnAnalisisVenta2)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnVentaVendedor2)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRankingproductos2)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRankingCliente2)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        Me.RibbonPageGroup14.Text = " Consultas"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnProductosVendidos)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.ShowCaptionButton = False
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.RibbonPageGroup8, Me.RibbonPageGroup11, Me.RibbonPageGroup12})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Operaciones de Stock"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnParteEntrada)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        Me.RibbonPageGroup10.Text = "Entradas"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnGuiasRemision)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnParteSalida)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        Me.RibbonPageGroup8.Text = "Salidas"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnAnalisisMovimiento)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnAnalisisStock)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnStockFecha)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnStock2)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnKardexProducto)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnEntreTiendas)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnSeguimientoTRF)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.ShowCaptionButton = False
        Me.RibbonPageGroup11.Text = "Consultas"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnRecalcularStock)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnTomaInventario)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnAperturaInventario)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnInventarioInicial)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.ShowCaptionButton = False
        Me.RibbonPageGroup12.Text = "Procesos"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup3, Me.RibbonPageGroup15, Me.RibbonPageGroup1, Me.RibbonPageGroup6, Me.RibbonPageGroup9})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Mantenimientos"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnSerieDocumento)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Text = "Documentos"
        Me.RibbonPageGroup4.Visible = False
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnListaPrecios)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnTipoPrecio)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Precios"
        Me.RibbonPageGroup3.Visible = False
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnProductos)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.ShowCaptionButton = False
        Me.RibbonPageGroup15.Text = "Productos"
        Me.RibbonPageGroup15.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnTipoCambio)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnVendedores)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnFormaPago)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCajaRegistradora)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRegAsistencia)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnincidentes)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Mantenimientos"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnAfiliado)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnClienes)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnProveedores)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        Me.RibbonPageGroup6.Text = "Auxiliares"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnParametros)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.ShowCaptionButton = False
        Me.RibbonPageGroup9.Visible = False
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup16, Me.RibbonPageGroup20})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Procesos"
        Me.RibbonPage5.Visible = False
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnImpresionEtiquetas)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnRecalcular)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.ShowCaptionButton = False
        Me.RibbonPageGroup16.Visible = False
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnEntradaOC)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.ShowCaptionButton = False
        Me.RibbonPageGroup20.Visible = False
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
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnActualización)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnActualizarSqlCompact)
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
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1143, 23)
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
        Me.BarAndDockingController2.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController2.LookAndFeel.UseWindowsXPTheme = True
        Me.BarAndDockingController2.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController2.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController2.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'btnPuntosChic
        '
        Me.btnPuntosChic.Caption = "Puntos Chic"
        Me.btnPuntosChic.Id = 102
        Me.btnPuntosChic.LargeGlyph = My.Resources.Resources.sale
        Me.btnPuntosChic.LargeWidth = 70
        Me.btnPuntosChic.Name = "btnPuntosChic"
        Me.btnPuntosChic.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'Main_Pos_Oline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1143, 649)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Pos_Oline"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "POS ONLINE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
