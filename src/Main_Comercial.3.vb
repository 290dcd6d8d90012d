' Shows or hides each ribbon command on the commercial main form according to the current user's
' permissions. The single method asks UsuarioBL.EsAccesible, once per item, whether the user has
' the TienePermisos access level for a given ePrograma entry, and maps the answer to a DevExpress
' BarItemVisibility value. The items are independent of each other, so their order only groups
' them by ribbon area. The method relies on the ribbon items already existing on the form, and its
' last steps override the permission scheme for the planning area.
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities.General
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports System.Data.SqlClient
Imports SoluPos.BusinessEntities.Reportes
Imports DevExpress.XtraBars.Ribbon
Imports SoluPos.BusinessEntities.Sistema
Imports SoluPos.BusinessEntities.Definiciones

Partial Public Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each line follows the same pattern: True from EsAccesible gives BarItemVisibility.Always and
    ''' False gives BarItemVisibility.Never. For example, a user without POS_VentasNuevaFactura gets
    ''' Never for btnFactura, so that button is hidden at run time. IIf returns Object, so each
    ''' result is converted implicitly into the Visibility property. Both branches are constants, so
    ''' IIf evaluating both of them has no side effects. Calling the method again re-reads every
    ''' permission and can restore items hidden earlier.
    ''' </summary>
    Public Sub valida_usuario()
        ' Sales document commands run from here through the consignment settlement item. Each one
        ' has its own ePrograma entry, so granting one document type does not expose the others.
        btnRegistroVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaVenta, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnFactura.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaFactura, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnBoleta.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaBoleta, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnNotaCredito.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaNotaCredito, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnNotaDebito.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaNotaDebito, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnNotaVenta.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaNotaVenta, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnCotizaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaCotizacion, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnGuiasRemision.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaGuiaRemision, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnConsignaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_NuevaConsignacionPV, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnLiquidarConsignaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_LiquidarConsignacionPV, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)

        ' Order, perception, bill-of-exchange, approval, gift card and corporate sale commands.
        ' GCCorporativo is checked in the same way as the buttons, even though its name does not
        ' follow the btn prefix.
        btnPedidos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_NuevoPedido, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnPercepciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaPercepcion, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnLetras.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaLetra, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnAprobacionPedidos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_PedidosAprobacion, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnGiftCard.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaGiftCardComercial, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        GCCorporativo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_NuevaVentaCorporativo, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)

        ' Analysis and ranking reports use the BI_ entries. The last item in this group instead
        ' uses a Reporte_ entry, so its permission is granted separately from the BI set.
        btnVentasEfectivo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_VentasEfectivo, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnAnalisisVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_VentasAnalisisVentas, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnVentasVendedor.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_VentasVendedor, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnRankingProducto.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_RankingProducto, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnRankingCliente.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_RankingCliente, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnPuntosVencidos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_PuntosVencidos, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnAnalisisPuntos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_AnalisisPuntos, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnEvaluacionClientes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_EvaluacionClientes, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnAnalisisPedido.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_AnalisisPedidos, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnRPTVentaMayorista.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Reporte_CDRVentasMayoritas, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)

        ' Master data and parameter maintenance commands, from document series through branches,
        ' each checked against its own program entry.
        btnSerieDocumento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoSerieDocumento, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnProductos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ProductosNuevoProducto, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnClienes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoCliente, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnListaPrecios.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ProductosPreciosLista, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnTipoPrecio.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ProductosPreciosListaTipoPrecio, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnTipoCambio.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoTipoCambio, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnVendedores.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoVendedor, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnFormaPagoComercial.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoFormaPagoComercial, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        ' This item is checked against POS_ParametrosNuevoFormaPagoComercial, the same entry as
        ' the line above. Both payment-method buttons therefore always appear or disappear
        ' together.
        btnFormaPago.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoFormaPagoComercial, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnCajas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoCaja, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnCanales.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoCanal, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnCajaRegistradora.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoEstacionTrabajo, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        ' The three points-program items have separate entries for cards, card types and points
        ' parameters, so a user can be granted one without the others.
        btnTarjetaPuntos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_Puntos_Tarjetas, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnTipoTarjetas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_Puntos_TipoTarjetas, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnParametrosPuntos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_Parametros_Puntos, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnDescuentosPreferenciales.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ClienteDescuentoPreferencial, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnSucursales.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ParametrosNuevoSucursal, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)

        ' This line and the next are both governed by Intergrado_Ripley_Parametros. Whoever can
        ' see the parameters item also sees the settlement item.
        btnParametros.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Intergrado_Ripley_Parametros, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnLiquidacionRipley.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Intergrado_Ripley_Parametros, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        ' Order import is checked separately from the integration entry above, under
        ' POS_ImportarPedidos_Clientes.
        btnImportarPedidos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_ImportarPedidos_Clientes, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)

        ' Billing of orders and dispatch guides against orders each have their own entry. They are
        ' independent of the plain order and guide permissions checked earlier.
        btnFacturarPedidos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasFacturarPedidos, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnGuiasContraPedido.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasNuevaGuiaRemisionContraPedido, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnConbilizarVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BI_ConbinarVentas, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        ' This line and the next both use POS_VentasCerrarCaja. The cash-closing tray and bulk
        ' document generation are therefore granted or denied as a pair.
        btnBandejaCierreCaja.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasCerrarCaja, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnGenerarDocMasivos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.POS_VentasCerrarCaja, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        ' This line and the next share Mantenimiento_FidelizacionBenefit_FormasPago, so both items
        ' follow the same permission.
        btnMillasBenefit.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Mantenimiento_FidelizacionBenefit_FormasPago, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)
        btnFormasPago.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Mantenimiento_FidelizacionBenefit_FormasPago, eTipoAcceso.TienePermisos), BarItemVisibility.Always, BarItemVisibility.Never)

        ' No permission is consulted from here on. rpPlaneamiento is hidden for every user, and
        ' btnBA is set to Always for every user. A change here affects all users regardless of
        ' their access rights. rpPlaneamiento is set through Visible rather than Visibility,
        ' unlike the bar items above.
        rpPlaneamiento.Visible = False
        'Planeamiento
        btnBA.Visibility = BarItemVisibility.Always

    End Sub

End Class
