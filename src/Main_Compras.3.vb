' Wires each ribbon button of the purchasing main form to the screen it opens. Most handlers build
' a fresh form with New and pass it, together with this ribbon form, to Util.launchRibbon, which
' takes over its display. A few handlers instead show a dialog modally with ShowDialog and dispose
' it once it closes, so those block the ribbon until the user is done. Some handlers set
' Filtrar_usuario, Idmodulo or Tag on the screen before launching it, so these values are already
' in place when launchRibbon receives the form. The handlers share no state and can be clicked in
' any order.
Imports Mantenimientos.Win

Partial Public Class Main_Compras
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Every launch handler below has this shape. The screen is a new local object on each click,
    ''' and nothing here keeps a reference to it after launchRibbon returns, so any further life of
    ''' the form depends on that call.
    ''' </summary>
    Private Sub btnAcuerdos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAcuerdos.ItemClick
        Dim x As New TranAcuerdoProveedor
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnFormasPago_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFormasPago.ItemClick
        Dim x As New ManFormaPago
        Util.launchRibbon(Me, x)
    End Sub

    ''' <summary>
    ''' The approval trays are separate classes, each opened by its own button: bandejaAprobacionSC,
    ''' bandejaAprobacionAC, bandejaAprobacionPPTO and the two multiple-approval variants. Changing
    ''' one tray does not affect the others.
    ''' </summary>
    Private Sub btnAprobaciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobaciones.ItemClick
        Dim x As New bandejaAprobacionOC
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnHistorialPrecios_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistorialPrecios.ItemClick
        Dim x As New HistorialPrecios
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnAprobacionSolicitud_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacionSolicitud.ItemClick
        Dim x As New bandejaAprobacionSC
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnAnalisisCompra_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisCompra.ItemClick
        Dim x As New AnalisisCompra
        Util.launchRibbon(Me, x)

    End Sub

    Private Sub btnBandejaAcuerdos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBandejaAcuerdos.ItemClick
        Dim x As New bandejaAprobacionAC
        Util.launchRibbon(Me, x)
    End Sub

    ''' <summary>
    ''' This form is shown modally rather than through launchRibbon. A form displayed with
    ''' ShowDialog is not disposed when the user closes it, so the explicit Dispose after ShowDialog
    ''' returns is what releases it. Without that call, the form's resources stay held until
    ''' collection.
    ''' </summary>
    Private Sub btnCambioClave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim cambio As New CambioClave
        cambio.ShowDialog()
        cambio.Dispose()
    End Sub

    Private Sub btnGruposAprobaciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGruposAprobaciones.ItemClick
        Dim x As New aprobaciones
        Util.launchRibbon(Me, x)
    End Sub


    Private Sub btnAprobacionMultiple_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacionMultiple.ItemClick
        Dim x As New bandejaAprobacionMultipleOC
        Util.launchRibbon(Me, x)
    End Sub
    ''' <summary>
    ''' Unlike the other launches, this screen comes from the shared Instance method instead of New.
    ''' Whether a click yields a new or an existing object is therefore decided there.
    ''' Filtrar_usuario is set to True on that object before it reaches launchRibbon.
    ''' </summary>
    Private Sub btnOrdenCompraUsuario_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrdenCompraUsuario.ItemClick
        Dim x As Tran_Orden_Compra = Tran_Orden_Compra.Instance()
        x.Filtrar_usuario = True
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnTipoAprobador_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoAprobador.ItemClick
        Dim x As New TipoAprobadores
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnGrupoAprobadores_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrupoAprobadores.ItemClick
        Dim x As New GrupoAprobadores
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnStockMRP_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockMRP.ItemClick
        Dim x As New StockMRP
        Util.launchRibbon(Me, x)
    End Sub


    ''' <summary>
    ''' Three values are set before launching. Filtrar_usuario is True, as for the order screen
    ''' above. Tag holds the literal string SolicitudesPorUsuario, and Idmodulo is the Compras
    ''' member of eModulo. All are assigned before the handoff, so the Solicitudes form already has
    ''' them when launchRibbon gets it.
    ''' </summary>
    Private Sub btnSolicitudesUsuario_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSolicitudesUsuario.ItemClick
        Dim x As New Solicitudes
        x.Filtrar_usuario = True
        x.Tag = "SolicitudesPorUsuario"
        x.Idmodulo = SoluPos.BusinessEntities.General.eModulo.Compras
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnAprobacionPPTO_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacionPPTO.ItemClick
        Dim x As New bandejaAprobacionPPTO
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnLugarEntrega_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLugarEntrega.ItemClick
        Dim x As New LugarEntrega
        Util.launchRibbon(Me, x)
    End Sub


    Private Sub btnFamiliaCuentaContable_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFamiliaCuentaContable.ItemClick
        Dim x As New FamiliaCuentas
        Util.launchRibbon(Me, x)
    End Sub

    ''' <summary>
    ''' The parameters editor follows the same modal pattern as btnCambioClave_ItemClick. ShowDialog
    ''' blocks this handler until the dialog closes, and only then is Dispose called.
    ''' </summary>
    Private Sub btnParametros_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametros.ItemClick
        Dim x As New ParametrosComprasEdit
        x.ShowDialog()
        x.Dispose()
    End Sub

    Private Sub btnResumenCompras_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResumenCompras.ItemClick
        Dim x As New ResumenCompras
        ' The summary is modal as well. Once it is closed the form is disposed and control
        ' returns to the ribbon.
        x.ShowDialog()
        x.Dispose()
    End Sub
    ''' <summary>
    ''' Main_Administrador is created here only to call InstallUpdateSyncWithInfo, and this handler
    ''' never shows it with Show or ShowDialog. The handler waits for that call to return, then
    ''' disposes the temporary form straight away.
    ''' </summary>
    Private Sub btnActualizacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizacion.ItemClick
        Dim mainAdmin = New Main_Administrador
        mainAdmin.InstallUpdateSyncWithInfo()
        mainAdmin.Dispose()
    End Sub

	Private Sub btnFirmas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFirmas.ItemClick
		Dim x As New Firmas
		' The same module, eModulo.Compras, is used for Solicitudes in btnSolicitudesUsuario_ItemClick.
		' Each is set on its own.
		x.Idmodulo = SoluPos.BusinessEntities.General.eModulo.Compras
		Util.launchRibbon(Me, x)
    End Sub
    ''' <summary>
    ''' Like most handlers here, this one sets no property on TendenciaPrecios before launch. The
    ''' screen therefore starts in whatever state its constructor leaves it.
    ''' </summary>
    Private Sub btntendencianPrecios_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btntendencianPrecios.ItemClick
        Dim x As New TendenciaPrecios
        Util.launchRibbon(Me, x)
    End Sub
    Private Sub btnAnalisisPPTO_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisPPTO.ItemClick
        Dim x As New AnalisisPPTO
        Util.launchRibbon(Me, x)
    End Sub
    Private Sub btnRankingProveedores_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingProveedores.ItemClick
        Dim x As New RankingProveedor
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnRankingProductos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingProductos.ItemClick
        Dim x As New RankingProductos
        Util.launchRibbon(Me, x)
    End Sub
    Private Sub btnTipoCambio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoCambio.ItemClick
        Dim x As New TipoCambio
        Util.launchRibbon(Me, x)
    End Sub

    ''' <summary>
    ''' Importaciones is launched on its own. The related screens TipoEmbarque, Puerto,
    ''' ConceptosImportaciones and FactorImportacionProveedor each have their own button further
    ''' down and are built independently.
    ''' </summary>
    Private Sub btnImportaciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportaciones.ItemClick
        Dim x As New Importaciones
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnABC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnABC.ItemClick
        Dim x As New ABCCompras
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnDesaprobacionOC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesaprobacionOC.ItemClick
        Dim x As New BandejaDesaprobacionOC
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnSeguimiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeguimiento.ItemClick
        Dim x As New SeguimientoSC
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnConceptosImportacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConceptosImportacion.ItemClick
        Dim x As New ConceptosImportaciones
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnAnalisisEstadoSC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisEstadoSC.ItemClick
        Dim x As New AnalisisEstadosSolicitudes
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnComprasPorFamilia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnComprasPorFamilia.ItemClick
        Dim x As New ComprasPorFamilia
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnCriteriosExportacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCriteriosExportacion.ItemClick
        Dim x As New CriteriosExterior
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnProcesamientoSCOC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesamientoSCOC.ItemClick
        Dim x As New ProcesamientoSCOC
        Util.launchRibbon(Me, x)
    End Sub

    ''' <summary>
    ''' The corporate multiple-approval tray is a different class from bandejaAprobacionMultipleOC,
    ''' which btnAprobacionMultiple_ItemClick opens. Each button builds only its own tray.
    ''' </summary>
    Private Sub btnAprobacionMultipleCorp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacionMultipleCorp.ItemClick
        Dim x As New bandejaAprobacionMultipleOCCorporativa
        Util.launchRibbon(Me, x)
    End Sub

    ''' <summary>
    ''' The names here are easy to confuse. This handler creates AnalisisDistribucionPorOC, while
    ''' btnAnalisisDistribucion_ItemClick below creates AnalisisDistribucionOC, so editing one
    ''' leaves the other untouched.
    ''' </summary>
    Private Sub btnAnalisiDistribucionOC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisiDistribucionOC.ItemClick
        Dim x As New AnalisisDistribucionPorOC
        Util.launchRibbon(Me, x)
    End Sub
    Private Sub btnAnalisisDistribucion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisDistribucion.ItemClick
        Dim x As New AnalisisDistribucionOC
        Util.launchRibbon(Me, x)
    End Sub


    Private Sub btnPackingList_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPackingList.ItemClick
        Dim x As New PackingList
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnProveedorCuentaBanco_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProveedorCuentaBanco.ItemClick
        Dim x As New ProveedorVsCuentaBanco
        Util.launchRibbon(Me, x)
    End Sub

    ''' <summary>
    ''' The button and class names do not line up here. btnImportacionesCerradas opens
    ''' ReporteImportaciones, while btnDetalleImportaciones below opens ReporteImportacionesGeneral.
    ''' </summary>
    Private Sub btnImportacionesCerradas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportacionesCerradas.ItemClick
        Dim x As New ReporteImportaciones
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnDetalleImportaciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetalleImportaciones.ItemClick
        Dim x As New ReporteImportacionesGeneral
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnTipoEmbarque_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoEmbarque.ItemClick
        Dim x As New TipoEmbarque
        Util.launchRibbon(Me, x)
    End Sub

    Private Sub btnPuerto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPuerto.ItemClick
        Dim x As New Puerto
        Util.launchRibbon(Me, x)
    End Sub

    ''' <summary>
    ''' Another ribbon button needs its own WithEvents field on this class and a handler whose
    ''' Handles clause names it. Following this same create-and-launch pattern keeps it consistent
    ''' with the rest.
    ''' </summary>
    Private Sub btnFactorImportacionProveedor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFactorImportacionProveedor.ItemClick
        Dim x As New FactorImportacionProveedor
        Util.launchRibbon(Me, x)
    End Sub
End Class
