' Declares the fields and constructor of a DevExpress ribbon form. The fields hold its ribbon
' buttons, page groups, editors and a background worker. The constructor turns on skinning before
' the designer code builds the form. The form also keeps two empty DataTables that start empty and
' are not filled here.
Imports System.Windows.Forms
Imports Utilitarios.ModLogin
Imports Utilitarios
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities

Partial Public Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' These fields are declared WithEvents, so any handler with a matching Handles clause is
    ''' attached automatically when a field is assigned and detached when it is replaced.
    ''' </summary>
    Friend WithEvents btnTransferenciasTelas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZona As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Because the worker is WithEvents, handlers for events such as DoWork or RunWorkerCompleted
    ''' bind to whatever instance this field holds.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnTransferenciasSuministros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCorteInventario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrivilegiosAlmacenes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKpis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCanal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup29 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' This is a repository item, not a control: DevExpress bar edit items use it as a template to
    ''' create their in-place lookup editors.
    ''' </summary>
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnParametroTiendaLinea As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCalculoSOQ As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A marquee progress bar shows continuous animation rather than a percentage, so it reports
    ''' only that work is running.
    ''' </summary>
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnMaestroRutas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMaestroRepo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTrfParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup31 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup32 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup33 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup34 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnlisisSurtido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevolucionCD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup35 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSeparacionStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnControlAbastecimientos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDockingMenuItem1 As DevExpress.XtraBars.BarDockingMenuItem
    Friend WithEvents btnConfigConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRPLM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKPIs2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevCd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnObsolescencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetalleProductos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAuditoriaSaldo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisDetallado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKardexVsAsiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup36 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFamiliaSUNAT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKardexVsVoucherXCuenta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPedidosECEnviadosDinet As DevExpress.XtraBars.BarButtonItem

    Public Sub New()
        ' Skin registration and form skinning run before InitializeComponent, so the skins already
        ' exist when the designer code creates the form and ribbon.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        ' This call is made on the default SkinManager, so it applies to the whole process and
        ' also affects forms created afterwards.
        DevExpress.Skins.SkinManager.EnableFormSkins()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Field initializers run before the constructor body, so this table already exists, empty and
    ''' without columns, rather than Nothing.
    ''' </summary>
    Public TB_Empresa As New DataTable
    ''' <summary>
    ''' This is private and also starts as an empty table; only code in this class can fill it.
    ''' </summary>
    Private empresaPorUsuarios As New DataTable

End Class
