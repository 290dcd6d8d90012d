<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Asistencia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Asistencia))
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnAfiliado = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClienes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLiquidacionVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnliquidacionComodato = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisAsistencia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoLocalizacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegAsistencia = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnSerieDocumento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiasRemision = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListaPrecios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTipoPrecio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVentaRapida = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametros = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLocalizacion = New DevExpress.XtraBars.BarButtonItem()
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
        Me.btnDatosComplementarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAsignarHorario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRegistrarHorario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDivision = New DevExpress.XtraBars.BarButtonItem()
        Me.btnModalidad = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGerencia = New DevExpress.XtraBars.BarButtonItem()
        Me.btnArea = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCargo = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnTipoCambio = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRepMarcaciones = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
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
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Unidades"
        Me.BarButtonItem1.Id = 167
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = CType(resources.GetObject("RibbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnAfiliado, Me.btnClienes, Me.btnLiquidacionVentas, Me.btnliquidacionComodato, Me.btnAnalisisAsistencia, Me.btnTipoLocalizacion, Me.btnRegAsistencia, Me.BarButtonItem2, Me.BarStaticItem2, Me.btnSerieDocumento, Me.btnGuiasRemision, Me.btnListaPrecios, Me.btnTipoPrecio, Me.btnVentaRapida, Me.btnParametros, Me.btnLocalizacion, Me.btnListaVentas, Me.btnMovimientoCaja, Me.btnCierreCaja, Me.btnNotaCredito, Me.btnDevolucionDinero, Me.btnAnalisisVenta, Me.btnVentaVenderes, Me.btnRankingProducto, Me.btnStockDocumentos, Me.btnRankingCliente, Me.btnParteEntrada, Me.btnParteSalida, Me.btnProveedores, Me.btnRecalcularStock, Me.btnAperturaInventario, Me.btnTomaInventario, Me.btnStockFecha, Me.btnAnalisisMovimiento, Me.btnAnalisisStock, Me.btnStock2, Me.btnInventarioInicial, Me.btnListaConsignaciones, Me.btnLiquidarConsignaciones, Me.btnStockConListaPrecios, Me.btnAnalisisVenta2, Me.btnVentaVendedor2, Me.btnRankingproductos2, Me.btnRankingCliente2, Me.btnImpresionEtiquetas, Me.btnCambioClave, Me.btnActualización, Me.btnKardexProducto, Me.btnProductosVendidos, Me.btnRecalcular, Me.btnNuevaTarjeta, Me.btnConsultaSaldosPuntos, Me.btnMovimientosPuntos, Me.btnPuntosChic2, Me.btnRecepcionDespachos, Me.btnGiftCard, Me.btnCuentasXCobrar, Me.btnEntreTiendas, Me.btnAvanceMeta, Me.btnSeguimientoTRF, Me.btnDatosComplementarios, Me.btnAsignarHorario, Me.btnRegistrarHorario, Me.btnDivision, Me.btnModalidad, Me.btnGerencia, Me.btnArea, Me.btnCargo, Me.btnRepMarcaciones})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonControl.MaxItemId = 210
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage3, Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage4})
        Me.RibbonControl.Size = New System.Drawing.Size(1125, 164)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar1
        '
        'comboEmpresa
        '
        Me.comboEmpresa.Caption = " Empresa : "
        Me.comboEmpresa.Edit = Nothing
        Me.comboEmpresa.Glyph = Global.TalneRia.Win.My.Resources.Resources.accept
        Me.comboEmpresa.Id = 2
        Me.comboEmpresa.Name = "comboEmpresa"
        Me.comboEmpresa.Width = 200
        '
        'gNombreUsuario
        '
        Me.gNombreUsuario.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.gNombreUsuario.Caption = "usuario"
        Me.gNombreUsuario.Edit = Nothing
        Me.gNombreUsuario.EditValue = "TORBERIO ERP"
        Me.gNombreUsuario.Id = 6
        Me.gNombreUsuario.Name = "gNombreUsuario"
        Me.gNombreUsuario.Width = 100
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
        Me.btnClienes.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.add_user1
        Me.btnClienes.LargeWidth = 70
        Me.btnClienes.Name = "btnClienes"
        '
        'btnLiquidacionVentas
        '
        Me.btnLiquidacionVentas.Caption = "Ventas"
        Me.btnLiquidacionVentas.Id = 125
        Me.btnLiquidacionVentas.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.note
        Me.btnLiquidacionVentas.LargeWidth = 70
        Me.btnLiquidacionVentas.Name = "btnLiquidacionVentas"
        '
        'btnliquidacionComodato
        '
        Me.btnliquidacionComodato.Caption = "Comodato"
        Me.btnliquidacionComodato.Id = 127
        Me.btnliquidacionComodato.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.note
        Me.btnliquidacionComodato.LargeWidth = 70
        Me.btnliquidacionComodato.Name = "btnliquidacionComodato"
        '
        'btnAnalisisAsistencia
        '
        Me.btnAnalisisAsistencia.Caption = "Anàlisis de Asistencia"
        Me.btnAnalisisAsistencia.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnAnalisisAsistencia.Id = 129
        Me.btnAnalisisAsistencia.Name = "btnAnalisisAsistencia"
        '
        'btnTipoLocalizacion
        '
        Me.btnTipoLocalizacion.Caption = "Tipo de Localización"
        Me.btnTipoLocalizacion.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnTipoLocalizacion.Id = 130
        Me.btnTipoLocalizacion.Name = "btnTipoLocalizacion"
        '
        'btnRegAsistencia
        '
        Me.btnRegAsistencia.Caption = "Reg. Asistencia"
        Me.btnRegAsistencia.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnRegAsistencia.Id = 132
        Me.btnRegAsistencia.Name = "btnRegAsistencia"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Id = 133
        Me.BarButtonItem2.Name = "BarButtonItem2"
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
        Me.btnSerieDocumento.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.edit_page
        Me.btnSerieDocumento.LargeWidth = 70
        Me.btnSerieDocumento.Name = "btnSerieDocumento"
        '
        'btnGuiasRemision
        '
        Me.btnGuiasRemision.Caption = "Guías de Remisión"
        Me.btnGuiasRemision.Id = 142
        Me.btnGuiasRemision.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.shopping_cart
        Me.btnGuiasRemision.LargeWidth = 65
        Me.btnGuiasRemision.Name = "btnGuiasRemision"
        '
        'btnListaPrecios
        '
        Me.btnListaPrecios.Caption = "Lista de Precios"
        Me.btnListaPrecios.Id = 143
        Me.btnListaPrecios.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.book_accept
        Me.btnListaPrecios.LargeWidth = 70
        Me.btnListaPrecios.Name = "btnListaPrecios"
        '
        'btnTipoPrecio
        '
        Me.btnTipoPrecio.Caption = "Tipo de Precio"
        Me.btnTipoPrecio.Id = 144
        Me.btnTipoPrecio.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.add_pages
        Me.btnTipoPrecio.LargeWidth = 70
        Me.btnTipoPrecio.Name = "btnTipoPrecio"
        '
        'btnVentaRapida
        '
        Me.btnVentaRapida.Caption = "Venta Rapida"
        Me.btnVentaRapida.Id = 145
        Me.btnVentaRapida.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.shopping_cart
        Me.btnVentaRapida.LargeWidth = 60
        Me.btnVentaRapida.Name = "btnVentaRapida"
        '
        'btnParametros
        '
        Me.btnParametros.Caption = "Parametros de Venta"
        Me.btnParametros.Id = 147
        Me.btnParametros.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.process_info
        Me.btnParametros.LargeWidth = 70
        Me.btnParametros.MergeType = DevExpress.XtraBars.BarMenuMerge.MergeItems
        Me.btnParametros.Name = "btnParametros"
        '
        'btnLocalizacion
        '
        Me.btnLocalizacion.Caption = "Localización"
        Me.btnLocalizacion.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnLocalizacion.Id = 148
        Me.btnLocalizacion.Name = "btnLocalizacion"
        '
        'btnListaVentas
        '
        Me.btnListaVentas.Caption = "Lista de Ventas"
        Me.btnListaVentas.Id = 149
        Me.btnListaVentas.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.sale
        Me.btnListaVentas.LargeWidth = 60
        Me.btnListaVentas.Name = "btnListaVentas"
        '
        'btnMovimientoCaja
        '
        Me.btnMovimientoCaja.Caption = "Movimiento Caja"
        Me.btnMovimientoCaja.Id = 150
        Me.btnMovimientoCaja.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.book_search
        Me.btnMovimientoCaja.LargeWidth = 62
        Me.btnMovimientoCaja.Name = "btnMovimientoCaja"
        '
        'btnCierreCaja
        '
        Me.btnCierreCaja.Caption = "Cierre Caja"
        Me.btnCierreCaja.Id = 151
        Me.btnCierreCaja.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.note_accept
        Me.btnCierreCaja.LargeWidth = 60
        Me.btnCierreCaja.Name = "btnCierreCaja"
        '
        'btnNotaCredito
        '
        Me.btnNotaCredito.Caption = "Nota de Credito"
        Me.btnNotaCredito.Id = 153
        Me.btnNotaCredito.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.folder_down
        Me.btnNotaCredito.LargeWidth = 60
        Me.btnNotaCredito.Name = "btnNotaCredito"
        '
        'btnDevolucionDinero
        '
        Me.btnDevolucionDinero.Caption = "Devolución Dinero"
        Me.btnDevolucionDinero.Id = 154
        Me.btnDevolucionDinero.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.page_delete
        Me.btnDevolucionDinero.LargeWidth = 60
        Me.btnDevolucionDinero.Name = "btnDevolucionDinero"
        '
        'btnAnalisisVenta
        '
        Me.btnAnalisisVenta.Caption = "Analisis de Ventas"
        Me.btnAnalisisVenta.Id = 155
        Me.btnAnalisisVenta.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.chart
        Me.btnAnalisisVenta.LargeWidth = 60
        Me.btnAnalisisVenta.Name = "btnAnalisisVenta"
        '
        'btnVentaVenderes
        '
        Me.btnVentaVenderes.Caption = "Ventas por Vendedor"
        Me.btnVentaVenderes.Id = 156
        Me.btnVentaVenderes.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.user_search
        Me.btnVentaVenderes.LargeWidth = 62
        Me.btnVentaVenderes.Name = "btnVentaVenderes"
        '
        'btnRankingProducto
        '
        Me.btnRankingProducto.Caption = "Ranking por Producto"
        Me.btnRankingProducto.Id = 157
        Me.btnRankingProducto.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.chart1
        Me.btnRankingProducto.LargeWidth = 62
        Me.btnRankingProducto.Name = "btnRankingProducto"
        '
        'btnStockDocumentos
        '
        Me.btnStockDocumentos.Caption = "Stocks"
        Me.btnStockDocumentos.Id = 158
        Me.btnStockDocumentos.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.notebook_search
        Me.btnStockDocumentos.LargeWidth = 60
        Me.btnStockDocumentos.Name = "btnStockDocumentos"
        '
        'btnRankingCliente
        '
        Me.btnRankingCliente.Caption = "Ranking por Cliente"
        Me.btnRankingCliente.Id = 159
        Me.btnRankingCliente.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.users
        Me.btnRankingCliente.LargeWidth = 62
        Me.btnRankingCliente.Name = "btnRankingCliente"
        '
        'btnParteEntrada
        '
        Me.btnParteEntrada.Caption = "Parte de Entrada"
        Me.btnParteEntrada.Id = 161
        Me.btnParteEntrada.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.page_next
        Me.btnParteEntrada.LargeWidth = 70
        Me.btnParteEntrada.Name = "btnParteEntrada"
        '
        'btnParteSalida
        '
        Me.btnParteSalida.Caption = "Parte de Salida"
        Me.btnParteSalida.Id = 162
        Me.btnParteSalida.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.page_previous
        Me.btnParteSalida.LargeWidth = 70
        Me.btnParteSalida.Name = "btnParteSalida"
        '
        'btnProveedores
        '
        Me.btnProveedores.Caption = "Proveedores"
        Me.btnProveedores.Id = 163
        Me.btnProveedores.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.add_user1
        Me.btnProveedores.LargeWidth = 70
        Me.btnProveedores.Name = "btnProveedores"
        '
        'btnRecalcularStock
        '
        Me.btnRecalcularStock.Caption = "Recalcular Stock"
        Me.btnRecalcularStock.Id = 164
        Me.btnRecalcularStock.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.process_down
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
        Me.btnStockFecha.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.calendar
        Me.btnStockFecha.LargeWidth = 65
        Me.btnStockFecha.Name = "btnStockFecha"
        '
        'btnAnalisisMovimiento
        '
        Me.btnAnalisisMovimiento.Caption = "Análisis de Movimiento"
        Me.btnAnalisisMovimiento.Id = 168
        Me.btnAnalisisMovimiento.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.notebook_search
        Me.btnAnalisisMovimiento.LargeWidth = 65
        Me.btnAnalisisMovimiento.Name = "btnAnalisisMovimiento"
        '
        'btnAnalisisStock
        '
        Me.btnAnalisisStock.Caption = "Análisis de Stock"
        Me.btnAnalisisStock.Id = 169
        Me.btnAnalisisStock.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.folder_search
        Me.btnAnalisisStock.LargeWidth = 65
        Me.btnAnalisisStock.Name = "btnAnalisisStock"
        '
        'btnStock2
        '
        Me.btnStock2.Caption = "Stock"
        Me.btnStock2.Id = 171
        Me.btnStock2.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.notebook_search
        Me.btnStock2.LargeWidth = 65
        Me.btnStock2.Name = "btnStock2"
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
        Me.btnListaConsignaciones.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.page_add
        Me.btnListaConsignaciones.LargeWidth = 80
        Me.btnListaConsignaciones.Name = "btnListaConsignaciones"
        '
        'btnLiquidarConsignaciones
        '
        Me.btnLiquidarConsignaciones.Caption = "Liquidar Consignaciones"
        Me.btnLiquidarConsignaciones.Id = 174
        Me.btnLiquidarConsignaciones.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.phone_book_edit
        Me.btnLiquidarConsignaciones.LargeWidth = 80
        Me.btnLiquidarConsignaciones.Name = "btnLiquidarConsignaciones"
        '
        'btnStockConListaPrecios
        '
        Me.btnStockConListaPrecios.Caption = "Stock y PVP"
        Me.btnStockConListaPrecios.Id = 175
        Me.btnStockConListaPrecios.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.book_accept
        Me.btnStockConListaPrecios.LargeWidth = 65
        Me.btnStockConListaPrecios.Name = "btnStockConListaPrecios"
        '
        'btnAnalisisVenta2
        '
        Me.btnAnalisisVenta2.Caption = "Análisis de Venta"
        Me.btnAnalisisVenta2.Id = 176
        Me.btnAnalisisVenta2.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.chart
        Me.btnAnalisisVenta2.LargeWidth = 65
        Me.btnAnalisisVenta2.Name = "btnAnalisisVenta2"
        '
        'btnVentaVendedor2
        '
        Me.btnVentaVendedor2.Caption = "Venta por Vendedor"
        Me.btnVentaVendedor2.Id = 177
        Me.btnVentaVendedor2.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.user_search
        Me.btnVentaVendedor2.LargeWidth = 65
        Me.btnVentaVendedor2.Name = "btnVentaVendedor2"
        '
        'btnRankingproductos2
        '
        Me.btnRankingproductos2.Caption = "Ranking de Productos"
        Me.btnRankingproductos2.Id = 178
        Me.btnRankingproductos2.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.chart1
        Me.btnRankingproductos2.LargeWidth = 65
        Me.btnRankingproductos2.Name = "btnRankingproductos2"
        '
        'btnRankingCliente2
        '
        Me.btnRankingCliente2.Caption = "Ranking por Cliente"
        Me.btnRankingCliente2.Id = 179
        Me.btnRankingCliente2.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.users
        Me.btnRankingCliente2.LargeWidth = 65
        Me.btnRankingCliente2.Name = "btnRankingCliente2"
        '
        'btnImpresionEtiquetas
        '
        Me.btnImpresionEtiquetas.Caption = "Impresión de Etiquetas"
        Me.btnImpresionEtiquetas.Id = 181
        Me.btnImpresionEtiquetas.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.sale2
        Me.btnImpresionEtiquetas.Name = "btnImpresionEtiquetas"
        '
        'btnCambioClave
        '
        Me.btnCambioClave.Caption = "Cambio de Clave"
        Me.btnCambioClave.Id = 182
        Me.btnCambioClave.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.lock
        Me.btnCambioClave.LargeWidth = 65
        Me.btnCambioClave.Name = "btnCambioClave"
        '
        'btnActualización
        '
        Me.btnActualización.Caption = "Buscar Actualización"
        Me.btnActualización.Id = 183
        Me.btnActualización.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.globe
        Me.btnActualización.LargeWidth = 65
        Me.btnActualización.Name = "btnActualización"
        '
        'btnKardexProducto
        '
        Me.btnKardexProducto.Caption = "Kardex por Producto"
        Me.btnKardexProducto.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnKardexProducto.Id = 184
        Me.btnKardexProducto.Name = "btnKardexProducto"
        '
        'btnProductosVendidos
        '
        Me.btnProductosVendidos.Caption = "Productos Vendidos"
        Me.btnProductosVendidos.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnProductosVendidos.Id = 185
        Me.btnProductosVendidos.Name = "btnProductosVendidos"
        '
        'btnRecalcular
        '
        Me.btnRecalcular.Caption = "Recalcular Stock"
        Me.btnRecalcular.Id = 186
        Me.btnRecalcular.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.process_down
        Me.btnRecalcular.LargeWidth = 65
        Me.btnRecalcular.Name = "btnRecalcular"
        '
        'btnNuevaTarjeta
        '
        Me.btnNuevaTarjeta.Caption = "Nueva Tarjeta Puntos Chic"
        Me.btnNuevaTarjeta.Id = 187
        Me.btnNuevaTarjeta.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.credit_cart
        Me.btnNuevaTarjeta.Name = "btnNuevaTarjeta"
        '
        'btnConsultaSaldosPuntos
        '
        Me.btnConsultaSaldosPuntos.Caption = "Consulta de Saldos"
        Me.btnConsultaSaldosPuntos.Id = 188
        Me.btnConsultaSaldosPuntos.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.shopping_cart
        Me.btnConsultaSaldosPuntos.LargeWidth = 65
        Me.btnConsultaSaldosPuntos.Name = "btnConsultaSaldosPuntos"
        '
        'btnMovimientosPuntos
        '
        Me.btnMovimientosPuntos.Caption = "Movimientos"
        Me.btnMovimientosPuntos.Id = 189
        Me.btnMovimientosPuntos.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.phone_book_edit
        Me.btnMovimientosPuntos.LargeWidth = 65
        Me.btnMovimientosPuntos.Name = "btnMovimientosPuntos"
        '
        'btnPuntosChic2
        '
        Me.btnPuntosChic2.Caption = "Puntos Chic"
        Me.btnPuntosChic2.Id = 190
        Me.btnPuntosChic2.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.sale
        Me.btnPuntosChic2.LargeWidth = 65
        Me.btnPuntosChic2.Name = "btnPuntosChic2"
        '
        'btnRecepcionDespachos
        '
        Me.btnRecepcionDespachos.Caption = "Recepción Despachos"
        Me.btnRecepcionDespachos.Id = 191
        Me.btnRecepcionDespachos.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.package
        Me.btnRecepcionDespachos.LargeWidth = 60
        Me.btnRecepcionDespachos.Name = "btnRecepcionDespachos"
        '
        'btnGiftCard
        '
        Me.btnGiftCard.Caption = "Gift Card"
        Me.btnGiftCard.Id = 192
        Me.btnGiftCard.LargeGlyph = Global.TalneRia.Win.My.Resources.Resources.credit_cart
        Me.btnGiftCard.LargeWidth = 60
        Me.btnGiftCard.Name = "btnGiftCard"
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
        Me.btnEntreTiendas.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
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
        Me.btnSeguimientoTRF.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnSeguimientoTRF.Id = 196
        Me.btnSeguimientoTRF.Name = "btnSeguimientoTRF"
        '
        'btnDatosComplementarios
        '
        Me.btnDatosComplementarios.Caption = "Datos Complementarios"
        Me.btnDatosComplementarios.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnDatosComplementarios.Id = 198
        Me.btnDatosComplementarios.Name = "btnDatosComplementarios"
        '
        'btnAsignarHorario
        '
        Me.btnAsignarHorario.Caption = "Asignar Horario"
        Me.btnAsignarHorario.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnAsignarHorario.Id = 199
        Me.btnAsignarHorario.Name = "btnAsignarHorario"
        '
        'btnRegistrarHorario
        '
        Me.btnRegistrarHorario.Caption = "Registrar Horario"
        Me.btnRegistrarHorario.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnRegistrarHorario.Id = 200
        Me.btnRegistrarHorario.Name = "btnRegistrarHorario"
        '
        'btnDivision
        '
        Me.btnDivision.Caption = "División"
        Me.btnDivision.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnDivision.Id = 201
        Me.btnDivision.Name = "btnDivision"
        '
        'btnModalidad
        '
        Me.btnModalidad.Caption = "Modalidad"
        Me.btnModalidad.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnModalidad.Id = 200
        Me.btnModalidad.Name = "btnModalidad"
        '
        'btnGerencia
        '
        Me.btnGerencia.Caption = "Gerencia"
        Me.btnGerencia.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnGerencia.Id = 203
        Me.btnGerencia.Name = "btnGerencia"
        '
        'btnArea
        '
        Me.btnArea.Caption = "Área"
        Me.btnArea.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnArea.Id = 204
        Me.btnArea.Name = "btnArea"
        '
        'btnCargo
        '
        Me.btnCargo.Caption = "Cargo"
        Me.btnCargo.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnCargo.Id = 208
        Me.btnCargo.Name = "btnCargo"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup1, Me.RibbonPageGroup4, Me.RibbonPageGroup5})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Registros"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRegAsistencia)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDatosComplementarios)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnAsignarHorario)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnRegistrarHorario)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Consultas"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnAnalisisAsistencia)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnRepMarcaciones)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup9, Me.RibbonPageGroup10})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Mantenimiento"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnDivision)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnGerencia)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnArea)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCargo)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.ShowCaptionButton = False
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnModalidad)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Utilidades"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnCambioClave)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnActualización)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarEditItem2)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem4)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 681)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1125, 34)
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem2.Caption = "usuario"
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.EditValue = "TORBERIO ERP"
        Me.BarEditItem2.Id = 6
        Me.BarEditItem2.Name = "BarEditItem2"
        Me.BarEditItem2.Width = 100
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Caption = "ASISTENCIA"
        Me.BarStaticItem4.Id = 53
        Me.BarStaticItem4.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem4.ItemAppearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BarStaticItem4.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem4.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarStaticItem4.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "usuario"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.EditValue = "TORBERIO ERP"
        Me.BarEditItem1.Id = 6
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Width = 100
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Caption = "POS ONLINE"
        Me.BarStaticItem3.Id = 53
        Me.BarStaticItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem3.ItemAppearance.Normal.ForeColor = System.Drawing.Color.LightBlue
        Me.BarStaticItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem3.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnTipoCambio
        '
        Me.btnTipoCambio.Caption = "Tipo de Cambio"
        Me.btnTipoCambio.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnTipoCambio.Id = 136
        Me.btnTipoCambio.Name = "btnTipoCambio"
        '
        'btnRepMarcaciones
        '
        Me.btnRepMarcaciones.Caption = "Reporte de Marcaciones"
        Me.btnRepMarcaciones.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnRepMarcaciones.Glyph = Global.TalneRia.Win.My.Resources.Resources.green_button
        Me.btnRepMarcaciones.Id = 209
        Me.btnRepMarcaciones.Name = "btnRepMarcaciones"
        '
        'Main_Asistencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1125, 715)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Main_Asistencia"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "GESTIÓN DE PERSONAS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnAfiliado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClienes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidacionVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnliquidacionComodato As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisAsistencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoLocalizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRegAsistencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnSerieDocumento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasRemision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoPrecio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaRapida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLocalizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimientoCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCierreCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNotaCredito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevolucionDinero As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisVenta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaVenderes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockDocumentos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteEntrada As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteSalida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProveedores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecalcularStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAperturaInventario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTomaInventario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockFecha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisMovimiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStock2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInventarioInicial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidarConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockConListaPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisVenta2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaVendedor2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingproductos2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingCliente2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImpresionEtiquetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnActualización As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKardexProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProductosVendidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecalcular As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNuevaTarjeta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConsultaSaldosPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimientosPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPuntosChic2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecepcionDespachos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGiftCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCuentasXCobrar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEntreTiendas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAvanceMeta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeguimientoTRF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Private WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnTipoCambio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDatosComplementarios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAsignarHorario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRegistrarHorario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnModalidad As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDivision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGerencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnArea As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCargo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRepMarcaciones As DevExpress.XtraBars.BarButtonItem
End Class
