Imports System.Configuration

''' <summary>
''' Session values and enums shared by every module: the credential that the identification
''' gives, the connection strings, and the program ids that the access tables store.
''' </summary>
Public Module General

    ''' <summary>
    ''' Members without a value count up from 0: Publica is 0, Facturacion 1, and so on up to
    ''' TorbeRio_IA at 21. Inserting or reordering a member changes the numbers of those after it,
    ''' which matters because the windows also compare credentials as numbers.
    ''' </summary>
    Public Enum eCredencial
        Publica
        Facturacion
        ERPCONFIG
        SP_EQUINOX
        Admin
        Adm_Mantenimientos
        Cajero
        Contador
        cintolo
        Dalravex_Name
        DORBERIA_Name
        INVENTARIOS
        LorvoTro_Name
        ObtaVia_Name
        PRUEBAS
        SolusGestion
        solsavia
        SRUserName
        SYLELIX
        SYNEVANCorp
        TelnoLin
        TorbeRio_IA
        ' The windows also compare the credential with these values as numbers.
        Administrador = 155
        ''' <summary>
        ''' These three have explicit values, so adding members above them never moves 155, 188 or
        ''' 189.
        ''' </summary>
        AdminPos = 188
        SupervisorPos = 189
    End Enum

    ''' <summary>Values are the program ids stored in ERP_Programas.</summary>
    Public Enum ePrograma
        ''' <summary>
        ''' Every value here is explicit, and the list runs without gaps from 1 to 324, grouped by
        ''' module. A new program must take the id it has in ERP_Programas, not the next position.
        ''' Changing an existing value would make it name another program's id.
        ''' </summary>
        Estados = 1
        Erp_Grupo = 2
        Erp_Acceso = 3
        Man_Parametro = 4
        ' Comercial
        BI_AnalisisPedidos = 5
        ''' <summary>
        ''' Comercial runs from 5 to 53 and is alphabetical within the group. A member added in its
        ''' alphabetical place still needs its own explicit id, so its neighbours keep theirs.
        ''' </summary>
        BI_AnalisisPuntos = 6
        BI_ConbinarVentas = 7
        BI_EvaluacionClientes = 8
        BI_PuntosVencidos = 9
        BI_RankingCliente = 10
        BI_RankingProducto = 11
        BI_VentasAnalisisVentas = 12
        BI_VentasEfectivo = 13
        BI_VentasVendedor = 14
        Intergrado_Ripley_Parametros = 15
        Mantenimiento_FidelizacionBenefit_FormasPago = 16
        POS_ClienteDescuentoPreferencial = 17
        POS_ImportarPedidos_Clientes = 18
        POS_LiquidarConsignacionPV = 19
        POS_NuevaConsignacionPV = 20
        POS_NuevaVentaCorporativo = 21
        POS_NuevoPedido = 22
        POS_Parametros_Puntos = 23
        POS_ParametrosNuevoCaja = 24
        POS_ParametrosNuevoCanal = 25
        POS_ParametrosNuevoCliente = 26
        POS_ParametrosNuevoEstacionTrabajo = 27
        POS_ParametrosNuevoFormaPagoComercial = 28
        POS_ParametrosNuevoSerieDocumento = 29
        POS_ParametrosNuevoSucursal = 30
        POS_ParametrosNuevoTipoCambio = 31
        POS_ParametrosNuevoVendedor = 32
        POS_PedidosAprobacion = 33
        POS_ProductosNuevoProducto = 34
        POS_ProductosPreciosLista = 35
        POS_ProductosPreciosListaTipoPrecio = 36
        POS_Puntos_Tarjetas = 37
        POS_Puntos_TipoTarjetas = 38
        POS_VentasCerrarCaja = 39
        POS_VentasFacturarPedidos = 40
        POS_VentasNuevaBoleta = 41
        POS_VentasNuevaCotizacion = 42
        POS_VentasNuevaFactura = 43
        POS_VentasNuevaGiftCardComercial = 44
        POS_VentasNuevaGuiaRemision = 45
        POS_VentasNuevaGuiaRemisionContraPedido = 46
        POS_VentasNuevaLetra = 47
        POS_VentasNuevaNotaCredito = 48
        POS_VentasNuevaNotaDebito = 49
        POS_VentasNuevaNotaVenta = 50
        POS_VentasNuevaPercepcion = 51
        POS_VentasNuevaVenta = 52
        Reporte_CDRVentasMayoritas = 53
        ' Inventarios
        ALMACEN = 54
        ''' <summary>
        ''' Inventarios is the largest block: ALMACEN is 54, so ZONA, the 103rd member, is 54 + 102
        ''' = 156.
        ''' </summary>
        ANAISIS_VENTAS = 55
        ANALISIS_MOVIMIENTO = 56
        ANALISIS_SEPARACION = 57
        ANALISIS_STOCK = 58
        ANALISIS_TRANSFERENCIAS = 59
        ANULACION_MASIVA = 60
        APERTURA_INVENTARIO_INICIAL = 61
        APROBACION_SOLICITUDES = 62
        ASIGNACION_RUTA = 63
        BANDEJA_GUIAS_PARTE = 64
        BINDCARD = 65
        BINDCARD_COSTOS = 66
        BUSQUEDA_AVANZADA = 67
        CALCULO_SOQ = 68
        CANAL = 69
        CARACTERISTICAS = 70
        CATALOGO_PRODUCTOS = 71
        CODIGO_AJUSTE_COSTOS = 72
        CONSUMO_MAQUINARIA = 73
        CONSUMO_PARTIDAS = 74
        CORTE_INVENTARIO = 75
        COSTO_VENTAS = 76
        CREACION_RECEPCION_PARTE_SALIDA = 77
        CRUCE_SALDOS = 78
        CUENTAS = 79
        DETALLE_MOVIMIENTOS = 80
        DEVOLUCION_CD = 81
        ENTRADA_OC = 82
        FAMILIA = 83
        FICHA_TECNICA_TELA = 84
        FIRMAS = 85
        GENERAR_ANULADOS = 86
        GENERAR_GUIAS_AUTOMATICAS = 87
        GUIA_INGRESO = 88
        GUIA_REMISION = 89
        GUIA_TIENDAS = 90
        IMPRESION_ETIQUETAS = 91
        IMPRESION_MASIVA = 92
        IMPRESORAS = 93
        INTERFAZ_DE_VENTAS = 94
        INVENTARIO_INICIAL = 95
        INVENTARIO_UNIDADES = 96
        INVENTARIO_VALORIZADO = 97
        KARDEX = 98
        KARDEX_COSTOS = 99
        LINEA_CONTABLE = 100
        LIQUIDACION_SEPARACIONES = 101
        MAESTRO_REPO = 102
        MAQUINARIA = 103
        MARCA = 104
        MOVIMIENTOS_NO_VALIDOS = 105
        MOVIMIENTOS_SALDO_CERO = 106
        ORDEN_COMPRA = 107
        PARAMETROS = 108
        PARAMETROS_MAXIMOS = 109
        PARAMETROS_REPOSICION_TIENDALINEA = 110
        PARTE_ENTRADA = 111
        PARTE_SALIDA = 112
        PREPARAR_DESPACHO = 113
        PRIVILEGIO_ALMACEN = 114
        PROVEEDOR = 115
        RECALCULAR_STOCKS = 116
        RECEPCION_DESPACHOS = 117
        RECEPCIONAR_REQUERIMIENTO = 118
        REPO_CUBICAJE = 119
        REPO_IMPORTAR = 120
        REPO_KPIs = 121
        REPO_LISTAR = 122
        REPO_LOCAL_COLOR = 123
        REPO_PLANTILLA = 124
        REPO_PROCESO = 125
        REQUERIMIENTO_TELAS = 126
        RPL = 127
        SALIDA_REQ = 128
        SEPARACIONES = 129
        SFVSSI = 130
        SFVSSI_PORALMACEN = 131
        SKU_CLIENTE = 132
        SOLICITUD = 133
        SOLICITUDES_USUARIO = 134
        STOCK = 135
        STOCK_COSTOS = 136
        STOCK_X_FECHA = 137
        STOCK_X_FECHA_COSTOS = 138
        TIPO_CAMBIO = 139
        TIPO_MOV_DOCUMENTO = 140
        TOMA_INVENTARIO = 141
        TOPES = 142
        TRABAJADORES = 143
        TRAMSFERENCIAS_ENV = 144
        TRANSFERENCIA_ENTRE_ALMACENES = 145
        TRANSFERENCIA_PARAMETROS = 146
        TRANSFERENCIAS = 147
        TRANSFERENCIAS_INCONSISTENTES = 148
        TRANSFERENCIAS_TELAS = 149
        TRANSFORMACIONES = 150
        TRANSPORTISTA = 151
        TRFPREDIST_A_APROBAR = 152
        UNIDAD_MEDIDA = 153
        V_KARDEX_COSTOS = 154
        VARIACION_COSTOS = 155
        ''' <summary>
        ''' VentMGuiaRemision, next at 157, is the only Inventarios Externo program.
        ''' </summary>
        ZONA = 156
        ' Inventarios Externo
        VentMGuiaRemision = 157
        ' Pos Oline
        CIERRECAJA = 158
        ''' <summary>
        ''' Pos Oline runs from CIERRECAJA at 158 to VENTARAPIDA at 158 + 21 = 179. Incidentes, at
        ''' 180, is the only Operaciones entry.
        ''' </summary>
        DEVOLUCIONEFECTIVO = 159
        FORMAPAGO = 160
        GIFCARD = 161
        LISTADOVENTAS = 162
        LISTAPRECIO = 163
        MOVIMIENTOCAJA = 164
        NOTADECREDITO = 165
        PRODUCTO = 166
        REPORTEANALISISVENTA = 167
        REPORTEENTRETIENDAS = 168
        REPORTERANKCLIENTE = 169
        REPORTERANKPROD = 170
        REPORTEVENTASVEN = 171
        REPORTEVENTASVEN_DETAV2 = 172
        REPORTEVSMETA = 173
        SERIEDOCUMENTO = 174
        STOCKDOCUMENTO = 175
        TIPODECAMBIO = 176
        TIPOPRECIO = 177
        VENDEDOR = 178
        VENTARAPIDA = 179
        ' Operaciones
        Incidentes = 180
        ' Compras
        ANALISI_ABC = 181
        ''' <summary>
        ''' Compras spans 181 to 225. COMPRAS_X_FAMLIA_PRODUCTO shares 188 with
        ''' eCredencial.AdminPos; the enums are separate types, so only a comparison by number could
        ''' mix them up.
        ''' </summary>
        ANALISIS_COMPRA = 182
        ANALISIS_PPTO = 183
        APROBACION_MULTIPLE = 184
        APROBACION_PPTO = 185
        APROBACIONES = 186
        BANDEJA_ACUERDOS = 187
        COMPRAS_X_FAMLIA_PRODUCTO = 188
        CONCEPTOSIMPOTACIONES = 189
        DESAPROBACION_OC = 190
        DETALLE_IMPORTACIONES = 191
        GRUPO_APROBADOR = 192
        GRUPOS_APROBACIONES = 193
        HISTORIAL_PRECIOS_COMPRA = 194
        IMPORTACIONES = 195
        IMPORTACIONES_CERRADAS = 196
        MAN_ALMACEN = 197
        MAN_AREA_TRABAJO = 198
        MAN_FAMILIA_CUENTA_CONTABLE = 199
        MAN_FAMILIA_PRODUCTO = 200
        MAN_FIRMAS = 201
        MAN_LUGAR_ENTREGA = 202
        MAN_MARCA_PRODUCTO = 203
        MAN_PRODUCTO = 204
        MAN_PROVEEDOR = 205
        MAN_TIPO_MOVIMIENTO = 206
        MAN_TIPO_PAGO = 207
        MAN_TIPOCAMBIO = 208
        MAN_UNIDAD_MEDIDA = 209
        ORDEN_COMPRA_USUARIO = 210
        PACKING_LIST = 211
        PROCESAMIENTO_SC_OC = 212
        RANKING_PRODUCTOS = 213
        RANKING_PROVEEDORES = 214
        RESUMEN_COMPRAS = 215
        SEGUIMIENTO_COMPRAS = 216
        TENDENCIA_COMPRAS_DOLARES = 217
        TRAN_APROBACION_SOLICITUD = 218
        TRAN_COMPRA = 219
        TRAN_COMPRA_DIRECTA = 220
        TRAN_PROFORMA = 221
        TRAN_RECEPCION_SOLICITUD = 222
        TRAN_SOLICITUD = 223
        TRAN_SOLICITUD_USUARIO = 224
        TRAN_STOCK_MRP = 225
        ' Distribucion
        btnAnalisisLiquidacion = 226
        ''' <summary>
        ''' Distribucion takes 226 to 269.
        ''' </summary>
        btnAnalisisStock = 227
        btnAnalisisVentas = 228
        btnBandejaAprobacion = 229
        btnComisiones = 230
        btnContabilizarVentas = 231
        btnDevoluciones = 232
        btnGuiaIngreso = 233
        btnGuiaRemision = 234
        btnIngresoOC = 235
        btnLiquidacionCajaDiario = 236
        btnOrdenCompra = 237
        btnOrdenDistribucion = 238
        btnParteEntrada = 239
        btnParteSalida = 240
        btnRankingCliente = 241
        btnRankingProducto = 242
        btnRecordCliente = 243
        btnRecordVendedor = 244
        btnReporteLiquidacion = 245
        btnStock = 246
        btnVentasVendedor = 247
        rbtnAnalisisOC = 248
        rbtnCheques = 249
        rbtnClientes = 250
        rbtnComodato = 251
        rbtnContratos = 252
        rbtnControlActivos = 253
        rbtnDepositosGarantia = 254
        rbtnFormaPago = 255
        rbtnLiquidacionCaja = 256
        rbtnLiquidacionComodato = 257
        rbtnLiquidacionVentas = 258
        rbtnListaPrecios = 259
        rbtnModulos = 260
        rbtnProductos = 261
        rbtnRegistroVentas = 262
        rbtnRegularizacion = 263
        rbtnRutas = 264
        rbtnTipoCambio = 265
        rbtnTipoPrecio = 266
        rbtnTransferencia = 267
        rbtnVendedores = 268
        rbtnZonas = 269
        ' Produccion
        OXP_AnalisisOD = 270
        ''' <summary>
        ''' Produccion takes 270 to 285, each member prefixed OXP_.
        ''' </summary>
        OXP_Auditores = 271
        OXP_Caracteristicas = 272
        OXP_Colecciones = 273
        OXP_Fases = 274
        OXP_HistorialOP = 275
        OXP_Marcas = 276
        OXP_ODEjecutada = 277
        OXP_OrdenDesarrollo = 278
        OXP_OrdenTrabajo = 279
        OXP_Patronistas = 280
        OXP_Responsables = 281
        OXP_RptColeccion = 282
        OXP_RptOrdenDesarrollo = 283
        OXP_RptOrdenProduccion = 284
        OXP_Talleres = 285
        ' Asistencia
        Analisis_Asistencia = 286
        ''' <summary>
        ''' Asistencia takes 286 to 295.
        ''' </summary>
        Area = 287
        AsignarHorarios = 288
        Cargo = 289
        DatosComplementariosTrabajador = 290
        Division = 291
        Gerencia = 292
        Modalidad = 293
        RegistrarHorarios = 294
        Registro_Asistencia = 295
        ' Documento
        ALMACENES_DOC = 296
        ''' <summary>
        ''' Documento takes 296 to 302.
        ''' </summary>
        AREAS_DOC = 297
        DOCUMENTOS = 298
        FILAS_DOC = 299
        TIPOS_DOC = 300
        UBICACIONES_DOC = 301
        ZONAS_DOC = 302
        ' BusinessIntelligence
        BI_Clientes = 303
        ''' <summary>
        ''' BusinessIntelligence takes 303 to 307; Gerencial Ventas follows with 308 to 316.
        ''' </summary>
        BI_Logistica_Movimientos = 304
        BI_Profundidad = 305
        BI_REPORT_BI_VENTAS_METAS = 306
        BI_Ventas = 307
        ' Gerencial Ventas
        GC_Analisis_Movimiento = 308
        GC_Analisis_Stock = 309
        GC_Stockfecha = 310
        GV_Analisis_Venta = 311
        GV_Caja_movimiento_cuenta = 312
        GV_Costo_Ventas = 313
        GV_Ranking_Clientes = 314
        GV_Ranking_Productos = 315
        GV_Ventas_por_Vendedor = 316
        ' Help Desk
        Almacenes_HD = 317
        ''' <summary>
        ''' Help Desk ends the list at 317 to 324, so 325 is the first free id. Visual Basic would
        ''' accept two members with the same value, but ToString of that value could then give
        ''' either name.
        ''' </summary>
        BuscarVentas = 318
        ClientesHD = 319
        NCPendientes_HD = 320
        Privilegios_Almacenes_HD = 321
        SucursalesHD = 322
        UsuariosHD = 323
        ValesConsumoHD = 324
    End Enum

    ''' <summary>Values are the idmodulo of the modules; the windows pass the known ones as numbers too.</summary>
    Public Enum eModulo
        ''' <summary>
        ''' The first seven values are explicit and leave 24, 25 and 27 unused, so casting one of
        ''' those numbers gives a value with no name.
        ''' </summary>
        Seguridad = 21
        Compras = 22
        MAPS = 23
        Comercial = 26
        Inventarios = 28
        Distribucion = 29
        Pos = 30
        ''' <summary>
        ''' Produccion has no value, so it is Pos plus one, 31, and the rest count on up to SIP_BE
        ''' at 51. Inserting a member here, or changing Pos, shifts all of them.
        ''' </summary>
        Produccion
        Logistica
        Gerencial
        Finanzas
        Obras_Publicas
        Peajes
        Control_Asistencia
        SOLUPOS
        RESTAURANT
        ALMACEN
        CONTABILIDAD
        ''' <summary>
        ''' The accented letter is part of the identifier, so code that matches the name as text
        ''' must use that same character.
        ''' </summary>
        TESORERÍA
        ACTIVOS
        OBRAS
        PLANILLA
        Acceso
        HelpDesk
        Ventas
        FLOTAS
        OrdenDeProduccion
        SIP_BE
    End Enum

    ''' <summary>
    ''' As a module field it holds Publica, value 0, until it is assigned.
    ''' </summary>
    Public CredencialSistema As eCredencial

    ''' <summary>While True the POS window's background checks of the local queues are skipped.</summary>
    Public MQ_EstadoBarridoColasLocales As Boolean

    ''' <summary>
    ''' Stays Nothing until the Conexion_Evlalin setter first runs; from then on the getter returns
    ''' it instead of the config's value.
    ''' </summary>
    Private cadenaGuardada As String

    ''' <summary>
    ''' The connection string of the database. Setting it saves it to the program's config file
    ''' (Mono does not reread a saved section, so the saved value is also kept here).
    ''' </summary>
    Public Property Conexion_Evlalin As String
        Get
            ' If returns the saved string when there is one. Otherwise ?. gives Nothing when the
            ' config has no Conexion_Evlalin entry, instead of throwing. An empty string, once
            ' saved, is returned as is.
            Return If(cadenaGuardada, ConfigurationManager.ConnectionStrings("Conexion_Evlalin")?.ConnectionString)
        End Get
        Set(value As String)
            ' Maps the running program's own config file, so the edit lands there and not in a
            ' user-level file.
            Dim mapa As New ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
            Dim config = ConfigurationManager.OpenMappedExeConfiguration(mapa, ConfigurationUserLevel.None)
            Dim cadenas = config.ConnectionStrings.ConnectionStrings
            ' Adds the entry when the file lacks it, so the assignment below always finds one.
            If cadenas("Conexion_Evlalin") Is Nothing Then cadenas.Add(New ConnectionStringSettings("Conexion_Evlalin", value))
            cadenas("Conexion_Evlalin").ConnectionString = value
            ' Modified saves only the settings that changed. If Save throws, the cache line is
            ' skipped and the getter keeps its earlier value.
            config.Save(ConfigurationSaveMode.Modified)
            cadenaGuardada = value
        End Set
    End Property

    ''' <summary>The message server's address, from the ConexionMQ key of App.config.</summary>
    Public ReadOnly Property ConexionMQ As String
        Get
            ' Gives Nothing when the key is absent; there is no default.
            Return ConfigurationManager.AppSettings("ConexionMQ")
        End Get
    End Property

    ''' <summary>The path of the program's INI file, from the RutaIni key of App.config.</summary>
    Public ReadOnly Property RutaIni As String
        Get
            ' Read on every access, so a value put into AppSettings during the session is seen at
            ' once.
            Return ConfigurationManager.AppSettings("RutaIni")
        End Get
    End Property

End Module
