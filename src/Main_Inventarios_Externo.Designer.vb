<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Inventarios_Externo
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Inventarios_Externo))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnAnalisisMov = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParteMovInternos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiasRemision = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImpresionMasiva = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockFecha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEntradaOC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnModelos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecepcionDespacho = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuiasXTrf = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDashboardExterno = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgEntradas = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgAnalisisCompra = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgImprimir = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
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
        Me.RibbonControl.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Blue
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnAnalisisMov, Me.btnParteMovInternos, Me.btnGuiasRemision, Me.btnImpresionMasiva, Me.btnStockFecha, Me.btnEntradaOC, Me.btnActualizacion, Me.btnModelos, Me.btnRecepcionDespacho, Me.btnGuiasXTrf, Me.btnDashboardExterno})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 192
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage4, Me.RibbonPage5, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage1, Me.RibbonPage6})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemTextEdit1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(1019, 144)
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
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.PingPong
        Me.RepositoryItemMarqueeProgressBar1.ShowTitle = True
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "INVENTARIOS EXTERNO"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnAnalisisMov
        '
        Me.btnAnalisisMov.Caption = "Análisis de Movimientos"
        Me.btnAnalisisMov.Id = 174
        Me.btnAnalisisMov.LargeGlyph = My.Resources.Resources.notebook_search
        Me.btnAnalisisMov.Name = "btnAnalisisMov"
        '
        'btnParteMovInternos
        '
        Me.btnParteMovInternos.Caption = "Mov. Kardex"
        Me.btnParteMovInternos.Glyph = My.Resources.Resources.green_button
        Me.btnParteMovInternos.Id = 176
        Me.btnParteMovInternos.LargeGlyph = My.Resources.Resources.page_previous
        Me.btnParteMovInternos.Name = "btnParteMovInternos"
        '
        'btnGuiasRemision
        '
        Me.btnGuiasRemision.Caption = "Guías de Remisión"
        Me.btnGuiasRemision.Glyph = CType(resources.GetObject("btnGuiasRemision.Glyph"), System.Drawing.Image)
        Me.btnGuiasRemision.Id = 177
        Me.btnGuiasRemision.LargeGlyph = CType(resources.GetObject("btnGuiasRemision.LargeGlyph"), System.Drawing.Image)
        Me.btnGuiasRemision.Name = "btnGuiasRemision"
        '
        'btnImpresionMasiva
        '
        Me.btnImpresionMasiva.Caption = "Guías Pendientes Imprimir"
        Me.btnImpresionMasiva.Id = 179
        Me.btnImpresionMasiva.LargeGlyph = My.Resources.Resources.printer
        Me.btnImpresionMasiva.Name = "btnImpresionMasiva"
        '
        'btnStockFecha
        '
        Me.btnStockFecha.Caption = "Stock a la fecha"
        Me.btnStockFecha.Glyph = My.Resources.Resources.green_button
        Me.btnStockFecha.Id = 180
        Me.btnStockFecha.LargeGlyph = My.Resources.Resources.calendar
        Me.btnStockFecha.Name = "btnStockFecha"
        '
        'btnEntradaOC
        '
        Me.btnEntradaOC.Caption = "Pend. Ent. O.C."
        Me.btnEntradaOC.Id = 183
        Me.btnEntradaOC.LargeGlyph = My.Resources.Resources.folder_up
        Me.btnEntradaOC.LargeWidth = 65
        Me.btnEntradaOC.Name = "btnEntradaOC"
        '
        'btnActualizacion
        '
        Me.btnActualizacion.Caption = "Buscar Actualización"
        Me.btnActualizacion.Id = 184
        Me.btnActualizacion.Name = "btnActualizacion"
        '
        'btnModelos
        '
        Me.btnModelos.Caption = "Modelos"
        Me.btnModelos.Glyph = My.Resources.Resources.green_button
        Me.btnModelos.Id = 185
        Me.btnModelos.Name = "btnModelos"
        '
        'btnRecepcionDespacho
        '
        Me.btnRecepcionDespacho.Caption = "Pendientes Transf. Entrada"
        Me.btnRecepcionDespacho.Glyph = CType(resources.GetObject("btnRecepcionDespacho.Glyph"), System.Drawing.Image)
        Me.btnRecepcionDespacho.Id = 186
        Me.btnRecepcionDespacho.LargeGlyph = CType(resources.GetObject("btnRecepcionDespacho.LargeGlyph"), System.Drawing.Image)
        Me.btnRecepcionDespacho.Name = "btnRecepcionDespacho"
        '
        'btnGuiasXTrf
        '
        Me.btnGuiasXTrf.Caption = "Pendientes Transf. Salida"
        Me.btnGuiasXTrf.Glyph = CType(resources.GetObject("btnGuiasXTrf.Glyph"), System.Drawing.Image)
        Me.btnGuiasXTrf.Id = 187
        Me.btnGuiasXTrf.LargeGlyph = CType(resources.GetObject("btnGuiasXTrf.LargeGlyph"), System.Drawing.Image)
        Me.btnGuiasXTrf.Name = "btnGuiasXTrf"
        '
        'btnDashboardExterno
        '
        Me.btnDashboardExterno.Caption = "Dashboard"
        Me.btnDashboardExterno.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnDashboardExterno.Id = 191
        Me.btnDashboardExterno.LargeGlyph = My.Resources.Resources.chart128
        Me.btnDashboardExterno.Name = "btnDashboardExterno"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Kardex y Guia de Remision"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnParteMovInternos)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnGuiasRemision)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Text = "Mov. Kardex"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgEntradas, Me.rpgAnalisisCompra})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Movimientos"
        '
        'rpgEntradas
        '
        Me.rpgEntradas.ItemLinks.Add(Me.btnEntradaOC)
        Me.rpgEntradas.ItemLinks.Add(Me.btnRecepcionDespacho)
        Me.rpgEntradas.Name = "rpgEntradas"
        Me.rpgEntradas.Text = "Ingresos"
        '
        'rpgAnalisisCompra
        '
        Me.rpgAnalisisCompra.ItemLinks.Add(Me.btnGuiasXTrf)
        Me.rpgAnalisisCompra.Name = "rpgAnalisisCompra"
        Me.rpgAnalisisCompra.ShowCaptionButton = False
        Me.rpgAnalisisCompra.Text = "Salidas"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Stock"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnStockFecha)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Stock"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgImprimir})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Imprimir"
        '
        'rpgImprimir
        '
        Me.rpgImprimir.ItemLinks.Add(Me.btnImpresionMasiva)
        Me.rpgImprimir.Name = "rpgImprimir"
        Me.rpgImprimir.Text = "Imprimir"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Utilidades"
        Me.RibbonPage1.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnActualizacion)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Dashboard"
        Me.RibbonPage6.Visible = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDashboardExterno)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Dashboard"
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
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1019, 32)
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
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Unidades"
        Me.BarButtonItem1.Id = 167
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'Main_Inventarios_Externo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1019, 585)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Inventarios_Externo"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "ALMACEN ALTERNO"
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
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgAnalisisCompra As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents btnAnalisisMov As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteMovInternos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasRemision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImpresionMasiva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockFecha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEntradaOC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnActualizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnModelos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecepcionDespacho As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasXTrf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgEntradas As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgImprimir As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDashboardExterno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
