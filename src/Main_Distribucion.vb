' Declares the main ribbon window of a distribution application as a DevExpress RibbonForm,
' holding the ribbon, the status bar, an MDI tab manager, an alert control and the ribbon pages,
' groups and buttons for sales, warehouse, settlement, reporting and account work. Every visual
' part is a WithEvents field, so any method with a Handles clause on one of them is attached when
' the field is set. Dispose releases the designer's component container before the base form
' cleans up. Two private fields hold a company table and an array of its rows.
Imports System.Deployment.Application
Imports System.Security.Principal
Imports System.Resources
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports Mantenimientos.Win
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports TalneRia.Win.Utilitarios


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Distribucion
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose (disposing True); on the
        ' finalizer path other managed objects may already be finalized and must not be touched.
        ' The Nothing check covers a form whose designer created no components, where the
        ' container field is never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the form's own window handle and
        ' controls are always released; moving it inside the If would leak them on the finalizer
        ' path.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each control lets handler methods bind with Handles; assigning a new object to
    ''' one of these fields moves those handlers to it, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    ''' <summary>
    ''' XtraTabbedMdiManager shows the form's MDI child windows as tabs rather than floating
    ''' windows, so screens opened from the ribbon buttons appear as tabs in this form.
    ''' </summary>
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents BarAndDockingController2 As DevExpress.XtraBars.BarAndDockingController
    ''' <summary>
    ''' A BarEditItem hosts an editor on the ribbon through a repository item, and its value is read
    ''' from the bar item rather than from the repository item, which only describes the editor. The
    ''' next field is a lookup-edit repository item, the type that shows rows from a data source in
    ''' a drop-down.
    ''' </summary>
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A marquee progress bar animates continuously with no percentage, which suits work whose
    ''' length is not known in advance.
    ''' </summary>
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    ''' <summary>
    ''' AlertControl shows small pop-up alert windows near the screen edge.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVentasEfectivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRegistroVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClienes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnComodato As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidacionVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnliquidacionComodato As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVendedores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFormaPago As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnListaPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTipoPrecio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoCambio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSerieDocumento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnIngresoOC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteEntrada As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiaIngreso As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiaRemision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteSalida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDevoluciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOrdenDistribucion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisLiquidacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnliquidacionCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCuentaCorriente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDepositosGarantia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnControlActivos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransferencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRegularizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAdelantos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCheques As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnReporteLiquidacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnZonas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRutas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnModulos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnalisisOD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnalisisStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnalisisVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnContratos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidacionCajaDiario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProductos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVentasVendedor As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Unlike the BarButtonItem entries around it, this is a BarCheckItem, which keeps a checked or
    ''' unchecked state that each click toggles; code that treats it as a BarButtonItem will not
    ''' compile, and its Checked state stays set between clicks.
    ''' </summary>
    Friend WithEvents btnRankingProducto As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnRankingCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOrdenCompra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBandejaAprobacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnComisiones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRecordVendedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecordCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnResumenIngreso As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCuentaCorrienteVendedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnContabilizarVentas As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Both company fields start as Nothing and are private, so only members of this class can fill
    ''' them; any read must follow an assignment or it will throw a NullReferenceException.
    ''' </summary>
    Private TB_Empresa As DataTable
    ''' <summary>
    ''' The array holds references to DataRow objects, so editing a row through it changes the row
    ''' in the table it came from; replacing or clearing the DataTable field does not empty this
    ''' array.
    ''' </summary>
    Private Filas_Empresa() As DataRow

End Class
