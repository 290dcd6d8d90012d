<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Administrador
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Administrador))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnManEstado = New DevExpress.XtraBars.BarButtonItem()
        Me.btnManErpGrupo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnManErpAccesoGrupo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnManUsuario = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTranActualizarBD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnManParametro = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmpresa = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDocumento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAutorizacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCentroCostoCabecera = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCentroCostoEmpresa = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPlantilla = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDocumentosSeries = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeguridad = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRankingTablas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReporteIncidencias = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFormularios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSucursales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBloqueoUsuarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametrosTributarios = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOperadoresCC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCentrosComerciales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRabbitPedidos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRabbitGuias = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRabbitTransferenciaLocal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEncuesta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRabbitPedidos2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRabbitDescarga = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemFontEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = CType(resources.GetObject("RibbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl.BackColor = System.Drawing.Color.Red
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnManEstado, Me.btnManErpGrupo, Me.btnManErpAccesoGrupo, Me.btnManUsuario, Me.btnTranActualizarBD, Me.btnManParametro, Me.btnEmpresa, Me.btnDocumento, Me.btnAutorizacion, Me.btnCentroCostoCabecera, Me.btnCentroCostoEmpresa, Me.btnPlantilla, Me.btnDocumentosSeries, Me.btnSeguridad, Me.BarEditItem1, Me.BarButtonItem1, Me.btnRankingTablas, Me.btnReporteIncidencias, Me.btnFormularios, Me.btnSucursales, Me.btnBloqueoUsuarios, Me.btnParametrosTributarios, Me.btnOperadoresCC, Me.btnCentrosComerciales, Me.btnRabbitPedidos, Me.btnRabbitGuias, Me.btnRabbitTransferenciaLocal, Me.btnEncuesta, Me.btnRabbitPedidos2, Me.btnRabbitDescarga})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 11
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2, Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemFontEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemPictureEdit1, Me.RepositoryItemFontEdit2, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.RibbonControl.Size = New System.Drawing.Size(1280, 146)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.BarEditItem1)
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Above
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
        Me.cbEmpresa.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_empresa", "Codigo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "Empresa")})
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
        Me.BarStaticItem1.Caption = "ADMINISTRADOR"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnManEstado
        '
        Me.btnManEstado.Caption = "Estado"
        Me.btnManEstado.Id = 116
        Me.btnManEstado.Name = "btnManEstado"
        '
        'btnManErpGrupo
        '
        Me.btnManErpGrupo.Caption = "Grupos"
        Me.btnManErpGrupo.Id = 117
        Me.btnManErpGrupo.LargeGlyph = CType(resources.GetObject("btnManErpGrupo.LargeGlyph"), System.Drawing.Image)
        Me.btnManErpGrupo.LargeWidth = 70
        Me.btnManErpGrupo.Name = "btnManErpGrupo"
        '
        'btnManErpAccesoGrupo
        '
        Me.btnManErpAccesoGrupo.Caption = "Accesos"
        Me.btnManErpAccesoGrupo.Id = 118
        Me.btnManErpAccesoGrupo.LargeGlyph = CType(resources.GetObject("btnManErpAccesoGrupo.LargeGlyph"), System.Drawing.Image)
        Me.btnManErpAccesoGrupo.LargeWidth = 70
        Me.btnManErpAccesoGrupo.Name = "btnManErpAccesoGrupo"
        '
        'btnManUsuario
        '
        Me.btnManUsuario.Caption = "Usuarios"
        Me.btnManUsuario.Id = 119
        Me.btnManUsuario.LargeGlyph = CType(resources.GetObject("btnManUsuario.LargeGlyph"), System.Drawing.Image)
        Me.btnManUsuario.LargeWidth = 70
        Me.btnManUsuario.Name = "btnManUsuario"
        '
        'btnTranActualizarBD
        '
        Me.btnTranActualizarBD.Caption = "Actualizar BD"
        Me.btnTranActualizarBD.Id = 120
        Me.btnTranActualizarBD.LargeGlyph = CType(resources.GetObject("btnTranActualizarBD.LargeGlyph"), System.Drawing.Image)
        Me.btnTranActualizarBD.LargeWidth = 70
        Me.btnTranActualizarBD.Name = "btnTranActualizarBD"
        '
        'btnManParametro
        '
        Me.btnManParametro.Caption = "Parámetros"
        Me.btnManParametro.Id = 121
        Me.btnManParametro.LargeGlyph = CType(resources.GetObject("btnManParametro.LargeGlyph"), System.Drawing.Image)
        Me.btnManParametro.LargeWidth = 70
        Me.btnManParametro.Name = "btnManParametro"
        Me.btnManParametro.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnEmpresa
        '
        Me.btnEmpresa.Caption = "Empresas"
        Me.btnEmpresa.Id = 122
        Me.btnEmpresa.LargeGlyph = CType(resources.GetObject("btnEmpresa.LargeGlyph"), System.Drawing.Image)
        Me.btnEmpresa.LargeWidth = 70
        Me.btnEmpresa.Name = "btnEmpresa"
        '
        'btnDocumento
        '
        Me.btnDocumento.Caption = "Documentos"
        Me.btnDocumento.Id = 123
        Me.btnDocumento.Name = "btnDocumento"
        '
        'btnAutorizacion
        '
        Me.btnAutorizacion.Caption = "Autorizaciones"
        Me.btnAutorizacion.Id = 128
        Me.btnAutorizacion.Name = "btnAutorizacion"
        '
        'btnCentroCostoCabecera
        '
        Me.btnCentroCostoCabecera.Caption = "Tipo"
        Me.btnCentroCostoCabecera.Id = 129
        Me.btnCentroCostoCabecera.Name = "btnCentroCostoCabecera"
        '
        'btnCentroCostoEmpresa
        '
        Me.btnCentroCostoEmpresa.Caption = "Empresa"
        Me.btnCentroCostoEmpresa.Id = 130
        Me.btnCentroCostoEmpresa.Name = "btnCentroCostoEmpresa"
        '
        'btnPlantilla
        '
        Me.btnPlantilla.Caption = "Plantillas"
        Me.btnPlantilla.Id = 131
        Me.btnPlantilla.Name = "btnPlantilla"
        '
        'btnDocumentosSeries
        '
        Me.btnDocumentosSeries.Caption = "Documentos Series"
        Me.btnDocumentosSeries.Id = 132
        Me.btnDocumentosSeries.LargeGlyph = My.Resources.Resources.edit_page
        Me.btnDocumentosSeries.LargeWidth = 70
        Me.btnDocumentosSeries.Name = "btnDocumentosSeries"
        '
        'btnSeguridad
        '
        Me.btnSeguridad.Caption = "Actualiza Accesos"
        Me.btnSeguridad.Id = 133
        Me.btnSeguridad.LargeGlyph = My.Resources.Resources.database_process
        Me.btnSeguridad.LargeWidth = 70
        Me.btnSeguridad.Name = "btnSeguridad"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 140
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Buscar Actualización"
        Me.BarButtonItem1.Id = 143
        Me.BarButtonItem1.LargeGlyph = My.Resources.Resources.globe
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnRankingTablas
        '
        Me.btnRankingTablas.Caption = "Tamaño de Tablas"
        Me.btnRankingTablas.Id = 144
        Me.btnRankingTablas.LargeGlyph = My.Resources.Resources.network
        Me.btnRankingTablas.LargeWidth = 70
        Me.btnRankingTablas.Name = "btnRankingTablas"
        '
        'btnReporteIncidencias
        '
        Me.btnReporteIncidencias.Caption = "Reporte de Incidencias"
        Me.btnReporteIncidencias.Id = 145
        Me.btnReporteIncidencias.LargeGlyph = My.Resources.Resources.process_warning
        Me.btnReporteIncidencias.LargeWidth = 70
        Me.btnReporteIncidencias.Name = "btnReporteIncidencias"
        '
        'btnFormularios
        '
        Me.btnFormularios.Caption = "Formularios"
        Me.btnFormularios.Id = 146
        Me.btnFormularios.Name = "btnFormularios"
        Me.btnFormularios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnSucursales
        '
        Me.btnSucursales.Caption = "Sucursales"
        Me.btnSucursales.Id = 147
        Me.btnSucursales.LargeGlyph = My.Resources.Resources.red_flag
        Me.btnSucursales.Name = "btnSucursales"
        '
        'btnBloqueoUsuarios
        '
        Me.btnBloqueoUsuarios.Caption = "Bloqueos MAC Address"
        Me.btnBloqueoUsuarios.Id = 148
        Me.btnBloqueoUsuarios.LargeGlyph = My.Resources.Resources.remove_male_user
        Me.btnBloqueoUsuarios.Name = "btnBloqueoUsuarios"
        '
        'btnParametrosTributarios
        '
        Me.btnParametrosTributarios.Caption = "Parámetros Tributarios"
        Me.btnParametrosTributarios.Id = 149
        Me.btnParametrosTributarios.LargeGlyph = My.Resources.Resources.process_info
        Me.btnParametrosTributarios.LargeWidth = 65
        Me.btnParametrosTributarios.Name = "btnParametrosTributarios"
        '
        'btnOperadoresCC
        '
        Me.btnOperadoresCC.Caption = "Operadores de CC"
        Me.btnOperadoresCC.Id = 150
        Me.btnOperadoresCC.LargeGlyph = My.Resources.Resources.business_user_accept
        Me.btnOperadoresCC.Name = "btnOperadoresCC"
        '
        'btnCentrosComerciales
        '
        Me.btnCentrosComerciales.Caption = "Centros Comerciales"
        Me.btnCentrosComerciales.Glyph = My.Resources.Resources.compras
        Me.btnCentrosComerciales.Id = 151
        Me.btnCentrosComerciales.LargeGlyph = My.Resources.Resources.compras
        Me.btnCentrosComerciales.Name = "btnCentrosComerciales"
        '
        'btnRabbitPedidos
        '
        Me.btnRabbitPedidos.Caption = "Bandeja Colas "
        Me.btnRabbitPedidos.Glyph = CType(resources.GetObject("btnRabbitPedidos.Glyph"), System.Drawing.Image)
        Me.btnRabbitPedidos.Id = 3
        Me.btnRabbitPedidos.LargeGlyph = CType(resources.GetObject("btnRabbitPedidos.LargeGlyph"), System.Drawing.Image)
        Me.btnRabbitPedidos.Name = "btnRabbitPedidos"
        '
        'btnRabbitGuias
        '
        Me.btnRabbitGuias.Caption = "Rabbit Guias"
        Me.btnRabbitGuias.Id = 4
        Me.btnRabbitGuias.LargeGlyph = My.Resources.Resources.orange_button
        Me.btnRabbitGuias.Name = "btnRabbitGuias"
        '
        'btnRabbitTransferenciaLocal
        '
        Me.btnRabbitTransferenciaLocal.Caption = "Bandeja Transferencia Local"
        Me.btnRabbitTransferenciaLocal.Id = 5
        Me.btnRabbitTransferenciaLocal.LargeGlyph = My.Resources.Resources.orange_button
        Me.btnRabbitTransferenciaLocal.Name = "btnRabbitTransferenciaLocal"
        '
        'btnEncuesta
        '
        Me.btnEncuesta.Caption = "Encuesta Tiendas"
        Me.btnEncuesta.Id = 6
        Me.btnEncuesta.LargeGlyph = My.Resources.Resources.gerencial
        Me.btnEncuesta.Name = "btnEncuesta"
        Me.btnEncuesta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnRabbitPedidos2
        '
        Me.btnRabbitPedidos2.Caption = "Bandeja Colas EC"
        Me.btnRabbitPedidos2.Glyph = CType(resources.GetObject("btnRabbitPedidos2.Glyph"), System.Drawing.Image)
        Me.btnRabbitPedidos2.Id = 8
        Me.btnRabbitPedidos2.LargeGlyph = CType(resources.GetObject("btnRabbitPedidos2.LargeGlyph"), System.Drawing.Image)
        Me.btnRabbitPedidos2.Name = "btnRabbitPedidos2"
        '
        'btnRabbitDescarga
        '
        Me.btnRabbitDescarga.Caption = "Bandeja Descaga Colas"
        Me.btnRabbitDescarga.Glyph = CType(resources.GetObject("btnRabbitDescarga.Glyph"), System.Drawing.Image)
        Me.btnRabbitDescarga.Id = 9
        Me.btnRabbitDescarga.LargeGlyph = CType(resources.GetObject("btnRabbitDescarga.LargeGlyph"), System.Drawing.Image)
        Me.btnRabbitDescarga.Name = "btnRabbitDescarga"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup6, Me.RibbonPageGroup5, Me.RibbonPageGroup4})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Mantenimientos"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEmpresa)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSucursales)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnOperadoresCC)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCentrosComerciales)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnManParametro)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnParametrosTributarios)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnManEstado)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDocumento)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPlantilla)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDocumentosSeries)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = " "
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnManUsuario)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnManErpGrupo)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnManErpAccesoGrupo)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnBloqueoUsuarios)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Seguridad"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnRankingTablas)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnReporteIncidencias)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnFormularios)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnRabbitPedidos)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnRabbitTransferenciaLocal)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnEncuesta)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnRabbitPedidos2)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnRabbitDescarga)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        Me.RibbonPageGroup6.Text = "Optimización"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCentroCostoCabecera)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCentroCostoEmpresa)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        Me.RibbonPageGroup5.Text = "C. Costo"
        Me.RibbonPageGroup5.Visible = False
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnAutorizacion)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Visible = False
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Procesos"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnTranActualizarBD)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnSeguridad)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'RepositoryItemFontEdit2
        '
        Me.RepositoryItemFontEdit2.AutoHeight = False
        Me.RepositoryItemFontEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit2.Name = "RepositoryItemFontEdit2"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.gNombreUsuario)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 626)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1280, 23)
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
        Me.BarAndDockingController2.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController2.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl
        '
        'Main_Administrador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 649)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Administrador"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "ADMINISTRADOR"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnManEstado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnManErpGrupo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnManErpAccesoGrupo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnManUsuario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTranActualizarBD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnManParametro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEmpresa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDocumento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAutorizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCentroCostoCabecera As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCentroCostoEmpresa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPlantilla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDocumentosSeries As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeguridad As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RepositoryItemFontEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingTablas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnReporteIncidencias As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFormularios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSucursales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBloqueoUsuarios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametrosTributarios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOperadoresCC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCentrosComerciales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnRabbitPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRabbitGuias As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRabbitTransferenciaLocal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEncuesta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRabbitPedidos2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRabbitDescarga As DevExpress.XtraBars.BarButtonItem
End Class
