<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Gerencial_Ventas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Gerencial_Ventas))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.btnAnalisisVenta2 = New DevExpress.XtraBars.BarButtonItem
        Me.btnVentaVendedor2 = New DevExpress.XtraBars.BarButtonItem
        Me.btnRankingproductos2 = New DevExpress.XtraBars.BarButtonItem
        Me.btnRankingCliente2 = New DevExpress.XtraBars.BarButtonItem
        Me.btnCambioClave = New DevExpress.XtraBars.BarButtonItem
        Me.btnActualización = New DevExpress.XtraBars.BarButtonItem
        Me.btnStockFecha = New DevExpress.XtraBars.BarButtonItem
        Me.btnAnalisisStock = New DevExpress.XtraBars.BarButtonItem
        Me.btnAnalisisMovimiento = New DevExpress.XtraBars.BarButtonItem
        Me.btnMovimientoCaja = New DevExpress.XtraBars.BarButtonItem
        Me.btnCostoVentas = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu
        Me.btnSeguimientoTRF = New DevExpress.XtraBars.BarButtonItem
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
        Me.RibbonControl.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Green
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnAnalisisVenta2, Me.btnVentaVendedor2, Me.btnRankingproductos2, Me.btnRankingCliente2, Me.btnCambioClave, Me.btnActualización, Me.btnStockFecha, Me.btnAnalisisStock, Me.btnAnalisisMovimiento, Me.btnMovimientoCaja, Me.btnCostoVentas, Me.btnSeguimientoTRF})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 193
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage4, Me.RibbonPage1, Me.RibbonPage6})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(928, 145)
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
        Me.cbEmpresa.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_empresa", "Codigo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "Empresa")})
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cbEmpresa.Name = "cbEmpresa"
        Me.cbEmpresa.NullText = "[Empresa]"
        Me.cbEmpresa.ShowHeader = False
        Me.cbEmpresa.ValueMember = "idempresa"
        '
        'gNombreUsuario
        '
        Me.gNombreUsuario.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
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
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Infinite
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
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Consultas de Ventas y Caja"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnAnalisisVenta2)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnVentaVendedor2)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRankingproductos2)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRankingCliente2)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnMovimientoCaja)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnCostoVentas)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        Me.RibbonPageGroup14.Text = " Consultas"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Operaciones de Stock"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAnalisisMovimiento)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAnalisisStock)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnStockFecha)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSeguimientoTRF)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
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
        Me.RibbonStatusBar.Size = New System.Drawing.Size(928, 32)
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
        'btnSeguimientoTRF
        '
        Me.btnSeguimientoTRF.Caption = "Seguimiento de TRF"
        Me.btnSeguimientoTRF.Id = 192
        Me.btnSeguimientoTRF.LargeGlyph = My.Resources.Resources.book_search1
        Me.btnSeguimientoTRF.Name = "btnSeguimientoTRF"
        '
        'Main_Gerencial_Ventas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 649)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Gerencial_Ventas"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "GERENCIAL VENTAS"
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
    Friend WithEvents btnAnalisisVenta2 As DevExpress.XtraBars.BarButtonItem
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
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMovimientoCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnCostoVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeguimientoTRF As DevExpress.XtraBars.BarButtonItem

End Class
