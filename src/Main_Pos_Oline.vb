' Declares the main ribbon form of the point-of-sale application. It holds the ribbon with its
' pages, groups and command buttons, a status bar, a tabbed MDI manager, an alert control and
' editor items for a company lookup and a user name. Below the controls it declares private state:
' several DataTables, business entity and logic objects, scalar settings and a Thread. Dispose
' frees the designer's component container before the base form releases its own resources.
Imports System.Data.SqlClient
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports TalneRia.Win.Comun
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports System.Threading
Imports DevExpress.BonusSkins
Imports Mantenimientos.Win
Imports DevExpress.XtraBars
Imports SoluPos.Utils
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Pos_Oline
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' The disposing flag is True only when Dispose is called explicitly, not during
        ' finalization, so the managed components are released only then; the Nothing check covers
        ' a form that never created any components.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposes every component added to the container, such as non-visual helpers, before
            ' the form itself goes away.
            components.Dispose()
        End If
        ' Base disposal must still run in both branches so the form's window handle and child
        ' controls are released after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method of this class bind to a control's events through a Handles
    ''' clause, and reassigning the field moves those bindings to the new instance.
    ''' </summary>
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    ''' <summary>
    ''' Two docking controllers are declared; each can carry its own bar appearance settings for the
    ''' items it manages.
    ''' </summary>
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    ''' <summary>
    ''' Shows MDI child forms as tabs once its MdiParent is set to this form, instead of as floating
    ''' child windows.
    ''' </summary>
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents BarAndDockingController2 As DevExpress.XtraBars.BarAndDockingController
    ''' <summary>
    ''' A BarEditItem shows its value through a repository item editor, like the lookup edit and
    ''' marquee progress bar declared beside it.
    ''' </summary>
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    ''' <summary>
    ''' Shows pop-up alert windows over the form.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' Ribbon pages contain page groups, and groups contain links to the BarButtonItems, so a
    ''' button is visible only once it is linked into a group on a page.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Each BarButtonItem raises ItemClick when pressed.
    ''' </summary>
    Friend WithEvents btnAfiliado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnClienes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidacionVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnliquidacionComodato As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVendedores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFormaPago As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnSerieDocumento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTipoCambio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasRemision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnListaPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoPrecio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaRapida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCajaRegistradora As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimientoCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCierreCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNotaCredito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevolucionDinero As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnAnalisisVenta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaVenderes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockDocumentos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnParteEntrada As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnParteSalida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProveedores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecalcularStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAperturaInventario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTomaInventario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockFecha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisMovimiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStock2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnInventarioInicial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidarConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnStockConListaPrecios As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Page and group numbers are not contiguous with their position in the ribbon; fields are
    ''' listed here in declaration order, not display order.
    ''' </summary>
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnalisisVenta2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaVendedor2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingproductos2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingCliente2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnProductos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImpresionEtiquetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnActualización As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnKardexProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProductosVendidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRecalcular As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Unlike the numbered pages, this page has a descriptive name, so code can refer to it
    ''' directly, for example to hide or show it as a unit.
    ''' </summary>
    Friend WithEvents rpPuntos As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnNuevaTarjeta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConsultaSaldosPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimientosPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPuntosChic As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPuntosChic2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecepcionDespachos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGiftCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCuentasXCobrar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEntreTiendas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAvanceMeta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeguimientoTRF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRegAsistencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnincidentes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEntradaOC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Buttons declared last, like the ones from here down, are wired into groups the same way as
    ''' the earlier ones.
    ''' </summary>
    Friend WithEvents btnActualizarSqlCompact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProductosVendidos1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentasVendedorRDCDetalle As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so unlike the Friend controls above
    ''' they are reachable only from inside this class.
    ''' </summary>
    Dim TB_Empresa As DataTable
    Dim TBFormaPagoVenta As DataTable
    Dim TBPuntosSucursales As DataTable
    Dim TBPromociones As DataTable
    Dim TBLiquidaciones As DataTable
    ''' <summary>
    ''' The four vale tables are kept as separate DataTables rather than one, so each can be loaded
    ''' or refreshed on its own.
    ''' </summary>
    Dim TBValesAutomaticos As DataTable 'VALES AUTÓMATICO
    Dim TBValesXAplicar As DataTable 'VALES AUTÓMATICO X APLICAR
    Dim TBValesXAplicarCategoria As DataTable 'VALES AUTÓMATICO X CATEGORIA APLICAR
    Dim TBValesXAplicarTemporada As DataTable 'VALES AUTÓMATICO X TEMPORADA APLICAR

    Dim TBTipoCambio As DataTable
    ''' <summary>
    ''' The array is Nothing until assigned, so indexing or reading Length before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim Filas_Empresa() As DataRow
    ''' <summary>
    ''' These entity and logic references all start as Nothing; any member access before assignment
    ''' throws.
    ''' </summary>
    Dim BE_Tipo_Cambio As Tipo_Cambio_BE
    Dim BE_Pto_Vta As ParametroComercialVenta_BE
    Dim BE_Lta_Prec As ListaPrecio_BE
    Dim BE_Aux As Persona_BE
    Dim BLPuntos As Puntos_BL
    Dim BEPuntos As Puntos_BE
    Dim BLParametrosPuntos As ParametrosPuntos_BL
    Dim BEParametrosPuntos As ParametrosPuntos_BE
    ''' <summary>
    ''' Starts at 0 until assigned, so a 0 here cannot be told apart from a value that was never
    ''' loaded.
    ''' </summary>
    Dim codigo_marca_sucursal As Integer
    ''' <summary>
    ''' Decimal keeps base-10 values exact, for example 3.35 stays 3.35 rather than a binary
    ''' approximation, which matters when amounts are multiplied by these rates; both start at 0.
    ''' </summary>
    Dim Tipo_Cambio_Comercial As Decimal
    Dim TC_Venta As Decimal
    ''' <summary>
    ''' Defaults to False until set.
    ''' </summary>
    Dim flag_promocion_cruzada As Boolean
    ''' <summary>
    ''' Both strings start as Nothing; VB's = operator treats Nothing as equal to an empty string,
    ''' but calling a String method on Nothing throws.
    ''' </summary>
    Dim Flag_Origen_NC As String
    Dim Origen_NC As String
    ''' <summary>
    ''' Nothing until a Thread is created; a Thread object can be started only once, so running the
    ''' work again needs a new instance.
    ''' </summary>
    Dim h1 As Thread
End Class
