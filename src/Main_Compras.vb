' Declares the designer-managed part of a DevExpress ribbon main window: a ribbon with pages, page
' groups and many bar buttons, a status bar, an application menu, a tabbed MDI manager, bar-hosted
' editors and an alert control. The Dispose override releases the designer's component container
' before the base ribbon form tears itself down. Each control is held in a Friend WithEvents
' field, so any Handles clause in this class can bind to that control's events. Those event
' bindings, and the layout code that creates the controls, sit outside this region.
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports DevExpress.Skins
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Main_Compras
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call. When it is False, the call
        ' comes from finalization, and other managed objects may already be finalized and must not
        ' be touched.
        If disposing Then
            ' The components container stays Nothing if the designer never needed one, so it is
            ' checked before use.
            If Not (components Is Nothing) Then
                ' Disposing the container also disposes every component registered in it. That is
                ' how non-visual pieces such as the alert control can get released without a
                ' separate call.
                components.Dispose()
            End If
        End If
        ' This runs whether disposing is True or False, so the base RibbonForm always releases its
        ' own handles and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The ribbon hosts the pages, page groups and bar items declared below. A bar button appears
    ''' to the user only when it is placed in a page group on one of these pages.
    ''' </summary>
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    ''' <summary>
    ''' Shows MDI child forms as tabs inside this form instead of as floating child windows.
    ''' </summary>
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    ''' <summary>
    ''' A BarEditItem does not edit values by itself. It shows an editor described by a repository
    ''' item, which here is the lookup edit cbEmpresa declared next.
    ''' </summary>
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A repository item holds editor settings such as data source and display columns, and bar
    ''' edit items that reference it share these settings.
    ''' </summary>
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' Another bar-hosted editor. Its editor type comes from whichever repository item it is
    ''' assigned, for example the marquee progress bar or text edit declared in this region.
    ''' </summary>
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A marquee progress bar animates without a percentage, so it shows that work is in progress
    ''' but not how far along it is.
    ''' </summary>
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    ''' <summary>
    ''' Shows small pop-up alert windows near the screen edge, separate from modal message boxes.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' Ribbon pages are the top-level tabs, and each page holds the RibbonPageGroup fields that
    ''' group the buttons.
    ''' </summary>
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgSolicitud As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSolicitud As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecepcionarSolicitud As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrdenCompra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgCompras As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgAlmacenes As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAlmacen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgProductos As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMarca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFamiliaProductos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUnidadMedida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProveedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgProveedor As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAreasTrabajo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgAreaTrabajo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTranCompraDirecta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgCotizaciones As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnProforma As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAcuerdos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFormasPago As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAprobaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHistorialPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgAnalisisCompra As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnalisisCompra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAprobacionSolicitud As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBandejaAcuerdos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnGruposAprobaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAprobacionMultiple As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrdenCompraUsuario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgAprobaciones As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgAcuerdos As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgGrupoAprobaciones As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTipoAprobador As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGrupoAprobadores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockMRP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSolicitudesUsuario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgAprobacionSolicitud As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgOtros As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAprobacionPPTO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLugarEntrega As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFamiliaCuentaContable As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Text editor settings that a BarEditItem can reference in order to show plain text in the
    ''' ribbon or status bar.
    ''' </summary>
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnResumenCompras As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnActualizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFirmas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btntendencianPrecios As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Provides shared appearance and behaviour settings for the bars and dock panels that are
    ''' attached to it.
    ''' </summary>
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    ''' <summary>
    ''' From here down, the short type name BarButtonItem resolves through Imports
    ''' DevExpress.XtraBars, so it is the same type as the fully qualified declarations above.
    ''' </summary>
    Friend WithEvents btnAnalisisPPTO As BarButtonItem
    Friend WithEvents btnRankingProveedores As BarButtonItem
    Friend WithEvents btnRankingProductos As BarButtonItem
    Friend WithEvents btnTipoCambio As BarButtonItem
    Friend WithEvents btnImportaciones As BarButtonItem
    Friend WithEvents BarButtonItem1 As BarButtonItem
    Friend WithEvents btnABC As BarButtonItem
    Friend WithEvents btnDesaprobacionOC As BarButtonItem
    Friend WithEvents btnSeguimiento As BarButtonItem
    Friend WithEvents btnConceptosImportacion As BarButtonItem
    Friend WithEvents btnAnalisisEstadoSC As BarButtonItem
    Friend WithEvents btnComprasPorFamilia As BarButtonItem
    Friend WithEvents btnCriteriosExportacion As BarButtonItem
    Friend WithEvents btnProcesamientoSCOC As BarButtonItem
    Friend WithEvents btnAprobacionMultipleCorp As BarButtonItem
    Friend WithEvents btnAnalisiDistribucionOC As BarButtonItem
    Friend WithEvents btnAnalisisDistribucion As BarButtonItem
    Friend WithEvents btnPackingList As BarButtonItem
    Friend WithEvents btnProveedorCuentaBanco As BarButtonItem
    Friend WithEvents btnImportacionesCerradas As BarButtonItem
    Friend WithEvents btnDetalleImportaciones As BarButtonItem
    Friend WithEvents btnBA As BarButtonItem
    Friend WithEvents btnTipoEmbarque As BarButtonItem
    Friend WithEvents btnPuerto As BarButtonItem
    ''' <summary>
    ''' Every button field is Friend, so other code in the same assembly can reach these controls
    ''' directly as well as this form.
    ''' </summary>
    Friend WithEvents btnFactorImportacionProveedor As BarButtonItem
#End Region

End Class
