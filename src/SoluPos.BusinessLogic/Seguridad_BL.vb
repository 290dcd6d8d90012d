''' <summary>
''' The programs that the access rebuild registers in erp_programas: each Sub registers the program
''' named as itself, with the module its name ends with (none when it ends with no module).
''' </summary>
Public Class Seguridad_BL

    ''' <summary>
    ''' The seven Academia programs pass 'Academia' with a capital A, the same text their names end
    ''' with. Each Sub here is one independent insert through Registrar, so the Subs can be called
    ''' in any order and any number of times: the first call for a name adds its row, and later
    ''' calls find that row and add nothing. The stored programa is the string literal, not the
    ''' Sub's own name, so renaming a Sub leaves the stored name as it was unless the literal
    ''' changes with it.
    ''' </summary>
    Public Shared Sub Con_Analisis_Membresia_Asistencia_Academia()
        Registrar("Con_Analisis_Membresia_Asistencia_Academia", "Academia")
    End Sub
    Public Shared Sub Con_Analisis_Membresia_Forma_Pago_Academia()
        Registrar("Con_Analisis_Membresia_Forma_Pago_Academia", "Academia")
    End Sub
    Public Shared Sub Man_Feriado_Academia()
        Registrar("Man_Feriado_Academia", "Academia")
    End Sub
    Public Shared Sub Man_Admision_Academia()
        Registrar("Man_Admision_Academia", "Academia")
    End Sub
    Public Shared Sub Tran_Matricula_Curso_Academia()
        Registrar("Tran_Matricula_Curso_Academia", "Academia")
    End Sub
    Public Shared Sub Tran_Membresia_Academia()
        Registrar("Tran_Membresia_Academia", "Academia")
    End Sub
    Public Shared Sub Tran_Membresia_Asistencia_Academia()
        Registrar("Tran_Membresia_Asistencia_Academia", "Academia")
    End Sub
    ''' <summary>
    ''' The Administrador programs from here pass 'Administrador', again in the same case as the end
    ''' of the name. These calls never bring existing rows into line: if erp_programas already holds
    ''' Man_Estado_Administrador under another module, Registrar's check on programa alone finds
    ''' that row and leaves its module in place.
    ''' </summary>
    Public Shared Sub Man_Estado_Administrador()
        Registrar("Man_Estado_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Erp_Grupo_Administrador()
        Registrar("Man_Erp_Grupo_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Erp_Acceso_Grupo_Administrador()
        Registrar("Man_Erp_Acceso_Grupo_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Parametro_Administrador()
        Registrar("Man_Parametro_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Empresa_Administrador()
        Registrar("Man_Empresa_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Documento_Administrador()
        Registrar("Man_Documento_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Tipo_Identidad_Administrador()
        Registrar("Man_Tipo_Identidad_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Centro_Costo_Cabecera_Administrador()
        Registrar("Man_Centro_Costo_Cabecera_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Centro_Costo_Empresa_Administrador()
        Registrar("Man_Centro_Costo_Empresa_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_SRI_Autorizacion_Administrador()
        Registrar("Man_SRI_Autorizacion_Administrador", "Administrador")
    End Sub
    Public Shared Sub Man_Plantilla_Administrador()
        Registrar("Man_Plantilla_Administrador", "Administrador")
    End Sub
    ''' <summary>
    ''' afiliadosComercial ends with Comercial but has no underscore before it and passes no module,
    ''' so its row gets a NULL modulo. It is a different programa from afiliados_comercial further
    ''' down, which passes 'comercial'. Both names get rows of their own because the existence check
    ''' compares the whole name.
    ''' </summary>
    Public Shared Sub afiliadosComercial()
        Registrar("afiliadosComercial")
    End Sub
    ''' <summary>
    ''' These four pass 'comercial' in lower case, as their names end. modulo holds whatever literal
    ''' each call passes, so an equality filter on modulo treats 'comercial' and 'Comercial' as two
    ''' values. Every call in this class that passes a comercial module uses the lower-case form.
    ''' </summary>
    Public Shared Sub liquidacionRipley_comercial()
        Registrar("liquidacionRipley_comercial", "comercial")
    End Sub
    Public Shared Sub ImportarPedidoRipley_comercial()
        Registrar("ImportarPedidoRipley_comercial", "comercial")
    End Sub
    Public Shared Sub pedidos_comercial()
        Registrar("pedidos_comercial", "comercial")
    End Sub
    Public Shared Sub formaPagoPos_comercial()
        Registrar("formaPagoPos_comercial", "comercial")
    End Sub
    ''' <summary>
    ''' The four BA programs end in BA with no underscore and pass no module, so their rows get NULL
    ''' in modulo. The same holds for the purchasing names from solicitud to analisisCompras below.
    ''' </summary>
    Public Shared Sub PlaneamientoBA()
        Registrar("PlaneamientoBA")
    End Sub
    Public Shared Sub PlannerBA()
        Registrar("PlannerBA")
    End Sub
    Public Shared Sub CostoBA()
        Registrar("CostoBA")
    End Sub
    Public Shared Sub BrandManagerBA()
        Registrar("BrandManagerBA")
    End Sub
    Public Shared Sub solicitud()
        Registrar("solicitud")
    End Sub
    Public Shared Sub solicitudPorUsuario()
        Registrar("solicitudPorUsuario")
    End Sub
    Public Shared Sub solicitudMRP()
        Registrar("solicitudMRP")
    End Sub
    ''' <summary>
    ''' aprobacionSolicitudes has no module and is a separate programa from
    ''' aprobacionSolicitudes_inventarios, which passes 'inventarios'. aprobacionOrdenCompra here
    ''' and aprobacionOrdenCompra_inventarios form another such pair. Running both Subs of a pair
    ''' inserts both rows, one with a NULL modulo and one with 'inventarios'.
    ''' </summary>
    Public Shared Sub aprobacionSolicitudes()
        Registrar("aprobacionSolicitudes")
    End Sub
    Public Shared Sub recepcionSolicitudes()
        Registrar("recepcionSolicitudes")
    End Sub
    Public Shared Sub proformas()
        Registrar("proformas")
    End Sub
    Public Shared Sub compraDirecta()
        Registrar("compraDirecta")
    End Sub
    Public Shared Sub aprobacionOrdenCompra()
        Registrar("aprobacionOrdenCompra")
    End Sub
    Public Shared Sub ordenCompra()
        Registrar("ordenCompra")
    End Sub
    Public Shared Sub AcuerdosProveedor()
        Registrar("AcuerdosProveedor")
    End Sub
    Public Shared Sub historialPrecios()
        Registrar("historialPrecios")
    End Sub
    Public Shared Sub analisisCompras()
        Registrar("analisisCompras")
    End Sub
    ''' <summary>
    ''' The compras programs from here pass 'compras' in lower case. Several share a first part with
    ''' programs of other modules, for example proveedores_compras, proveedores_inventarios and
    ''' Proveedores_posOnline. Each full name is its own programa, so running all three Subs gives
    ''' three rows with three different modules.
    ''' </summary>
    Public Shared Sub proveedores_compras()
        Registrar("proveedores_compras", "compras")
    End Sub
    Public Shared Sub almacenes_compras()
        Registrar("almacenes_compras", "compras")
    End Sub
    Public Shared Sub movimientosAlmacenes_compras()
        Registrar("movimientosAlmacenes_compras", "compras")
    End Sub
    Public Shared Sub formaPago_compras()
        Registrar("formaPago_compras", "compras")
    End Sub
    Public Shared Sub productos_compras()
        Registrar("productos_compras", "compras")
    End Sub
    Public Shared Sub marcas_compras()
        Registrar("marcas_compras", "compras")
    End Sub
    Public Shared Sub familiaProductos_compras()
        Registrar("familiaProductos_compras", "compras")
    End Sub
    Public Shared Sub unidadMedida_compras()
        Registrar("unidadMedida_compras", "compras")
    End Sub
    Public Shared Sub areaTrabajo_compras()
        Registrar("areaTrabajo_compras", "compras")
    End Sub
    ''' <summary>
    ''' The approval and delivery programs from here to lugaresEntrega pass no module, so each gets
    ''' a NULL modulo, whatever words its name contains.
    ''' </summary>
    Public Shared Sub ordenCompraPorUsuario()
        Registrar("ordenCompraPorUsuario")
    End Sub
    Public Shared Sub aprobacionOrdenCompraMultriple()
        Registrar("aprobacionOrdenCompraMultriple")
    End Sub
    Public Shared Sub gruposAprobaciones()
        Registrar("gruposAprobaciones")
    End Sub
    Public Shared Sub aprobacionOrdenCompraPPTO()
        Registrar("aprobacionOrdenCompraPPTO")
    End Sub
    Public Shared Sub aprobacionAcuerdo()
        Registrar("aprobacionAcuerdo")
    End Sub
    Public Shared Sub gruposAprobadores()
        Registrar("gruposAprobadores")
    End Sub
    Public Shared Sub lugaresEntrega()
        Registrar("lugaresEntrega")
    End Sub
    ''' <summary>
    ''' The compras list resumes here with 'compras' and runs to ProcesamientoSCOC_compras. The case
    ''' of each name's first part (tendenciaPrecios, ABCCompras, ConceptoImportaciones) has no
    ''' effect on the module, which is always the lower-case 'compras'.
    ''' </summary>
    Public Shared Sub familiaCuentaContable_compras()
        Registrar("familiaCuentaContable_compras", "compras")
    End Sub
    Public Shared Sub parametros_compras()
        Registrar("parametros_compras", "compras")
    End Sub
    Public Shared Sub tendenciaPrecios_compras()
        Registrar("tendenciaPrecios_compras", "compras")
    End Sub
    Public Shared Sub resumenCompras_compras()
        Registrar("resumenCompras_compras", "compras")
    End Sub
    Public Shared Sub firmas_compras()
        Registrar("firmas_compras", "compras")
    End Sub
    Public Shared Sub rankingProveedor_compras()
        Registrar("rankingProveedor_compras", "compras")
    End Sub
    Public Shared Sub rankingProductos_compras()
        Registrar("rankingProductos_compras", "compras")
    End Sub
    Public Shared Sub tipoCambio_compras()
        Registrar("tipoCambio_compras", "compras")
    End Sub
    Public Shared Sub ABCCompras_compras()
        Registrar("ABCCompras_compras", "compras")
    End Sub
    Public Shared Sub importaciones_compras()
        Registrar("importaciones_compras", "compras")
    End Sub
    Public Shared Sub desAprobacionOC_compras()
        Registrar("desAprobacionOC_compras", "compras")
    End Sub
    Public Shared Sub seguimientoSC_compras()
        Registrar("seguimientoSC_compras", "compras")
    End Sub
    Public Shared Sub ConceptoImportaciones_compras()
        Registrar("ConceptoImportaciones_compras", "compras")
    End Sub
    Public Shared Sub ComprasPorFamilia_compras()
        Registrar("ComprasPorFamilia_compras", "compras")
    End Sub
    Public Shared Sub ProcesamientoSCOC_compras()
        Registrar("ProcesamientoSCOC_compras", "compras")
    End Sub
    ''' <summary>
    ''' From DistribucionUnidades to OC_PackingList no module is passed.
    ''' Compras_Importaciones_Cerradas and Compras_Detalle_Importaciones start with Compras rather
    ''' than ending with it, so they also get a NULL modulo.
    ''' </summary>
    Public Shared Sub DistribucionUnidades()
        Registrar("DistribucionUnidades")
    End Sub
    Public Shared Sub Compras_Importaciones_Cerradas()
        Registrar("Compras_Importaciones_Cerradas")
    End Sub
    Public Shared Sub Compras_Detalle_Importaciones()
        Registrar("Compras_Detalle_Importaciones")
    End Sub
    Public Shared Sub Edicion_Rapida_OC()
        Registrar("Edicion_Rapida_OC")
    End Sub
    Public Shared Sub OC_PackingList()
        Registrar("OC_PackingList")
    End Sub
    ''' <summary>
    ''' The inventarios block runs from here to TransferenciaAlmacenes_inventarios, each call
    ''' passing 'inventarios' in lower case. The NOT EXISTS check in Registrar is what lets the
    ''' whole list run again after new entries are added: only the new names insert rows, and rows
    ''' for the older names stay as they are. If one insert fails, Ejecutar's exception reaches
    ''' whoever is running the list, and the rows already inserted by earlier calls remain.
    ''' </summary>
    Public Shared Sub entradaConOC_inventarios()
        Registrar("entradaConOC_inventarios", "inventarios")
    End Sub
    Public Shared Sub parteEntrada_inventarios()
        Registrar("parteEntrada_inventarios", "inventarios")
    End Sub
    Public Shared Sub guiaIngreso_inventarios()
        Registrar("guiaIngreso_inventarios", "inventarios")
    End Sub
    Public Shared Sub guiaRemision_inventarios()
        Registrar("guiaRemision_inventarios", "inventarios")
    End Sub
    Public Shared Sub salidaConRequerimiento_inventarios()
        Registrar("salidaConRequerimiento_inventarios", "inventarios")
    End Sub
    Public Shared Sub parteSalida_inventarios()
        Registrar("parteSalida_inventarios", "inventarios")
    End Sub
    Public Shared Sub recepcionRequemientos_inventarios()
        Registrar("recepcionRequemientos_inventarios", "inventarios")
    End Sub
    Public Shared Sub consumoMaquinaria_inventarios()
        Registrar("consumoMaquinaria_inventarios", "inventarios")
    End Sub
    Public Shared Sub devoluciones_inventarios()
        Registrar("devoluciones_inventarios", "inventarios")
    End Sub
    Public Shared Sub solicitudes_inventarios()
        Registrar("solicitudes_inventarios", "inventarios")
    End Sub
    Public Shared Sub aprobacionSolicitudes_inventarios()
        Registrar("aprobacionSolicitudes_inventarios", "inventarios")
    End Sub
    Public Shared Sub analisisMovimientos_inventarios()
        Registrar("analisisMovimientos_inventarios", "inventarios")
    End Sub
    Public Shared Sub analisisStock_inventarios()
        Registrar("analisisStock_inventarios", "inventarios")
    End Sub
    Public Shared Sub stockSucursales_inventarios()
        Registrar("stockSucursales_inventarios", "inventarios")
    End Sub
    Public Shared Sub stock_inventarios()
        Registrar("stock_inventarios", "inventarios")
    End Sub
    Public Shared Sub stockALaFecha_inventarios()
        Registrar("stockALaFecha_inventarios", "inventarios")
    End Sub
    Public Shared Sub bindCard_inventarios()
        Registrar("bindCard_inventarios", "inventarios")
    End Sub
    Public Shared Sub kardexProducto_inventarios()
        Registrar("kardexProducto_inventarios", "inventarios")
    End Sub
    Public Shared Sub tomaInventario_inventarios()
        Registrar("tomaInventario_inventarios", "inventarios")
    End Sub
    Public Shared Sub aperturaInvetarioInicial_inventarios()
        Registrar("aperturaInvetarioInicial_inventarios", "inventarios")
    End Sub
    Public Shared Sub inventarioInicial_inventarios()
        Registrar("inventarioInicial_inventarios", "inventarios")
    End Sub
    Public Shared Sub requerimientos_inventarios()
        Registrar("requerimientos_inventarios", "inventarios")
    End Sub
    Public Shared Sub recepcionParteSalida_inventarios()
        Registrar("recepcionParteSalida_inventarios", "inventarios")
    End Sub
    Public Shared Sub separaciones_inventarios()
        Registrar("separaciones_inventarios", "inventarios")
    End Sub
    Public Shared Sub analisisSeparacion_inventarios()
        Registrar("analisisSeparacion_inventarios", "inventarios")
    End Sub
    ''' <summary>
    ''' aprobacionOrdenCompra_inventarios and ordenCompra_inventarios repeat purchasing names with
    ''' an _inventarios ending. The whole name differs from aprobacionOrdenCompra and ordenCompra
    ''' above, so each gets its own row: this one with module 'inventarios', and those with NULL.
    ''' </summary>
    Public Shared Sub aprobacionOrdenCompra_inventarios()
        Registrar("aprobacionOrdenCompra_inventarios", "inventarios")
    End Sub
    Public Shared Sub ordenCompra_inventarios()
        Registrar("ordenCompra_inventarios", "inventarios")
    End Sub
    Public Shared Sub guiasAutomaticas_inventarios()
        Registrar("guiasAutomaticas_inventarios", "inventarios")
    End Sub
    Public Shared Sub impresionMasiva_inventarios()
        Registrar("impresionMasiva_inventarios", "inventarios")
    End Sub
    Public Shared Sub impresionEtiquetas_inventarios()
        Registrar("impresionEtiquetas_inventarios", "inventarios")
    End Sub
    ''' <summary>
    ''' Calling this Sub recalculates no stock. Like every Sub here, it only makes sure that an
    ''' erp_programas row named recalcularStock_inventarios exists.
    ''' </summary>
    Public Shared Sub recalcularStock_inventarios()
        Registrar("recalcularStock_inventarios", "inventarios")
    End Sub
    Public Shared Sub proveedores_inventarios()
        Registrar("proveedores_inventarios", "inventarios")
    End Sub
    Public Shared Sub almacenes_inventarios()
        Registrar("almacenes_inventarios", "inventarios")
    End Sub
    Public Shared Sub movimientoAlmacenes_inventarios()
        Registrar("movimientoAlmacenes_inventarios", "inventarios")
    End Sub
    Public Shared Sub minimosMaximos_inventarios()
        Registrar("minimosMaximos_inventarios", "inventarios")
    End Sub
    Public Shared Sub productos_inventarios()
        Registrar("productos_inventarios", "inventarios")
    End Sub
    Public Shared Sub marcas_inventarios()
        Registrar("marcas_inventarios", "inventarios")
    End Sub
    Public Shared Sub familiaProductos_inventarios()
        Registrar("familiaProductos_inventarios", "inventarios")
    End Sub
    Public Shared Sub transportistas_inventarios()
        Registrar("transportistas_inventarios", "inventarios")
    End Sub
    Public Shared Sub unidadMedida_inventarios()
        Registrar("unidadMedida_inventarios", "inventarios")
    End Sub
    Public Shared Sub familiaCuentaContable_inventarios()
        Registrar("familiaCuentaContable_inventarios", "inventarios")
    End Sub
    Public Shared Sub parametros_inventarios()
        Registrar("parametros_inventarios", "inventarios")
    End Sub
    Public Shared Sub liquidacionSeparaciones_inventarios()
        Registrar("liquidacionSeparaciones_inventarios", "inventarios")
    End Sub
    ''' <summary>
    ''' The Costos names (stockALaFechaCostos, kardexProductoCostos, stockCostos) are programs
    ''' distinct from stockALaFecha_inventarios, kardexProducto_inventarios and stock_inventarios.
    ''' The check compares whole names with equality, so a name that contains another name is still
    ''' a new one.
    ''' </summary>
    Public Shared Sub stockALaFechaCostos_inventarios()
        Registrar("stockALaFechaCostos_inventarios", "inventarios")
    End Sub
    Public Shared Sub kardexProductoCostos_inventarios()
        Registrar("kardexProductoCostos_inventarios", "inventarios")
    End Sub
    Public Shared Sub stockCostos_inventarios()
        Registrar("stockCostos_inventarios", "inventarios")
    End Sub
    Public Shared Sub fichaTecnicaTelas_inventarios()
        Registrar("fichaTecnicaTelas_inventarios", "inventarios")
    End Sub
    Public Shared Sub caracteristicas_inventarios()
        Registrar("caracteristicas_inventarios", "inventarios")
    End Sub
    Public Shared Sub firmas_inventarios()
        Registrar("firmas_inventarios", "inventarios")
    End Sub
    Public Shared Sub busquedaAvanzada_inventarios()
        Registrar("busquedaAvanzada_inventarios", "inventarios")
    End Sub
    Public Shared Sub trabajadores_inventarios()
        Registrar("trabajadores_inventarios", "inventarios")
    End Sub
    Public Shared Sub transformaciones_inventarios()
        Registrar("transformaciones_inventarios", "inventarios")
    End Sub
    Public Shared Sub skuClientes_inventarios()
        Registrar("skuClientes_inventarios", "inventarios")
    End Sub
    Public Shared Sub maquinarias_inventarios()
        Registrar("maquinarias_inventarios", "inventarios")
    End Sub
    Public Shared Sub solicitudesPorUsuario_inventarios()
        Registrar("solicitudesPorUsuario_inventarios", "inventarios")
    End Sub
    Public Shared Sub preparaDespacho_inventarios()
        Registrar("preparaDespacho_inventarios", "inventarios")
    End Sub
    ''' <summary>
    ''' anulacionMasiva_inventarios and generarAnulados_inventarios annul nothing when called. Each
    ''' only inserts its program row the first time and does nothing afterwards.
    ''' </summary>
    Public Shared Sub anulacionMasiva_inventarios()
        Registrar("anulacionMasiva_inventarios", "inventarios")
    End Sub
    Public Shared Sub impresoras_inventarios()
        Registrar("impresoras_inventarios", "inventarios")
    End Sub
    Public Shared Sub generarAnulados_inventarios()
        Registrar("generarAnulados_inventarios", "inventarios")
    End Sub
    Public Shared Sub consumoPartidas_inventarios()
        Registrar("consumoPartidas_inventarios", "inventarios")
    End Sub
    Public Shared Sub detalleMovimientos_inventarios()
        Registrar("detalleMovimientos_inventarios", "inventarios")
    End Sub
    Public Shared Sub tipoCambio_inventarios()
        Registrar("tipoCambio_inventarios", "inventarios")
    End Sub
    Public Shared Sub bindCardCosto_inventarios()
        Registrar("bindCardCosto_inventarios", "inventarios")
    End Sub
    Public Shared Sub inventarioUnidades_inventarios()
        Registrar("inventarioUnidades_inventarios", "inventarios")
    End Sub
    Public Shared Sub inventarioValorizado_inventarios()
        Registrar("inventarioValorizado_inventarios", "inventarios")
    End Sub
    Public Shared Sub kardexAlmacen_inventarios()
        Registrar("kardexAlmacen_inventarios", "inventarios")
    End Sub
    Public Shared Sub lineaContable_inventarios()
        Registrar("lineaContable_inventarios", "inventarios")
    End Sub
    Public Shared Sub recepcionDespachos_inventarios()
        Registrar("recepcionDespachos_inventarios", "inventarios")
    End Sub
    Public Shared Sub guiasCorporativas_inventarios()
        Registrar("guiasCorporativas_inventarios", "inventarios")
    End Sub
    ''' <summary>
    ''' transferencias_inventarios and Localtransferencias_inventarios differ only by the Local
    ''' prefix and make separate rows. The Colores, Curvas, Cubicajes, ImportarParametros and
    ''' ListarParametros transfer names after them each make a row of their own under 'inventarios'.
    ''' </summary>
    Public Shared Sub transferencias_inventarios()
        Registrar("transferencias_inventarios", "inventarios")
    End Sub
    Public Shared Sub Localtransferencias_inventarios()
        Registrar("Localtransferencias_inventarios", "inventarios")
    End Sub
    Public Shared Sub ColoresTransferencias_inventarios()
        Registrar("ColoresTransferencias_inventarios", "inventarios")
    End Sub
    Public Shared Sub CurvasTransferencias_inventarios()
        Registrar("CurvasTransferencias_inventarios", "inventarios")
    End Sub
    Public Shared Sub CubicajesTransferencias_inventarios()
        Registrar("CubicajesTransferencias_inventarios", "inventarios")
    End Sub
    Public Shared Sub ImportarParametrosTransferencias_inventarios()
        Registrar("ImportarParametrosTransferencias_inventarios", "inventarios")
    End Sub
    Public Shared Sub ListarParametrosTransferencias_inventarios()
        Registrar("ListarParametrosTransferencias_inventarios", "inventarios")
    End Sub
    Public Shared Sub analisisTransferencias_inventarios()
        Registrar("analisisTransferencias_inventarios", "inventarios")
    End Sub
    Public Shared Sub SFVsSIPorAlmacen_inventarios()
        Registrar("SFVsSIPorAlmacen_inventarios", "inventarios")
    End Sub
    Public Shared Sub SFvsSI_inventarios()
        Registrar("SFvsSI_inventarios", "inventarios")
    End Sub
    Public Shared Sub MovNoValidos_inventarios()
        Registrar("MovNoValidos_inventarios", "inventarios")
    End Sub
    Public Shared Sub MovimientosSaldoCero_inventarios()
        Registrar("MovimientosSaldoCero_inventarios", "inventarios")
    End Sub
    Public Shared Sub VariacionCostoUnit_inventarios()
        Registrar("VariacionCostoUnit_inventarios", "inventarios")
    End Sub
    Public Shared Sub CodigoAjusteCosto_inventarios()
        Registrar("CodigoAjusteCosto_inventarios", "inventarios")
    End Sub
    Public Shared Sub TransferenciasInconsistentes_inventarios()
        Registrar("TransferenciasInconsistentes_inventarios", "inventarios")
    End Sub
    Public Shared Sub TransferenciaAlmacenes_inventarios()
        Registrar("TransferenciaAlmacenes_inventarios", "inventarios")
    End Sub
    ''' <summary>
    ''' Privilegios_Almacenes and Mantenimiento_Zonas pass no module.
    ''' Help_Desk_Privilegios_Almacenes near the end of the list is yet another programa and also
    ''' gets NULL.
    ''' </summary>
    Public Shared Sub Privilegios_Almacenes()
        Registrar("Privilegios_Almacenes")
    End Sub
    Public Shared Sub Mantenimiento_Zonas()
        Registrar("Mantenimiento_Zonas")
    End Sub
    ''' <summary>
    ''' Rpl_inventarios and CruceSaldos_compras go back to 'inventarios' and 'compras'. Their place
    ''' after the no-module pair changes nothing, since no call depends on a row that another call
    ''' inserted.
    ''' </summary>
    Public Shared Sub Rpl_inventarios()
        Registrar("Rpl_inventarios", "inventarios")
    End Sub
    Public Shared Sub CruceSaldos_compras()
        Registrar("CruceSaldos_compras", "compras")
    End Sub
    ''' <summary>
    ''' From Consulta_KPI through crearOtros only Edicion_Rapida_Inventarios passes a module. Every
    ''' other name here gets NULL, including Transferencias_Parametros, which shares words with the
    ''' inventarios transfer programs.
    ''' </summary>
    Public Shared Sub Consulta_KPI()
        Registrar("Consulta_KPI")
    End Sub
    Public Shared Sub Corte_Inventario()
        Registrar("Corte_Inventario")
    End Sub
    Public Shared Sub Transferencia_Telas()
        Registrar("Transferencia_Telas")
    End Sub
    Public Shared Sub Transferencia_Suministros()
        Registrar("Transferencia_Suministros")
    End Sub
    Public Shared Sub TRF_PreD_Por_Aprobar()
        Registrar("TRF_PreD_Por_Aprobar")
    End Sub
    Public Shared Sub Man_Interfaces()
        Registrar("Man_Interfaces")
    End Sub
    Public Shared Sub Man_Canal()
        Registrar("Man_Canal")
    End Sub
    ''' <summary>
    ''' The six Rep_Auto programs share a prefix, not a module ending, and each is stored with a
    ''' NULL modulo.
    ''' </summary>
    Public Shared Sub Rep_Auto_Parametro_Maximo()
        Registrar("Rep_Auto_Parametro_Maximo")
    End Sub
    Public Shared Sub Rep_Auto_Analisis_Venta()
        Registrar("Rep_Auto_Analisis_Venta")
    End Sub
    Public Shared Sub Rep_Auto_Parametro_Tienda_Linea()
        Registrar("Rep_Auto_Parametro_Tienda_Linea")
    End Sub
    Public Shared Sub Rep_Auto_Calculo_SOQ()
        Registrar("Rep_Auto_Calculo_SOQ")
    End Sub
    Public Shared Sub Rep_Auto_Maestro_Rutas()
        Registrar("Rep_Auto_Maestro_Rutas")
    End Sub
    Public Shared Sub Rep_Auto_Maestro_Repo()
        Registrar("Rep_Auto_Maestro_Repo")
    End Sub
    Public Shared Sub Transferencias_Parametros()
        Registrar("Transferencias_Parametros")
    End Sub
    ''' <summary>
    ''' The name ends in Inventarios with a capital I, but the module passed is 'inventarios'.
    ''' programa and modulo therefore differ in case, and an equality match of modulo against
    ''' 'inventarios' finds this row together with the _inventarios block.
    ''' </summary>
    Public Shared Sub Edicion_Rapida_Inventarios()
        Registrar("Edicion_Rapida_Inventarios", "inventarios")
    End Sub
    Public Shared Sub DevolucionCD()
        Registrar("DevolucionCD")
    End Sub
    ''' <summary>
    ''' crearPT and the three Subs after it create no product. Each inserts only a program row with
    ''' a NULL modulo.
    ''' </summary>
    Public Shared Sub crearPT()
        Registrar("crearPT")
    End Sub
    Public Shared Sub crearTelas()
        Registrar("crearTelas")
    End Sub
    Public Shared Sub crearAvios()
        Registrar("crearAvios")
    End Sub
    Public Shared Sub crearOtros()
        Registrar("crearOtros")
    End Sub
    ''' <summary>
    ''' The distribucion block runs from here to contabilizarVentas_distribucion, with each call
    ''' passing 'distribucion' in lower case.
    ''' </summary>
    Public Shared Sub liquidacionVentas_distribucion()
        Registrar("liquidacionVentas_distribucion", "distribucion")
    End Sub
    Public Shared Sub liquidacionComodato_distribucion()
        Registrar("liquidacionComodato_distribucion", "distribucion")
    End Sub
    Public Shared Sub liquidacionCaja_distribucion()
        Registrar("liquidacionCaja_distribucion", "distribucion")
    End Sub
    ''' <summary>
    ''' cuentaCorriente_Distribucion ends in Distribucion with a capital D, yet it passes
    ''' 'distribucion'. Its modulo matches the rest of this block, while its programa keeps the
    ''' capital letter.
    ''' </summary>
    Public Shared Sub cuentaCorriente_Distribucion()
        Registrar("cuentaCorriente_Distribucion", "distribucion")
    End Sub
    Public Shared Sub adelantos_distribucion()
        Registrar("adelantos_distribucion", "distribucion")
    End Sub
    Public Shared Sub regularizacion_distribucion()
        Registrar("regularizacion_distribucion", "distribucion")
    End Sub
    Public Shared Sub transferenciaDinero_distribucion()
        Registrar("transferenciaDinero_distribucion", "distribucion")
    End Sub
    Public Shared Sub transferenciaCheques_distribucion()
        Registrar("transferenciaCheques_distribucion", "distribucion")
    End Sub
    Public Shared Sub AnalisisDistribucion_distribucion()
        Registrar("AnalisisDistribucion_distribucion", "distribucion")
    End Sub
    Public Shared Sub RegistroVentas_distribucion()
        Registrar("RegistroVentas_distribucion", "distribucion")
    End Sub
    Public Shared Sub RegistroComodato_distribucion()
        Registrar("RegistroComodato_distribucion", "distribucion")
    End Sub
    Public Shared Sub RegistroDepositosGarantia_distribucion()
        Registrar("RegistroDepositosGarantia_distribucion", "distribucion")
    End Sub
    Public Shared Sub RegistroControlActivos_distribucion()
        Registrar("RegistroControlActivos_distribucion", "distribucion")
    End Sub
    Public Shared Sub RegistroContratoPrestamos_distribucion()
        Registrar("RegistroContratoPrestamos_distribucion", "distribucion")
    End Sub
    ''' <summary>
    ''' EntradaConOC_distribucion through GuiaRemision_distribucion repeat the inventarios document
    ''' names with another ending, so entradaConOC_inventarios and EntradaConOC_distribucion are two
    ''' rows. They also differ in the case of their first letter, which the case-sensitive check
    ''' would keep apart even if the endings were equal.
    ''' </summary>
    Public Shared Sub EntradaConOC_distribucion()
        Registrar("EntradaConOC_distribucion", "distribucion")
    End Sub
    Public Shared Sub ParteEntrada_distribucion()
        Registrar("ParteEntrada_distribucion", "distribucion")
    End Sub
    Public Shared Sub GuiaIngreso_distribucion()
        Registrar("GuiaIngreso_distribucion", "distribucion")
    End Sub
    Public Shared Sub GuiaRemision_distribucion()
        Registrar("GuiaRemision_distribucion", "distribucion")
    End Sub
    Public Shared Sub ParteSalida_distribucion()
        Registrar("ParteSalida_distribucion", "distribucion")
    End Sub
    Public Shared Sub DevolucionAlmacen_distribucion()
        Registrar("DevolucionAlmacen_distribucion", "distribucion")
    End Sub
    Public Shared Sub OrdenDistribucion_distribucion()
        Registrar("OrdenDistribucion_distribucion", "distribucion")
    End Sub
    Public Shared Sub AnalisisLiquidacion_distribucion()
        Registrar("AnalisisLiquidacion_distribucion", "distribucion")
    End Sub
    Public Shared Sub AnalisisStock_distribucion()
        Registrar("AnalisisStock_distribucion", "distribucion")
    End Sub
    Public Shared Sub Stock_distribucion()
        Registrar("Stock_distribucion", "distribucion")
    End Sub
    Public Shared Sub SerieDocumentos_distribucion()
        Registrar("SerieDocumentos_distribucion", "distribucion")
    End Sub
    Public Shared Sub Productos_distribucion()
        Registrar("Productos_distribucion", "distribucion")
    End Sub
    Public Shared Sub Clientes_distribucion()
        Registrar("Clientes_distribucion", "distribucion")
    End Sub
    Public Shared Sub ListaPrecios_distribucion()
        Registrar("ListaPrecios_distribucion", "distribucion")
    End Sub
    Public Shared Sub TipoPrecio_distribucion()
        Registrar("TipoPrecio_distribucion", "distribucion")
    End Sub
    Public Shared Sub TipoCambio_distribucion()
        Registrar("TipoCambio_distribucion", "distribucion")
    End Sub
    Public Shared Sub Vendedores_distribucion()
        Registrar("Vendedores_distribucion", "distribucion")
    End Sub
    Public Shared Sub FormaPago_distribucion()
        Registrar("FormaPago_distribucion", "distribucion")
    End Sub
    Public Shared Sub Zonas_distribucion()
        Registrar("Zonas_distribucion", "distribucion")
    End Sub
    Public Shared Sub Rutas_distribucion()
        Registrar("Rutas_distribucion", "distribucion")
    End Sub
    Public Shared Sub Modulos_distribucion()
        Registrar("Modulos_distribucion", "distribucion")
    End Sub
    ''' <summary>
    ''' OrdenCompra_distribucion is a third ordenCompra program, beside ordenCompra with NULL and
    ''' ordenCompra_inventarios. Each insert checks only its own full name.
    ''' </summary>
    Public Shared Sub OrdenCompra_distribucion()
        Registrar("OrdenCompra_distribucion", "distribucion")
    End Sub
    Public Shared Sub BandejaAprobacionOC_distribucion()
        Registrar("BandejaAprobacionOC_distribucion", "distribucion")
    End Sub
    Public Shared Sub AnalisisVenta_distribucion()
        Registrar("AnalisisVenta_distribucion", "distribucion")
    End Sub
    Public Shared Sub VentaVendedor_distribucion()
        Registrar("VentaVendedor_distribucion", "distribucion")
    End Sub
    Public Shared Sub RankingProducto_distribucion()
        Registrar("RankingProducto_distribucion", "distribucion")
    End Sub
    Public Shared Sub RankingCliente_distribucion()
        Registrar("RankingCliente_distribucion", "distribucion")
    End Sub
    Public Shared Sub LiquidacionCajaDiario_distribucion()
        Registrar("LiquidacionCajaDiario_distribucion", "distribucion")
    End Sub
    Public Shared Sub recordClientes_distribucion()
        Registrar("recordClientes_distribucion", "distribucion")
    End Sub
    Public Shared Sub recordVendedores_distribucion()
        Registrar("recordVendedores_distribucion", "distribucion")
    End Sub
    ''' <summary>
    ''' contabilizarVentas_distribucion posts nothing to the accounts. Like
    ''' contabilizarVentas_comercial further down, it only registers its name.
    ''' </summary>
    Public Shared Sub contabilizarVentas_distribucion()
        Registrar("contabilizarVentas_distribucion", "distribucion")
    End Sub
    ''' <summary>
    ''' The comercial block resumes here and runs to Man_Cliente_Comercial, with every call passing
    ''' 'comercial'.
    ''' </summary>
    Public Shared Sub registroVentas_comercial()
        Registrar("registroVentas_comercial", "comercial")
    End Sub
    Public Shared Sub facturas_comercial()
        Registrar("facturas_comercial", "comercial")
    End Sub
    Public Shared Sub boletas_comercial()
        Registrar("boletas_comercial", "comercial")
    End Sub
    Public Shared Sub notaCredito_comercial()
        Registrar("notaCredito_comercial", "comercial")
    End Sub
    Public Shared Sub notaDebito_comercial()
        Registrar("notaDebito_comercial", "comercial")
    End Sub
    Public Shared Sub notaVenta_comercial()
        Registrar("notaVenta_comercial", "comercial")
    End Sub
    Public Shared Sub cotizaciones_comercial()
        Registrar("cotizaciones_comercial", "comercial")
    End Sub
    Public Shared Sub guiaRemision_comercial()
        Registrar("guiaRemision_comercial", "comercial")
    End Sub
    Public Shared Sub consignaciones_comercial()
        Registrar("consignaciones_comercial", "comercial")
    End Sub
    Public Shared Sub liquidacionConsignaciones_comercial()
        Registrar("liquidacionConsignaciones_comercial", "comercial")
    End Sub
    Public Shared Sub resumenVentas_comercial()
        Registrar("resumenVentas_comercial", "comercial")
    End Sub
    Public Shared Sub analisisVentas_comercial()
        Registrar("analisisVentas_comercial", "comercial")
    End Sub
    Public Shared Sub VentasVendedor_comercial()
        Registrar("VentasVendedor_comercial", "comercial")
    End Sub
    Public Shared Sub rankingProducto_comercial()
        Registrar("rankingProducto_comercial", "comercial")
    End Sub
    Public Shared Sub rankingCliente_comercial()
        Registrar("rankingCliente_comercial", "comercial")
    End Sub
    Public Shared Sub puntosVencidos_comercial()
        Registrar("puntosVencidos_comercial", "comercial")
    End Sub
    Public Shared Sub analisisPuntos_comercial()
        Registrar("analisisPuntos_comercial", "comercial")
    End Sub
    Public Shared Sub serieDocumentos_comercial()
        Registrar("serieDocumentos_comercial", "comercial")
    End Sub
    Public Shared Sub productos_comercial()
        Registrar("productos_comercial", "comercial")
    End Sub
    Public Shared Sub TipoCambio_comercial()
        Registrar("TipoCambio_comercial", "comercial")
    End Sub
    Public Shared Sub Vendedores_comercial()
        Registrar("Vendedores_comercial", "comercial")
    End Sub
    Public Shared Sub FormaPago_comercial()
        Registrar("FormaPago_comercial", "comercial")
    End Sub
    Public Shared Sub cajas_comercial()
        Registrar("cajas_comercial", "comercial")
    End Sub
    Public Shared Sub cajasVentas_comercial()
        Registrar("cajasVentas_comercial", "comercial")
    End Sub
    Public Shared Sub Clientes_comercial()
        Registrar("Clientes_comercial", "comercial")
    End Sub
    Public Shared Sub afiliados_comercial()
        Registrar("afiliados_comercial", "comercial")
    End Sub
    Public Shared Sub ListaPrecios_comercial()
        Registrar("ListaPrecios_comercial", "comercial")
    End Sub
    Public Shared Sub TipoPrecio_comercial()
        Registrar("TipoPrecio_comercial", "comercial")
    End Sub
    Public Shared Sub cajasRegistradora_comercial()
        Registrar("cajasRegistradora_comercial", "comercial")
    End Sub
    Public Shared Sub tarjetaPuntos_comercial()
        Registrar("tarjetaPuntos_comercial", "comercial")
    End Sub
    Public Shared Sub evaluacionClientesPuntos_comercial()
        Registrar("evaluacionClientesPuntos_comercial", "comercial")
    End Sub
    Public Shared Sub tarjetaTipo_comercial()
        Registrar("tarjetaTipo_comercial", "comercial")
    End Sub
    Public Shared Sub FacturarPedidos_comercial()
        Registrar("FacturarPedidos_comercial", "comercial")
    End Sub
    Public Shared Sub Letras_comercial()
        Registrar("Letras_comercial", "comercial")
    End Sub
    Public Shared Sub BandejaAprobacionnPedidos_comercial()
        Registrar("BandejaAprobacionnPedidos_comercial", "comercial")
    End Sub
    Public Shared Sub analisisPedidos_comercial()
        Registrar("analisisPedidos_comercial", "comercial")
    End Sub
    Public Shared Sub parametrosPuntos_comercial()
        Registrar("parametrosPuntos_comercial", "comercial")
    End Sub
    Public Shared Sub costoVentas_comercial()
        Registrar("costoVentas_comercial", "comercial")
    End Sub
    Public Shared Sub contabilizarVentas_comercial()
        Registrar("contabilizarVentas_comercial", "comercial")
    End Sub
    Public Shared Sub giftCard_comercial()
        Registrar("giftCard_comercial", "comercial")
    End Sub
    Public Shared Sub descuentosPreferenciales_comercial()
        Registrar("descuentosPreferenciales_comercial", "comercial")
    End Sub
    ''' <summary>
    ''' Man_Cliente_Comercial ends in Comercial but passes 'comercial'. Compare afiliadosComercial,
    ''' whose name has the same ending without an underscore and which passes nothing, leaving its
    ''' modulo NULL.
    ''' </summary>
    Public Shared Sub Man_Cliente_Comercial()
        Registrar("Man_Cliente_Comercial", "comercial")
    End Sub
    ''' <summary>
    ''' From ReporteMayorista to Comercial_Millas_Benefit no module is passed. Comercial_Sucursales
    ''' and Comercial_Millas_Benefit put Comercial first, and every module passed in this class
    ''' matches the end of its program's name, apart from case.
    ''' </summary>
    Public Shared Sub ReporteMayorista()
        Registrar("ReporteMayorista")
    End Sub
    Public Shared Sub BandejaCierreCaja()
        Registrar("BandejaCierreCaja")
    End Sub
    Public Shared Sub Comercial_Sucursales()
        Registrar("Comercial_Sucursales")
    End Sub
    Public Shared Sub Comercial_Millas_Benefit()
        Registrar("Comercial_Millas_Benefit")
    End Sub
    ''' <summary>
    ''' The posOnline block passes 'posOnline', with a lower-case p and a capital O as its names
    ''' end, through transferenciaTiendas_posOnline.
    ''' </summary>
    Public Shared Sub ventaRapida_posOnline()
        Registrar("ventaRapida_posOnline", "posOnline")
    End Sub
    Public Shared Sub listaVentas_posOnline()
        Registrar("listaVentas_posOnline", "posOnline")
    End Sub
    Public Shared Sub movimientoCaja_posOnline()
        Registrar("movimientoCaja_posOnline", "posOnline")
    End Sub
    ''' <summary>
    ''' cierreCaja_posOnline closes no cash register. It only ensures that the program row exists,
    ''' under module 'posOnline'.
    ''' </summary>
    Public Shared Sub cierreCaja_posOnline()
        Registrar("cierreCaja_posOnline", "posOnline")
    End Sub
    Public Shared Sub notaCredito_posOnline()
        Registrar("notaCredito_posOnline", "posOnline")
    End Sub
    Public Shared Sub devolucionDinero_posOnline()
        Registrar("devolucionDinero_posOnline", "posOnline")
    End Sub
    Public Shared Sub listaConsignaciones_posOnline()
        Registrar("listaConsignaciones_posOnline", "posOnline")
    End Sub
    Public Shared Sub StockDocumentos_posOnline()
        Registrar("StockDocumentos_posOnline", "posOnline")
    End Sub
    Public Shared Sub analisisVentas_posOnline()
        Registrar("analisisVentas_posOnline", "posOnline")
    End Sub
    Public Shared Sub VentasPorVendedor_posOnline()
        Registrar("VentasPorVendedor_posOnline", "posOnline")
    End Sub
    Public Shared Sub VentasPorVendedorRDC_posOnline()
        Registrar("VentasPorVendedorRDC_posOnline", "posOnline")
    End Sub
    Public Shared Sub rankingPorProducto_posOnline()
        Registrar("rankingPorProducto_posOnline", "posOnline")
    End Sub
    Public Shared Sub rankingPorCliene_posOnline()
        Registrar("rankingPorCliene_posOnline", "posOnline")
    End Sub
    Public Shared Sub parteEntrada_posOnline()
        Registrar("parteEntrada_posOnline", "posOnline")
    End Sub
    Public Shared Sub giftcard_posOnline()
        Registrar("giftcard_posOnline", "posOnline")
    End Sub
    Public Shared Sub SerieDocumentos_posOnline()
        Registrar("SerieDocumentos_posOnline", "posOnline")
    End Sub
    Public Shared Sub listaPrecios_posOnline()
        Registrar("listaPrecios_posOnline", "posOnline")
    End Sub
    Public Shared Sub tipoPrecios_posOnline()
        Registrar("tipoPrecios_posOnline", "posOnline")
    End Sub
    Public Shared Sub tipoCambio_posOnline()
        Registrar("tipoCambio_posOnline", "posOnline")
    End Sub
    Public Shared Sub formaPago_posOnline()
        Registrar("formaPago_posOnline", "posOnline")
    End Sub
    Public Shared Sub Vendedores_posOnline()
        Registrar("Vendedores_posOnline", "posOnline")
    End Sub
    Public Shared Sub Proveedores_posOnline()
        Registrar("Proveedores_posOnline", "posOnline")
    End Sub
    Public Shared Sub Productos_posOnline()
        Registrar("Productos_posOnline", "posOnline")
    End Sub
    Public Shared Sub Parametros_posOnline()
        Registrar("Parametros_posOnline", "posOnline")
    End Sub
    Public Shared Sub transferenciaTiendas_posOnline()
        Registrar("transferenciaTiendas_posOnline", "posOnline")
    End Sub
    ''' <summary>
    ''' These three pass 'POS_Online', a different module text from 'posOnline' above. A
    ''' case-sensitive equality on modulo, like Registrar's own check on programa, treats them as
    ''' two modules, so a search for one does not return the other.
    ''' </summary>
    Public Shared Sub Con_Ranking_Cliente_POS_Online()
        Registrar("Con_Ranking_Cliente_POS_Online", "POS_Online")
    End Sub
    Public Shared Sub AvanceMeta_POS_Online()
        Registrar("AvanceMeta_POS_Online", "POS_Online")
    End Sub
    Public Shared Sub SeguimientoTRF_POS_Online()
        Registrar("SeguimientoTRF_POS_Online", "POS_Online")
    End Sub
    ''' <summary>
    ''' CuponDescuento and DescuentoGlobal pass no module and get NULL. Unlike
    ''' descuentosPreferenciales_comercial, they carry no module ending.
    ''' </summary>
    Public Shared Sub CuponDescuento()
        Registrar("CuponDescuento")
    End Sub
    Public Shared Sub DescuentoGlobal()
        Registrar("DescuentoGlobal")
    End Sub
    ''' <summary>
    ''' The gerencial programs pass 'gerencial'. Several repeat report names from comercial and
    ''' posOnline, such as analisisVentas, VentasVendedor and rankingProducto. Each is a separate
    ''' programa because its ending is part of the name.
    ''' </summary>
    Public Shared Sub analisisVentas_gerencial()
        Registrar("analisisVentas_gerencial", "gerencial")
    End Sub
    Public Shared Sub VentasVendedor_gerencial()
        Registrar("VentasVendedor_gerencial", "gerencial")
    End Sub
    Public Shared Sub rankingProducto_gerencial()
        Registrar("rankingProducto_gerencial", "gerencial")
    End Sub
    Public Shared Sub rankingCliene_gerencial()
        Registrar("rankingCliene_gerencial", "gerencial")
    End Sub
    Public Shared Sub movimientoCaja_gerencial()
        Registrar("movimientoCaja_gerencial", "gerencial")
    End Sub
    Public Shared Sub analisisMovimientos_gerencial()
        Registrar("analisisMovimientos_gerencial", "gerencial")
    End Sub
    Public Shared Sub analisisStock_gerencial()
        Registrar("analisisStock_gerencial", "gerencial")
    End Sub
    Public Shared Sub stockALaFecha_gerencial()
        Registrar("stockALaFecha_gerencial", "gerencial")
    End Sub
    Public Shared Sub costoVentas_gerencial()
        Registrar("costoVentas_gerencial", "gerencial")
    End Sub
    ''' <summary>
    ''' Here the module is the last two parts, 'gerencial_Ventas', not 'gerencial', so this row's
    ''' modulo differs from the rows just above. Registrar stores the text exactly as it is passed.
    ''' </summary>
    Public Shared Sub SeguimientoTRF_gerencial_Ventas()
        Registrar("SeguimientoTRF_gerencial_Ventas", "gerencial_Ventas")
    End Sub
    ''' <summary>
    ''' The three programs ending in _BI pass 'BI'.
    ''' </summary>
    Public Shared Sub DMVentas_BI()
        Registrar("DMVentas_BI", "BI")
    End Sub
    Public Shared Sub DMMovimientos_BI()
        Registrar("DMMovimientos_BI", "BI")
    End Sub
    Public Shared Sub Profundidad_BI()
        Registrar("Profundidad_BI", "BI")
    End Sub
    ''' <summary>
    ''' BI_DMClientes puts BI first and passes nothing, so its modulo is NULL, although DMVentas_BI
    ''' and DMMovimientos_BI carry the same letters at the end.
    ''' </summary>
    Public Shared Sub BI_DMClientes()
        Registrar("BI_DMClientes")
    End Sub
    ''' <summary>
    ''' Every name from Registro_Asistencia to the end of the list passes no module, so each of
    ''' these rows has a NULL modulo. This covers the attendance and RRHH names, the btn names, the
    ''' Documento names and the Help_Desk names alike.
    ''' </summary>
    Public Shared Sub Registro_Asistencia()
        Registrar("Registro_Asistencia")
    End Sub
    Public Shared Sub Analisis_Asistencia()
        Registrar("Analisis_Asistencia")
    End Sub
    Public Shared Sub Registro_Asistencia_Manual()
        Registrar("Registro_Asistencia_Manual")
    End Sub
    Public Shared Sub Datos_Complementarios()
        Registrar("Datos_Complementarios")
    End Sub
    Public Shared Sub Asignar_Horario()
        Registrar("Asignar_Horario")
    End Sub
    Public Shared Sub Registrar_Horario()
        Registrar("Registrar_Horario")
    End Sub
    Public Shared Sub RRHH_Division()
        Registrar("RRHH_Division")
    End Sub
    Public Shared Sub RRHH_Gerencia()
        Registrar("RRHH_Gerencia")
    End Sub
    Public Shared Sub RRHH_Area()
        Registrar("RRHH_Area")
    End Sub
    Public Shared Sub RRHH_Cargo()
        Registrar("RRHH_Cargo")
    End Sub
    Public Shared Sub RRHH_Modalidad()
        Registrar("RRHH_Modalidad")
    End Sub
    ''' <summary>
    ''' Aprobacion_Incidentes approves nothing when called. It registers the name once, and later
    ''' calls leave the row untouched.
    ''' </summary>
    Public Shared Sub Aprobacion_Incidentes()
        Registrar("Aprobacion_Incidentes")
    End Sub
    ''' <summary>
    ''' The btn names are stored as written, prefix included, so the stored programa is 'btnOT', not
    ''' 'OT'. btntalleres has a lower-case letter after btn, where the others are capitalised, and
    ''' only a call with that exact text matches its row.
    ''' </summary>
    Public Shared Sub btnOT()
        Registrar("btnOT")
    End Sub
    Public Shared Sub btnOD()
        Registrar("btnOD")
    End Sub
    Public Shared Sub btnPresupuestadoEjecutado()
        Registrar("btnPresupuestadoEjecutado")
    End Sub
    Public Shared Sub btnHistoricoOP()
        Registrar("btnHistoricoOP")
    End Sub
    Public Shared Sub btnAnalisisODs()
        Registrar("btnAnalisisODs")
    End Sub
    Public Shared Sub btnRptOD()
        Registrar("btnRptOD")
    End Sub
    Public Shared Sub btnRptOP()
        Registrar("btnRptOP")
    End Sub
    Public Shared Sub btnReporteColecciones()
        Registrar("btnReporteColecciones")
    End Sub
    Public Shared Sub btnFase()
        Registrar("btnFase")
    End Sub
    Public Shared Sub btnResponsables()
        Registrar("btnResponsables")
    End Sub
    Public Shared Sub btnAuditores()
        Registrar("btnAuditores")
    End Sub
    Public Shared Sub btnColeccion()
        Registrar("btnColeccion")
    End Sub
    Public Shared Sub btnMarcas()
        Registrar("btnMarcas")
    End Sub
    Public Shared Sub btntalleres()
        Registrar("btntalleres")
    End Sub
    Public Shared Sub btnPatronistas()
        Registrar("btnPatronistas")
    End Sub
    Public Shared Sub btnCaracteristicas()
        Registrar("btnCaracteristicas")
    End Sub
    ''' <summary>
    ''' Registro_Documento ends with Documento, and the six Documento names after it start with it.
    ''' None of them passes a module.
    ''' </summary>
    Public Shared Sub Registro_Documento()
        Registrar("Registro_Documento")
    End Sub
    Public Shared Sub Documento_Almacen()
        Registrar("Documento_Almacen")
    End Sub
    Public Shared Sub Documento_Zona()
        Registrar("Documento_Zona")
    End Sub
    Public Shared Sub Documento_Area()
        Registrar("Documento_Area")
    End Sub
    Public Shared Sub Documento_Fila()
        Registrar("Documento_Fila")
    End Sub
    Public Shared Sub Documento_Ubicacion()
        Registrar("Documento_Ubicacion")
    End Sub
    Public Shared Sub Documento_Tipo()
        Registrar("Documento_Tipo")
    End Sub
    Public Shared Sub Gift_Card_Corporativo()
        Registrar("Gift_Card_Corporativo")
    End Sub
    ''' <summary>
    ''' The Help_Desk programs keep the whole prefixed name as programa.
    ''' Help_Desk_Privilegios_Almacenes and Privilegios_Almacenes are two rows, and
    ''' Help_Desk_Almacenes is a third name beside almacenes_compras and almacenes_inventarios.
    ''' </summary>
    Public Shared Sub Help_Desk_Sucursales()
        Registrar("Help_Desk_Sucursales")
    End Sub
    Public Shared Sub Help_Desk_Clientes()
        Registrar("Help_Desk_Clientes")
    End Sub
    Public Shared Sub Help_Desk_Usuarios()
        Registrar("Help_Desk_Usuarios")
    End Sub
    Public Shared Sub Help_Desk_NC_Pendientes_Fusion()
        Registrar("Help_Desk_NC_Pendientes_Fusion")
    End Sub
    Public Shared Sub Help_Desk_Registro_Ventas()
        Registrar("Help_Desk_Registro_Ventas")
    End Sub
    Public Shared Sub Help_Desk_Vales_Consumo()
        Registrar("Help_Desk_Vales_Consumo")
    End Sub
    Public Shared Sub Help_Desk_Almacenes()
        Registrar("Help_Desk_Almacenes")
    End Sub
    Public Shared Sub Help_Desk_Privilegios_Almacenes()
        Registrar("Help_Desk_Privilegios_Almacenes")
    End Sub
    ''' <summary>
    ''' Inventarios_Externo_Accesos starts with Inventarios but, like the names before it, passes no
    ''' module. Running it twice still leaves one row.
    ''' </summary>
    Public Shared Sub Inventarios_Externo_Accesos()
        Registrar("Inventarios_Externo_Accesos")
    End Sub

    ''' <summary>
    ''' Inserts one row (programa, modulo) unless erp_programas already has a row with this
    ''' programa. modulo takes no part in that check, so a second call with the same name and
    ''' another module adds and changes nothing. The match is PostgreSQL text equality, which is
    ''' case-sensitive: 'productos_compras' and 'Productos_posOnline' are different names, and each
    ''' gets its own row. Ejecutar opens a fresh connection per call, and its count of 1 or 0
    ''' inserted rows is dropped here. A modulo left as Nothing reaches the statement as DBNull
    ''' through Comando, so the row's modulo is NULL.
    ''' </summary>
    Private Shared Sub Registrar(programa As String, Optional modulo As String = Nothing)
        Ejecutar("INSERT INTO erp_programas (programa, modulo) SELECT @p0, @p1 WHERE NOT EXISTS (SELECT 1 FROM erp_programas WHERE programa = @p0)", programa, modulo)
    End Sub

End Class
