<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Help_Desk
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Help_Desk))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.comboEmpresa = New DevExpress.XtraBars.BarEditItem()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gNombreUsuario = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnCambioClave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSucursales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBuscarVentas = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClientesHD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizarHD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUsuariosHD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNCPendientes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnValesConsumo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAlmacen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrivilegiosAlmacen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVisorTxTDinet = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager()
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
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
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.comboEmpresa, Me.gNombreUsuario, Me.BarStaticItem1, Me.btnCambioClave, Me.btnSucursales, Me.btnBuscarVentas, Me.btnNC, Me.btnClientesHD, Me.btnActualizarHD, Me.btnUsuariosHD, Me.btnNCPendientes, Me.btnValesConsumo, Me.btnAlmacen, Me.btnPrivilegiosAlmacen, Me.btnVisorTxTDinet})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonControl.MaxItemId = 197
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.comboEmpresa)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage4, Me.RibbonPage3, Me.RibbonPage2, Me.RibbonPage1, Me.RibbonPage5, Me.RibbonPage6})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.RepositoryItemMarqueeProgressBar1})
        Me.RibbonControl.Size = New System.Drawing.Size(1133, 158)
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
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Cycle
        Me.RepositoryItemMarqueeProgressBar1.ShowTitle = True
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "HELP DESK"
        Me.BarStaticItem1.Id = 53
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.ForeColor = System.Drawing.Color.DarkCyan
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnCambioClave
        '
        Me.btnCambioClave.Caption = "Cambio de Clave"
        Me.btnCambioClave.Id = 175
        Me.btnCambioClave.LargeGlyph = My.Resources.Resources.lock
        Me.btnCambioClave.LargeWidth = 65
        Me.btnCambioClave.Name = "btnCambioClave"
        '
        'btnSucursales
        '
        Me.btnSucursales.Caption = "Sucursales"
        Me.btnSucursales.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnSucursales.Id = 184
        Me.btnSucursales.LargeGlyph = My.Resources.Resources.red_flag
        Me.btnSucursales.Name = "btnSucursales"
        '
        'btnBuscarVentas
        '
        Me.btnBuscarVentas.Caption = "Documentos Ventas"
        Me.btnBuscarVentas.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnBuscarVentas.Id = 185
        Me.btnBuscarVentas.LargeGlyph = My.Resources.Resources.compras
        Me.btnBuscarVentas.Name = "btnBuscarVentas"
        '
        'btnNC
        '
        Me.btnNC.Caption = "Notas de Crédito"
        Me.btnNC.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnNC.Id = 186
        Me.btnNC.LargeGlyph = My.Resources.Resources.caja
        Me.btnNC.Name = "btnNC"
        '
        'btnClientesHD
        '
        Me.btnClientesHD.Caption = "Clientes"
        Me.btnClientesHD.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnClientesHD.Id = 187
        Me.btnClientesHD.LargeGlyph = My.Resources.Resources.add_user1
        Me.btnClientesHD.Name = "btnClientesHD"
        '
        'btnActualizarHD
        '
        Me.btnActualizarHD.Caption = "Buscar Actualización"
        Me.btnActualizarHD.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnActualizarHD.Id = 188
        Me.btnActualizarHD.LargeGlyph = My.Resources.Resources.globe
        Me.btnActualizarHD.Name = "btnActualizarHD"
        '
        'btnUsuariosHD
        '
        Me.btnUsuariosHD.Caption = "Usuarios"
        Me.btnUsuariosHD.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnUsuariosHD.Id = 189
        Me.btnUsuariosHD.LargeGlyph = My.Resources.Resources.users_edit
        Me.btnUsuariosHD.Name = "btnUsuariosHD"
        '
        'btnNCPendientes
        '
        Me.btnNCPendientes.Caption = "NC Pendientes"
        Me.btnNCPendientes.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnNCPendientes.Id = 190
        Me.btnNCPendientes.LargeGlyph = My.Resources.Resources.finanzas
        Me.btnNCPendientes.Name = "btnNCPendientes"
        '
        'btnValesConsumo
        '
        Me.btnValesConsumo.Caption = "Vales Consumo"
        Me.btnValesConsumo.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnValesConsumo.Id = 192
        Me.btnValesConsumo.LargeGlyph = My.Resources.Resources.folder_accept
        Me.btnValesConsumo.Name = "btnValesConsumo"
        '
        'btnAlmacen
        '
        Me.btnAlmacen.Caption = "Almacenes"
        Me.btnAlmacen.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnAlmacen.Id = 193
        Me.btnAlmacen.LargeGlyph = My.Resources.Resources.home1
        Me.btnAlmacen.Name = "btnAlmacen"
        '
        'btnPrivilegiosAlmacen
        '
        Me.btnPrivilegiosAlmacen.Caption = "Privilegios Almacenes"
        Me.btnPrivilegiosAlmacen.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnPrivilegiosAlmacen.Id = 194
        Me.btnPrivilegiosAlmacen.LargeGlyph = My.Resources.Resources.home_search
        Me.btnPrivilegiosAlmacen.Name = "btnPrivilegiosAlmacen"
        '
        'btnVisorTxTDinet
        '
        Me.btnVisorTxTDinet.Caption = "Visor TxT Dinet"
        Me.btnVisorTxTDinet.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnVisorTxTDinet.Id = 196
        Me.btnVisorTxTDinet.LargeGlyph = My.Resources.Resources.full_page
        Me.btnVisorTxTDinet.Name = "btnVisorTxTDinet"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Comercial"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnBuscarVentas)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnNC)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClientesHD)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnNCPendientes)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnValesConsumo)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Comercial"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Administración"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSucursales)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnUsuariosHD)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Administración"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Inventarios"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnAlmacen)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnPrivilegiosAlmacen)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnVisorTxTDinet)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Inventarios"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Mantenimientos"
        Me.RibbonPage1.Visible = False
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Reportes"
        Me.RibbonPage5.Visible = False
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
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnActualizarHD)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.ShowCaptionButton = False
        Me.RibbonPageGroup17.Text = "Utilidades"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.gNombreUsuario)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 774)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1133, 25)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeader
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
        'Main_Help_Desk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1133, 799)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Main_Help_Desk"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Help Desk"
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
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSucursales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnBuscarVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClientesHD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnActualizarHD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUsuariosHD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNCPendientes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnValesConsumo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAlmacen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrivilegiosAlmacen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVisorTxTDinet As DevExpress.XtraBars.BarButtonItem
End Class
