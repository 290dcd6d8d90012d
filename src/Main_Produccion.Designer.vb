<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Produccion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Produccion))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnOT = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProduccionProceso = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFase = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResponsables = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPresupuestadoEjecutado = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMarcas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnColeccion = New DevExpress.XtraBars.BarButtonItem()
        Me.btntalleres = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAuditores = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHistoricoOP = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.btnClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBuscarActualizacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptOD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRptOP = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPatronistas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReporteColecciones = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnalisisODs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCaracteristicas = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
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
        Me.RibbonControl.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Magenta
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnOT, Me.btnProduccionProceso, Me.btnFase, Me.btnResponsables, Me.btnOD, Me.btnPresupuestadoEjecutado, Me.btnMarcas, Me.btnColeccion, Me.btntalleres, Me.btnAuditores, Me.BarButtonItem5, Me.btnHistoricoOP, Me.BarHeaderItem1, Me.btnClave, Me.btnBuscarActualizacion, Me.btnRptOD, Me.btnRptOP, Me.btnPatronistas, Me.btnReporteColecciones, Me.btnAnalisisODs, Me.btnCaracteristicas})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 221
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage4, Me.RibbonPage5, Me.RibbonPage3, Me.RibbonPage2, Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemTextEdit1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(980, 144)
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
        Me.BarStaticItem1.Caption = "PRODUCCIÓN"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnOT
        '
        Me.btnOT.Caption = "Orden de Producción"
        Me.btnOT.Id = 177
        Me.btnOT.LargeGlyph = My.Resources.Resources.folder
        Me.btnOT.Name = "btnOT"
        '
        'btnProduccionProceso
        '
        Me.btnProduccionProceso.Caption = "Producción en. Proceso"
        Me.btnProduccionProceso.Id = 179
        Me.btnProduccionProceso.LargeGlyph = My.Resources.Resources.factory
        Me.btnProduccionProceso.Name = "btnProduccionProceso"
        '
        'btnFase
        '
        Me.btnFase.Caption = "Fases"
        Me.btnFase.Id = 190
        Me.btnFase.LargeGlyph = My.Resources.Resources.folder_edit
        Me.btnFase.Name = "btnFase"
        '
        'btnResponsables
        '
        Me.btnResponsables.Caption = "Responsable"
        Me.btnResponsables.Id = 191
        Me.btnResponsables.LargeGlyph = My.Resources.Resources.add_user1
        Me.btnResponsables.Name = "btnResponsables"
        '
        'btnOD
        '
        Me.btnOD.Caption = "Orden de Desarrollo"
        Me.btnOD.Id = 194
        Me.btnOD.LargeGlyph = My.Resources.Resources.note_accept
        Me.btnOD.Name = "btnOD"
        '
        'btnPresupuestadoEjecutado
        '
        Me.btnPresupuestadoEjecutado.Caption = "Presupuesto vs Ejecutado"
        Me.btnPresupuestadoEjecutado.Id = 195
        Me.btnPresupuestadoEjecutado.LargeGlyph = My.Resources.Resources.gerencial
        Me.btnPresupuestadoEjecutado.Name = "btnPresupuestadoEjecutado"
        '
        'btnMarcas
        '
        Me.btnMarcas.Caption = "Marcas"
        Me.btnMarcas.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnMarcas.Glyph = My.Resources.Resources.green_button
        Me.btnMarcas.Id = 204
        Me.btnMarcas.Name = "btnMarcas"
        '
        'btnColeccion
        '
        Me.btnColeccion.Caption = "Colecciones"
        Me.btnColeccion.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnColeccion.Glyph = My.Resources.Resources.green_button
        Me.btnColeccion.Id = 205
        Me.btnColeccion.Name = "btnColeccion"
        '
        'btntalleres
        '
        Me.btntalleres.Caption = "Talleres"
        Me.btntalleres.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btntalleres.Glyph = My.Resources.Resources.green_button
        Me.btntalleres.Id = 206
        Me.btntalleres.ItemAppearance.Normal.Options.UseImage = True
        Me.btntalleres.Name = "btntalleres"
        '
        'btnAuditores
        '
        Me.btnAuditores.Caption = "Auditores"
        Me.btnAuditores.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnAuditores.Glyph = My.Resources.Resources.green_button
        Me.btnAuditores.Id = 207
        Me.btnAuditores.Name = "btnAuditores"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Auditores"
        Me.BarButtonItem5.Id = 208
        Me.BarButtonItem5.LargeGlyph = My.Resources.Resources.green_button
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'btnHistoricoOP
        '
        Me.btnHistoricoOP.Caption = "Historial   O. Producción"
        Me.btnHistoricoOP.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnHistoricoOP.Id = 209
        Me.btnHistoricoOP.LargeGlyph = My.Resources.Resources.window_search
        Me.btnHistoricoOP.Name = "btnHistoricoOP"
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Caption = "BarHeaderItem1"
        Me.BarHeaderItem1.Id = 210
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        '
        'btnClave
        '
        Me.btnClave.Caption = "Cambio de Clave"
        Me.btnClave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnClave.Id = 211
        Me.btnClave.LargeGlyph = My.Resources.Resources.lock
        Me.btnClave.Name = "btnClave"
        '
        'btnBuscarActualizacion
        '
        Me.btnBuscarActualizacion.Caption = "Buscar Actualización"
        Me.btnBuscarActualizacion.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnBuscarActualizacion.Id = 212
        Me.btnBuscarActualizacion.LargeGlyph = My.Resources.Resources.globe
        Me.btnBuscarActualizacion.Name = "btnBuscarActualizacion"
        '
        'btnRptOD
        '
        Me.btnRptOD.Caption = "Ordenes de Desarrollo"
        Me.btnRptOD.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnRptOD.Glyph = My.Resources.Resources.folder
        Me.btnRptOD.Id = 213
        Me.btnRptOD.LargeGlyph = My.Resources.Resources.folder
        Me.btnRptOD.Name = "btnRptOD"
        '
        'btnRptOP
        '
        Me.btnRptOP.Caption = "Ordenes de Producción"
        Me.btnRptOP.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnRptOP.CloseRadialMenuOnItemClick = True
        Me.btnRptOP.Id = 214
        Me.btnRptOP.LargeGlyph = My.Resources.Resources.folder_accept
        Me.btnRptOP.Name = "btnRptOP"
        '
        'btnPatronistas
        '
        Me.btnPatronistas.Caption = "Patronistas"
        Me.btnPatronistas.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnPatronistas.Glyph = My.Resources.Resources.green_button
        Me.btnPatronistas.Id = 215
        Me.btnPatronistas.Name = "btnPatronistas"
        '
        'btnReporteColecciones
        '
        Me.btnReporteColecciones.Caption = "Reporte Colecciones"
        Me.btnReporteColecciones.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnReporteColecciones.Id = 218
        Me.btnReporteColecciones.LargeGlyph = My.Resources.Resources.full_page
        Me.btnReporteColecciones.Name = "btnReporteColecciones"
        '
        'btnAnalisisODs
        '
        Me.btnAnalisisODs.Caption = "Análisis de ODs"
        Me.btnAnalisisODs.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnAnalisisODs.Glyph = My.Resources.Resources.chart128
        Me.btnAnalisisODs.Id = 219
        Me.btnAnalisisODs.LargeGlyph = My.Resources.Resources.chart128
        Me.btnAnalisisODs.Name = "btnAnalisisODs"
        '
        'btnCaracteristicas
        '
        Me.btnCaracteristicas.Caption = "Caracteristicas"
        Me.btnCaracteristicas.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnCaracteristicas.Glyph = My.Resources.Resources.green_button
        Me.btnCaracteristicas.Id = 220
        Me.btnCaracteristicas.Name = "btnCaracteristicas"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Documentos"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnOD)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnOT)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Consultas"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnPresupuestadoEjecutado)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnHistoricoOP)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnAnalisisODs)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Reportes"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnRptOD)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnRptOP)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnReporteColecciones)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Mantenimientos"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnFase)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnResponsables)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Fases"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnAuditores)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnColeccion)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnMarcas)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btntalleres)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnPatronistas)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCaracteristicas)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Orden de Desarrollo"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Utilidades"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.AllowTextClipping = False
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnClave)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnBuscarActualizacion)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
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
        Me.RibbonStatusBar.Size = New System.Drawing.Size(980, 32)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeader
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
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Marcas"
        Me.BarButtonItem2.Id = 136
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'Main_Produccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 585)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Produccion"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "PRODUCCIÓN"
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
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents btnOT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProduccionProceso As DevExpress.XtraBars.BarButtonItem
    Private WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnFase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnResponsables As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPresupuestadoEjecutado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ProductosProceso As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OrdenDesarrollo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Man_fase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMarcas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnColeccion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btntalleres As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAuditores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHistoricoOP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHeaderItem1 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents btnClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBuscarActualizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRptOD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRptOP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPatronistas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReporteColecciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisODs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCaracteristicas As DevExpress.XtraBars.BarButtonItem
End Class
