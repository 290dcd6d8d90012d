' Sets which ribbon bar items of the Main_Inventarios form the current user can see.
' valida_usuario goes through a fixed list of buttons. For almost every one it asks
' UsuarioBL.EsAccesible whether the user holds the CONSULTAR access type on one ePrograma value,
' and turns True into BarItemVisibility.Always and False into Never. A few items depart from that
' pattern: one also depends on the system credential, one depends on the credential alone, and one
' is hidden unconditionally. The method keeps no state of its own and changes only Visibility
' properties, so the bar items must already exist when it runs, and it can be run again to reapply
' rights.
Imports SoluPos.BusinessEntities.Definiciones
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraGauges.Core.Base

Partial Public Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    ''' <summary>
    ''' No assignment reads another button's state, so the order of the statements does not change
    ''' the result. Running the method again overwrites every Visibility it sets with the current
    ''' answer from EsAccesible. Only CONSULTAR is ever checked. A user with other access types on a
    ''' program but no consult right on it sees that program's button hidden.
    ''' </summary>
    Sub valida_usuario()

        ' IIf evaluates both result arguments and returns Object, so the chosen BarItemVisibility
        ' is converted back to the enum when it is assigned. Both arguments are constants here, so
        ' evaluating both has no side effect. For example, EsAccesible returning True for
        ' ENTRADA_OC gives Always and the button shows. False gives Never, and the item is hidden
        ' rather than shown disabled.
        btnEntradaOC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ENTRADA_OC, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnParteEntrada.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PARTE_ENTRADA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' The If guards the whole assignment, not only the IIf. When CredencialSistema is anything
        ' other than INVENTARIOS, btnGuiaIngreso.Visibility is not touched and keeps whatever
        ' value it already had. It is not forced to Never. Under INVENTARIOS it follows the
        ' GUIA_INGRESO consult right like the other buttons.
        If CredencialSistema = eCredencial.INVENTARIOS Then btnGuiaIngreso.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GUIA_INGRESO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' From here the pattern is uniform again: no credential test, only the consult right on
        ' the program passed to EsAccesible.
        btnGuiaRemision.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GUIA_REMISION, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnSalidaReq.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SALIDA_REQ, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnParteSalida.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PARTE_SALIDA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' The button name and the program name differ in wording in several places. To find which
        ' right governs a button, read the ePrograma argument on its line rather than inferring it
        ' from the button name.
        btnRecepcionarRequerimiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RECEPCIONAR_REQUERIMIENTO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnConsumoMaquinaria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONSUMO_MAQUINARIA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnSolicitud.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SOLICITUD, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Solicitud and AprobacionSolicitudes are separate programs. A user can be allowed to see
        ' the request screen without seeing the approval screen, and the reverse.
        btnAprobacionSolicitudes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.APROBACION_SOLICITUDES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' The analysis and stock report buttons follow. Each of these has its own ePrograma value,
        ' so granting the consult right on one shows only that button.
        btnAnalisisMovimiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANALISIS_MOVIMIENTO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAnalisisStock.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANALISIS_STOCK, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Stock by date (STOCK_X_FECHA) and plain stock (STOCK) are independent rights, and so is
        ' each costed variant set further down.
        btnStockFecha.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.STOCK_X_FECHA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnStock.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.STOCK, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' BINDCARD governs only this button. The costed bind card button is tied to
        ' BINDCARD_COSTOS instead, so the two are granted separately.
        btnBindCard.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BINDCARD, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' KARDEX covers only the plain kardex button. KARDEX_COSTOS and V_KARDEX_COSTOS, checked
        ' further down, govern the costed kardex and the warehouse kardex buttons.
        btnKardexProducto.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.KARDEX, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTomaInventario.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TOMA_INVENTARIO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Opening the initial inventory and the initial inventory itself are checked against two
        ' different programs, so either button can appear without the other.
        btnAperturaInventarioInicial.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.APERTURA_INVENTARIO_INICIAL, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnInventarioInicial.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.INVENTARIO_INICIAL, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnRecepcionParteSalida is governed by CREACION_RECEPCION_PARTE_SALIDA, a program whose
        ' name differs from the button's.
        btnRecepcionParteSalida.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CREACION_RECEPCION_PARTE_SALIDA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)


        ' The three separation buttons use three distinct rights: SEPARACIONES,
        ' ANALISIS_SEPARACION and LIQUIDACION_SEPARACIONES.
        btnSeparaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SEPARACIONES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAnalisisSeparaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANALISIS_SEPARACION, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnLiquidacionSeparaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.LIQUIDACION_SEPARACIONES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' btnBandejaAprobacion is governed by BANDEJA_GUIAS_PARTE. When searching for where this
        ' button's right is defined, search for that enum value, not for the button name.
        btnBandejaAprobacion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BANDEJA_GUIAS_PARTE, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnOrdenCompra.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ORDEN_COMPRA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Automatic guide generation, bulk printing, label printing and stock recalculation each
        ' have their own program value. Hiding one does not hide the others.
        btnGuiasAutomaticas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GENERAR_GUIAS_AUTOMATICAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnImpresionMasiva.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.IMPRESION_MASIVA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnImpresionEtiquetas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.IMPRESION_ETIQUETAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Hiding btnRecalcularStocks here affects only its visibility. Whatever the button
        ' triggers is not gated by this method beyond hiding it.
        btnRecalcularStocks.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RECALCULAR_STOCKS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' Master data buttons start here: suppliers, warehouses, movement types, limits, products,
        ' brands, families, carriers, units and accounts. Each is a one-to-one mapping to a
        ' program.
        btnProveedor.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROVEEDOR, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAlmacenes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ALMACEN, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnMovimientoAlmacenes is governed by TIPO_MOV_DOCUMENTO, a program whose name differs
        ' from the button's.
        btnMovimientoAlmacenes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TIPO_MOV_DOCUMENTO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTopes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TOPES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' The products button maps to CATALOGO_PRODUCTOS.
        btnProductos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CATALOGO_PRODUCTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnMarcas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MARCA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnFamilia.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FAMILIA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTransportista.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRANSPORTISTA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnUnidadMedida.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.UNIDAD_MEDIDA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnCuentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CUENTAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' PARAMETROS governs only btnParametros. The other parameter-related buttons further down
        ' each use a different program value.
        btnParametros.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PARAMETROS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' Costed report buttons follow. Each costed report is separate from its uncosted
        ' counterpart above, so a user can see stock without costs but not stock with costs.
        btnStockCostos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.STOCK_COSTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnStockFechaCostos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.STOCK_X_FECHA_COSTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnKardexProductoCostos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.KARDEX_COSTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' A mixed group of catalog, search, staff, machinery, dispatch, cancellation, printer,
        ' exchange rate and reception buttons follows. All of them use the same single-program
        ' consult test.
        btnFichaTecnicaTelas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FICHA_TECNICA_TELA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnCaracteristicas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CARACTERISTICAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnFirmas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FIRMAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnBusquedaAvanzada.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BUSQUEDA_AVANZADA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTrabajadores.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRABAJADORES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTransformaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRANSFORMACIONES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnSkuClientes maps to SKU_CLIENTE, singular in the enum.
        btnSkuClientes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SKU_CLIENTE, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnMaquinaria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAQUINARIA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnPrepararDespacho.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PREPARAR_DESPACHO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Bulk cancellation (ANULACION_MASIVA) and generating cancelled documents
        ' (GENERAR_ANULADOS) are separate rights.
        btnAnulacionMasiva.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANULACION_MASIVA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnGenerarAnulados.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GENERAR_ANULADOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnImpresoras.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.IMPRESORAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnConsumoPartidas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONSUMO_PARTIDAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnDetalleMovimientos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.DETALLE_MOVIMIENTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' The exchange rate button is governed by TIPO_CAMBIO.
        btnTipoCambio.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TIPO_CAMBIO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnRecepcionDespachos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RECEPCION_DESPACHOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)


        ' Costing and accounting report buttons: costed bind card, inventory in units, valued
        ' inventory, warehouse kardex and accounting line.
        btnBindCardCostos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BINDCARD_COSTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnInventarioUnidades.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.INVENTARIO_UNIDADES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnInventarioValorizado.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.INVENTARIO_VALORIZADO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnKardexAlmacen is tied to V_KARDEX_COSTOS, not to KARDEX or KARDEX_COSTOS, so it
        ' follows its own right.
        btnKardexAlmacen.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.V_KARDEX_COSTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnLineaContable.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.LINEA_CONTABLE, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' User requests and cost of sales are checked against SOLICITUDES_USUARIO and
        ' COSTO_VENTAS.
        btnSolicitudesUsuario.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SOLICITUDES_USUARIO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnCostoVenta.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.COSTO_VENTAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' This button depends only on the credential, with no EsAccesible check. SYLELIX and
        ' ADMIN always see it and every other credential never does, whatever rights the user
        ' holds. Or evaluates both comparisons, which has no side effect for plain equality tests.
        ' The single-line If...Else continues onto the next line after Or.
        If CredencialSistema = eCredencial.SYLELIX Or
        CredencialSistema = eCredencial.ADMIN Then btnImportacionNathan.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Else btnImportacionNathan.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' btnGuiaCorporativas is governed by GUIA_TIENDAS, a program whose name differs from the
        ' button's.
        btnGuiaCorporativas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GUIA_TIENDAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' This item is set to Never with no condition, so no right or credential can make it
        ' visible through this method. Each run hides it again, even if other code showed it
        ' earlier.
        btnRequerimiento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' btnRequerimientoTela and btnAnalisisRQ below both read REQUERIMIENTO_TELAS. Granting or
        ' revoking that one right shows or hides both buttons together.
        btnRequerimientoTela.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REQUERIMIENTO_TELAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAnalisisRQ.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REQUERIMIENTO_TELAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' Transfers and transfer analysis use two distinct programs, TRANSFERENCIAS and
        ' ANALISIS_TRANSFERENCIAS, so they can be granted apart.
        btnTransferencias.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRANSFERENCIAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAnalisisTRF.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANALISIS_TRANSFERENCIAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' Replenishment buttons follow. Each maps to one REPO_ value of ePrograma: local color,
        ' template curves, local cubing, parameter import, parameter listing and the process
        ' itself.
        btnReposicionesLocalColor.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REPO_LOCAL_COLOR, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnReposicionesPlantillaCurvas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REPO_PLANTILLA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnReposicionesCubicajeLocal.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REPO_CUBICAJE, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnImportar_Parametros is governed by REPO_IMPORTAR and btnListarParametros by
        ' REPO_LISTAR. Neither depends on PARAMETROS.
        btnImportar_Parametros.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REPO_IMPORTAR, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnListarParametros.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REPO_LISTAR, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnReposicionesLocal is governed by REPO_PROCESO.
        btnReposicionesLocal.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REPO_PROCESO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' Fabric transfers and supply transfers use separate programs, TRANSFERENCIAS_TELAS and
        ' TRAMSFERENCIAS_ENV; the second name is spelled as it is in the enum.
        btnTransferenciasTelas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRANSFERENCIAS_TELAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTransferenciasSuministros.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAMSFERENCIAS_ENV, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Pre-distributed transfers awaiting approval are checked against TRFPREDIST_A_APROBAR.
        btnTRFPredistPorAprobar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRFPREDIST_A_APROBAR, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnInterfaces is governed by INTERFAZ_DE_VENTAS.
        btnInterfaces.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.INTERFAZ_DE_VENTAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnCanal.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CANAL, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnParametroMax.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PARAMETROS_MAXIMOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnAnalisisVentas reads ANAISIS_VENTAS, spelled as it is in the enum. Renaming the enum
        ' member would require changing this line too.
        btnAnalisisVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANAISIS_VENTAS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnParametroTiendaLinea.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PARAMETROS_REPOSICION_TIENDALINEA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' CALCULO_SOQ controls this button and btnAnalisisDetallado further down. One grant shows
        ' both, and one revocation hides both.
        btnCalculoSOQ.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CALCULO_SOQ, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnMaestroRutas is governed by ASIGNACION_RUTA.
        btnMaestroRutas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ASIGNACION_RUTA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnMaestroRepo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAESTRO_REPO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTrfParametros.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRANSFERENCIA_PARAMETROS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnAnalisisDetallado reuses CALCULO_SOQ rather than a program of its own, so its
        ' visibility always matches btnCalculoSOQ.
        btnAnalisisDetallado.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CALCULO_SOQ, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' Balance and movement check reports follow: final versus initial balance by warehouse and
        ' overall, invalid movements, zero-balance movements, unit cost variation, cost adjustment
        ' codes and inconsistent transfers.
        btnSFVsSIPorAlmacen.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SFVSSI_PORALMACEN, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnSFvsSI.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SFVSSI, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnMovNoValidos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MOVIMIENTOS_NO_VALIDOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnMovimientosSaldoCero.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MOVIMIENTOS_SALDO_CERO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnVariacionCostoUnit.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.VARIACION_COSTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnCodigoAjusteCosto.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CODIGO_AJUSTE_COSTOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTransferenciasInconsistentes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRANSFERENCIAS_INCONSISTENTES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Transfers between warehouses, inventory cut-off, RPL and balance cross-check each use
        ' their own program value.
        btnTransferenciaAlmacenes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRANSFERENCIA_ENTRE_ALMACENES, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnCorteInventario.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CORTE_INVENTARIO, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnRPL.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RPL, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' CRUCE_SALDOS governs this button and btnNivelStockTienda two lines below.
        btnCruceSaldos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CRUCE_SALDOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' btnNivelStockTienda reuses CRUCE_SALDOS, so a user who can see the balance cross-check
        ' also sees the store stock level button, and no one sees one without the other.
        btnNivelStockTienda.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CRUCE_SALDOS, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' btnKpis and btnKPIs2 both read REPO_KPIs, so they are always shown or hidden together.
        btnKpis.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REPO_KPIs, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnKPIs2.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.REPO_KPIs, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' Warehouse privileges and zones are checked against PRIVILEGIO_ALMACEN and ZONA.
        btnPrivilegiosAlmacenes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PRIVILEGIO_ALMACEN, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnZona.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ZONA, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)


        ' The last assignment follows the same single-program pattern with DEVOLUCION_CD. Once the
        ' method ends, every button it names has a Visibility set by this run, except
        ' btnGuiaIngreso when the credential is not INVENTARIOS.
        btnDevolucionCD.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.DEVOLUCION_CD, eTipoAcceso.CONSULTAR), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
    End Sub

End Class
