<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_BusinessIntelligence
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_BusinessIntelligence))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnDMVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVentaVendedor2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingproductos2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingCliente2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCambioClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualización = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockFecha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisMovimiento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMovimientoCaja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCostoVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeguimientoTRF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDMMovimientos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProfundidad = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDMActualizar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProfundidadGrilla = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDMClientes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDMVentasTxD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDMAnalisisXCanal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDMTXDB2B = New DevExpress.XtraBars.BarButtonItem()
        Me.btnB2B = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu()
        Me.rpRRHH = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnVentasMetas = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = CType(resources.GetObject("RibbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Orange
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnDMVentas, Me.btnVentaVendedor2, Me.btnRankingproductos2, Me.btnRankingCliente2, Me.btnCambioClave, Me.btnActualización, Me.btnStockFecha, Me.btnAnalisisStock, Me.btnAnalisisMovimiento, Me.btnMovimientoCaja, Me.btnCostoVentas, Me.btnSeguimientoTRF, Me.btnDMMovimientos, Me.btnProfundidad, Me.btnDMActualizar, Me.btnProfundidadGrilla, Me.btnDMClientes, Me.btnDMVentasTxD, Me.btnDMAnalisisXCanal, Me.btnDMTXDB2B, Me.btnB2B, Me.btnVentasMetas})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 203
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage4, Me.RibbonPage1, Me.RibbonPage6})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(814, 144)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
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
        Me.BarStaticItem1.Caption = "GERENCIAL VENTAS"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Black
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnDMVentas
        '
        Me.btnDMVentas.Caption = "DM Ventas"
        Me.btnDMVentas.Id = 176
        Me.btnDMVentas.LargeGlyph = My.Resources.Resources.chart
        Me.btnDMVentas.LargeWidth = 65
        Me.btnDMVentas.Name = "btnDMVentas"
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
        Me.btnRankingCliente2.LargeWidth = 70
        Me.btnRankingCliente2.Name = "btnRankingCliente2"
        '
        'btnCambioClave
        '
        Me.btnCambioClave.Caption = "Cambio de Clave"
        Me.btnCambioClave.Id = 182
        Me.btnCambioClave.LargeGlyph = My.Resources.Resources.lock
        Me.btnCambioClave.LargeWidth = 65
        Me.btnCambioClave.Name = "btnCambioClave"
        '
        'btnActualización
        '
        Me.btnActualización.Caption = "Buscar Actualización"
        Me.btnActualización.Id = 183
        Me.btnActualización.LargeGlyph = My.Resources.Resources.globe
        Me.btnActualización.LargeWidth = 75
        Me.btnActualización.Name = "btnActualización"
        '
        'btnStockFecha
        '
        Me.btnStockFecha.Caption = "Stock a la fecha Valorizado"
        Me.btnStockFecha.Id = 187
        Me.btnStockFecha.LargeGlyph = My.Resources.Resources.calendar
        Me.btnStockFecha.Name = "btnStockFecha"
        '
        'btnAnalisisStock
        '
        Me.btnAnalisisStock.Caption = "Análisis de Stock"
        Me.btnAnalisisStock.Id = 188
        Me.btnAnalisisStock.LargeGlyph = My.Resources.Resources.folder_search
        Me.btnAnalisisStock.LargeWidth = 65
        Me.btnAnalisisStock.Name = "btnAnalisisStock"
        '
        'btnAnalisisMovimiento
        '
        Me.btnAnalisisMovimiento.Caption = "Análisis de Movimientos"
        Me.btnAnalisisMovimiento.Id = 189
        Me.btnAnalisisMovimiento.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnAnalisisMovimiento.LargeWidth = 70
        Me.btnAnalisisMovimiento.Name = "btnAnalisisMovimiento"
        '
        'btnMovimientoCaja
        '
        Me.btnMovimientoCaja.Caption = "Movimientos de Caja"
        Me.btnMovimientoCaja.Id = 190
        Me.btnMovimientoCaja.LargeGlyph = My.Resources.Resources.book_search1
        Me.btnMovimientoCaja.Name = "btnMovimientoCaja"
        '
        'btnCostoVentas
        '
        Me.btnCostoVentas.Caption = "Costo de Ventas"
        Me.btnCostoVentas.Id = 191
        Me.btnCostoVentas.LargeGlyph = My.Resources.Resources.gerencial
        Me.btnCostoVentas.LargeWidth = 65
        Me.btnCostoVentas.Name = "btnCostoVentas"
        '
        'btnSeguimientoTRF
        '
        Me.btnSeguimientoTRF.Caption = "Seguimiento de TRF"
        Me.btnSeguimientoTRF.Id = 192
        Me.btnSeguimientoTRF.LargeGlyph = My.Resources.Resources.book_search1
        Me.btnSeguimientoTRF.Name = "btnSeguimientoTRF"
        '
        'btnDMMovimientos
        '
        Me.btnDMMovimientos.Caption = "DM Logist. Mov."
        Me.btnDMMovimientos.Id = 193
        Me.btnDMMovimientos.LargeGlyph = My.Resources.Resources.chart
        Me.btnDMMovimientos.Name = "btnDMMovimientos"
        '
        'btnProfundidad
        '
        Me.btnProfundidad.Caption = "Profundidad"
        Me.btnProfundidad.Id = 194
        Me.btnProfundidad.LargeGlyph = My.Resources.Resources.chart1
        Me.btnProfundidad.Name = "btnProfundidad"
        '
        'btnDMActualizar
        '
        Me.btnDMActualizar.Caption = "DM Actualizar"
        Me.btnDMActualizar.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnDMActualizar.Id = 195
        Me.btnDMActualizar.LargeGlyph = My.Resources.Resources.chart
        Me.btnDMActualizar.Name = "btnDMActualizar"
        '
        'btnProfundidadGrilla
        '
        Me.btnProfundidadGrilla.Caption = "Profundidad - Grilla"
        Me.btnProfundidadGrilla.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnProfundidadGrilla.Id = 196
        Me.btnProfundidadGrilla.LargeGlyph = My.Resources.Resources.chart1
        Me.btnProfundidadGrilla.Name = "btnProfundidadGrilla"
        '
        'btnDMClientes
        '
        Me.btnDMClientes.Caption = "DM Clientes"
        Me.btnDMClientes.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnDMClientes.Id = 197
        Me.btnDMClientes.LargeGlyph = My.Resources.Resources.chart
        Me.btnDMClientes.LargeWidth = 65
        Me.btnDMClientes.Name = "btnDMClientes"
        '
        'btnDMVentasTxD
        '
        Me.btnDMVentasTxD.Caption = "DM Ventas TxD"
        Me.btnDMVentasTxD.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnDMVentasTxD.Id = 198
        Me.btnDMVentasTxD.LargeGlyph = My.Resources.Resources.chart128
        Me.btnDMVentasTxD.Name = "btnDMVentasTxD"
        '
        'btnDMAnalisisXCanal
        '
        Me.btnDMAnalisisXCanal.Caption = "Análisis X Canal"
        Me.btnDMAnalisisXCanal.Id = 199
        Me.btnDMAnalisisXCanal.LargeGlyph = My.Resources.Resources.chart128
        Me.btnDMAnalisisXCanal.Name = "btnDMAnalisisXCanal"
        '
        'btnDMTXDB2B
        '
        Me.btnDMTXDB2B.Caption = "TXD " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B2B"
        Me.btnDMTXDB2B.Glyph = CType(resources.GetObject("btnDMTXDB2B.Glyph"), System.Drawing.Image)
        Me.btnDMTXDB2B.Id = 200
        Me.btnDMTXDB2B.LargeGlyph = CType(resources.GetObject("btnDMTXDB2B.LargeGlyph"), System.Drawing.Image)
        Me.btnDMTXDB2B.Name = "btnDMTXDB2B"
        '
        'btnB2B
        '
        Me.btnB2B.Caption = "DM TXD B2B"
        Me.btnB2B.Id = 201
        Me.btnB2B.LargeGlyph = My.Resources.Resources.chart128
        Me.btnB2B.Name = "btnB2B"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup1, Me.rpRRHH})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Consultas de Ventas"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnDMVentas)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnDMMovimientos)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnDMClientes)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnProfundidadGrilla)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnDMVentasTxD)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnDMAnalisisXCanal)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnDMTXDB2B)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnB2B)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        Me.RibbonPageGroup14.Text = "BI"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnProfundidad)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnProfundidadGrilla)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Reportes"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Procesos"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDMActualizar)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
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
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.ShowCaptionButton = False
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.gNombreUsuario)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 617)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(814, 32)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPageHeaders
        Me.XtraTabbedMdiManager1.Controller = Me.BarAndDockingController1
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl
        '
        'rpRRHH
        '
        Me.rpRRHH.ItemLinks.Add(Me.btnVentasMetas)
        Me.rpRRHH.Name = "rpRRHH"
        Me.rpRRHH.Text = "RR. HH."
        '
        'btnVentasMetas
        '
        Me.btnVentasMetas.Caption = "Ventas - Metas"
        Me.btnVentasMetas.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnVentasMetas.Id = 202
        Me.btnVentasMetas.LargeGlyph = My.Resources.Resources.chart
        Me.btnVentasMetas.Name = "btnVentasMetas"
        '
        'Main_BusinessIntelligence
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 649)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_BusinessIntelligence"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "BI"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDMVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaVendedor2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingproductos2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingCliente2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnActualización As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents btnStockFecha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisMovimiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimientoCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnCostoVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeguimientoTRF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDMMovimientos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProfundidad As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDMActualizar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnProfundidadGrilla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDMClientes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDMVentasTxD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDMAnalisisXCanal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDMTXDB2B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnB2B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentasMetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpRRHH As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
