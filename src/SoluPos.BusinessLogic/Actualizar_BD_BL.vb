''' <summary>
''' The database upgrade: one Sub per step that Actualizar_BD calls. Tabla_Add_* creates a table
''' (key only, or the definition of the base schema), Campo_Add_* adds a column whose type follows
''' its name, Campo_Update_* sets that type again; Funcion_Add_* and Registro_* write a function or
''' rows. Every step can run again.
''' </summary>
Public Class Actualizar_BD_BL

    ''' <summary>
    ''' Tabla gets no column list here, so auditoria_estados is created with only
    ''' idauditoria_estados, a serial PRIMARY KEY. If the table already exists, CREATE TABLE IF NOT
    ''' EXISTS leaves it exactly as it is, columns and all.
    ''' </summary>
    Public Shared Sub Tabla_Add_Auditoria_Estados()
        Tabla("auditoria_estados")
    End Sub
    Public Shared Sub Tabla_Add_Auditoria_Tabla()
        Tabla("auditoria_tabla")
    End Sub
    ''' <summary>
    ''' Without a column list the key is always named id followed by the table name, so this table's
    ''' only column is idauditoria_movimientos.
    ''' </summary>
    Public Shared Sub Tabla_Add_Auditoria_Movimientos()
        Tabla("auditoria_movimientos")
    End Sub
    ''' <summary>
    ''' Creates m_tipoidentidad with key idm_tipoidentidad. Campo_Add_IdAuditoria_M_TipoIdentidad
    ''' later alters this table, and PostgreSQL rejects ALTER TABLE on a table that does not exist,
    ''' so this step has to run first.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_TipoIdentidad()
        Tabla("m_tipoidentidad")
    End Sub
    ''' <summary>
    ''' m_cuentabanco is keyed by idm_cuentabanco and is a different table from m_cuenta_banco,
    ''' which Tabla_Add_M_CUENTA_BANCO creates. The Campo_add_*_m_cuentabanco steps build this one
    ''' up column by column.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_CuentaBanco()
        Tabla("m_cuentabanco")
    End Sub
    Public Shared Sub Tabla_Add_Movimiento_CajaVenta_Cuotas()
        Tabla("movimiento_cajaventa_cuotas")
    End Sub
    ''' <summary>
    ''' Key-only table cabecera_pedido_caja with key idcabecera_pedido_caja. The detail table from
    ''' the next step gets its own serial key and no column pointing back here.
    ''' </summary>
    Public Shared Sub Tabla_Add_Cabecera_Pedido_Caja()
        Tabla("cabecera_pedido_caja")
    End Sub
    Public Shared Sub Tabla_Add_Detalle_Pedido_Caja()
        Tabla("detalle_pedido_caja")
    End Sub
    ''' <summary>
    ''' Passes its own definition, so there is no serial column. A row is identified by the triple
    ''' (idgrupo, idprograma, idtipoacceso), so the same group, program and access type can be
    ''' stored only once; a second insert of the same triple fails on the primary key.
    ''' </summary>
    Public Shared Sub Tabla_Add_ERP_Acceso()
        Tabla("erp_acceso", "idgrupo integer, idprograma integer, idtipoacceso integer, PRIMARY KEY (idgrupo, idprograma, idtipoacceso)")
    End Sub
    ''' <summary>
    ''' No definition is passed, so unlike erp_acceso this detail table gets the default single
    ''' serial key iderp_acceso_det.
    ''' </summary>
    Public Shared Sub Tabla_Add_ERP_Acceso_Det()
        Tabla("erp_acceso_det")
    End Sub
    ''' <summary>
    ''' Passes its own definition, so the key is idgrupo rather than the default iderp_grupos.
    ''' serial makes idgrupo an integer filled from a sequence, the same integer kind as the idgrupo
    ''' columns of erp_acceso and erp_grupo_usuario.
    ''' </summary>
    Public Shared Sub Tabla_Add_ERP_Grupos()
        Tabla("erp_grupos", "idgrupo serial PRIMARY KEY, grupo varchar(250)")
    End Sub
    ''' <summary>
    ''' The pair key (idgrupo, idusuario) lets a user appear in a group once. No serial column
    ''' exists, so rows can only be addressed by that pair.
    ''' </summary>
    Public Shared Sub Tabla_Add_ERP_Grupo_Usuario()
        Tabla("erp_grupo_usuario", "idgrupo integer, idusuario integer, PRIMARY KEY (idgrupo, idusuario)")
    End Sub
    ''' <summary>
    ''' programa is declared varchar(250), the same type Tipo gives for that name. So
    ''' Campo_Update_Programa_Erp_Programas leaves a column made here with the type it already has.
    ''' </summary>
    Public Shared Sub Tabla_Add_ERP_Programas()
        Tabla("erp_programas", "idprograma serial PRIMARY KEY, programa varchar(250), modulo varchar(250)")
    End Sub
    Public Shared Sub Tabla_Add_ERP_Programa_Acceso()
        Tabla("erp_programa_acceso")
    End Sub
    ''' <summary>
    ''' area_trabajo, with key idarea_trabajo, is separate from m_area_trabajo created by
    ''' Tabla_Add_M_AREA_TRABAJO; each has its own Campo steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_Area_Trabajo()
        Tabla("area_trabajo")
    End Sub
    ''' <summary>
    ''' Must run before Campo_Add_Flag_Obra_M_Partidas, Campo_Add_IdAuditoria_M_Partidas,
    ''' Campo_Add_Flag_Detraccion_M_Partidas and Campo_Add_Codigo_Equivalente_M_Partidas, which
    ''' alter this table and fail if it is missing.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_Partidas()
        Tabla("m_partidas")
    End Sub
    ''' <summary>
    ''' Starts with only idm_partidas_contable; codigo_estado and idauditoria arrive through
    ''' Campo_Add_Codigo_Estado_M_Partidas_Contable and Campo_Add_IdAuditoria_M_Partidas_Contable.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_Partidas_Contable()
        Tabla("m_partidas_contable")
    End Sub
    Public Shared Sub Tabla_Add_Concepto_Contable()
        Tabla("concepto_contable")
    End Sub
    Public Shared Sub Tabla_Add_Concepto_Contable_Plan_Cuenta()
        Tabla("concepto_contable_plan_cuenta")
    End Sub
    ''' <summary>
    ''' proyectos starts as just idproyectos. Fields such as responsable_proyecto, fecha_inicio,
    ''' idempresa, codigo_estado and centro_costo are added by later Campo steps, so this step has
    ''' to come before them.
    ''' </summary>
    Public Shared Sub Tabla_Add_Proyectos()
        Tabla("proyectos")
    End Sub
    ''' <summary>
    ''' The key-only table that Campo steps later extend with flag_enviado, idauditoria,
    ''' secuencia_proyecto, numeracion_proyecto, glosa and obs_aprobado.
    ''' </summary>
    Public Shared Sub Tabla_Add_Documentos_Recepcion_Programacion()
        Tabla("documentos_recepcion_programacion")
    End Sub
    ''' <summary>
    ''' Needed before Campo_Add_IdAuditoria_M_Admision and Campo_Add_Codigo_Alumno_M_Admision, which
    ''' add this table's columns.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_Admision()
        Tabla("m_admision")
    End Sub
    Public Shared Sub Tabla_Add_Imagenes()
        Tabla("imagenes")
    End Sub
    Public Shared Sub Tabla_Add_M_Programas()
        Tabla("m_programas")
    End Sub
    Public Shared Sub Tabla_Add_M_Programas_Cursos()
        Tabla("m_programas_cursos")
    End Sub
    Public Shared Sub Tabla_Add_M_Sedes()
        Tabla("m_sedes")
    End Sub
    Public Shared Sub Tabla_Add_M_Sede_Ubicacion()
        Tabla("m_sede_ubicacion")
    End Sub
    Public Shared Sub Tabla_Add_M_Feriados()
        Tabla("m_feriados")
    End Sub
    ''' <summary>
    ''' Creates voucher_egreso_cabecera with key idvoucher_egreso_cabecera; its glosa column comes
    ''' from Campo_Add_Glosa_Voucher_Egreso_Cabecera.
    ''' </summary>
    Public Shared Sub Tabla_Add_Voucher_Egreso_Cabecera()
        Tabla("voucher_egreso_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_M_Marcas_Modelo()
        Tabla("m_marcas_modelo")
    End Sub
    Public Shared Sub Tabla_Add_M_Colores()
        Tabla("m_colores")
    End Sub
    Public Shared Sub Tabla_Add_Afiliados()
        Tabla("afiliados")
    End Sub
    Public Shared Sub Tabla_Add_Afiliados_Cliente()
        Tabla("afiliados_cliente")
    End Sub
    Public Shared Sub Tabla_Add_Afiliados_Vehiculos()
        Tabla("afiliados_vehiculos")
    End Sub
    ''' <summary>
    ''' m_cajabanco starts with idm_cajabanco only; idauditoria and idplantilla come from later
    ''' Campo steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_CajaBanco()
        Tabla("m_cajabanco")
    End Sub
    ''' <summary>
    ''' Has to exist before Campo_Add_IdAuditoria_Matricula_Curso and
    ''' Campo_Add_Codigo_Estado_Matricula_Curso alter it.
    ''' </summary>
    Public Shared Sub Tabla_Add_Matricula_Curso()
        Tabla("matricula_curso")
    End Sub
    ''' <summary>
    ''' Declares every column with an explicit type instead of going through Tipo. The types match
    ''' what Tipo would give: varchar(20) for codigo_banco, char(1) for the flags and integer for
    ''' idsucursal. puerto_impresion is varchar(250), the type
    ''' Campo_Update_Puerto_Impresion_M_Cuenta_Banco sets again.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_CUENTA_BANCO()
        Tabla("m_cuenta_banco", "idm_cuenta_banco serial PRIMARY KEY, codigo_banco varchar(20), cuenta_banco varchar(250), idsucursal integer, flag_pos char(1), serie_documento varchar(250), serie_impresora varchar(250), observacion_documentos varchar(250), puerto_impresion varchar(250), flag_touch_panel char(1)")
    End Sub
    Public Shared Sub Tabla_Add_M_Disenos()
        Tabla("m_disenos")
    End Sub
    Public Shared Sub Tabla_Add_Matricula_Curso_Precio()
        Tabla("matricula_curso_precio")
    End Sub
    ''' <summary>
    ''' m_personas starts as idm_personas alone. Campo steps add nombre_comercial, codigo_forpag,
    ''' idsucursal, direccion_entrega, minicodigo, ubigeo, cumpleanio and more, so this must run
    ''' before them.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_Personas()
        Tabla("m_personas")
    End Sub
    ''' <summary>
    ''' Declared in full because Tipo cannot produce defaults or bytea. idcolor gets DEFAULT 0 and
    ''' flag_default DEFAULT 'N', and certificado_pfx is binary. If empresas is created here,
    ''' Campo_add_idcolor_empresas finds idcolor present and does nothing, so the default stays. If
    ''' that Campo step adds the column instead, it is a plain integer with no default.
    ''' </summary>
    Public Shared Sub Tabla_Add_Empresas()
        Tabla("empresas", "idempresa serial PRIMARY KEY, empresa varchar(250), ruc varchar(20), direccion varchar(250), telefono varchar(250), cabecera_reporte varchar(250), idcolor integer DEFAULT 0, flag_default char(1) DEFAULT 'N', flag_agente_retencion char(1), flag_agente_percepcion char(1), risunat varchar(250), certificado_nombre varchar(250), certificado_clave varchar(250), certificado_pfx bytea, direccion_fiscal1 varchar(250), direccion_fiscal2 varchar(250), idsucursal_fiscal integer, idsucursal_cd integer")
    End Sub
    ''' <summary>
    ''' almacenes starts key-only; flag_transito, flag_no_kardex_contable, idcaracteristica_frente,
    ''' fecha_bloqueo and flag_cd come from Campo steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_Almacenes()
        Tabla("almacenes")
    End Sub
    ''' <summary>
    ''' Key column idalmacenes_movimientos. Most of this table's later columns are flag_ names, so
    ''' Tipo makes them char(1).
    ''' </summary>
    Public Shared Sub Tabla_Add_Almacenes_Movimientos()
        Tabla("almacenes_movimientos")
    End Sub
    Public Shared Sub Tabla_Add_M_Tipo_Producto()
        Tabla("m_tipo_producto")
    End Sub
    ''' <summary>
    ''' productos starts with idproductos only. The many Campo steps on productos depend on it, for
    ''' example codigo_producto, which becomes varchar(20), and peso_bruto, which becomes
    ''' varchar(250) because "peso" is not in Tipo's numeric list.
    ''' </summary>
    Public Shared Sub Tabla_Add_Productos()
        Tabla("productos")
    End Sub
    ''' <summary>
    ''' Must exist before the obs_*, flag_*, codigo_moneda, usuario_*, idproyecto and idmodulo
    ''' columns are added by later Campo steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_Compras_Solicitud_Cabecera()
        Tabla("compras_solicitud_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_Compras_Solicitud_Detalle()
        Tabla("compras_solicitud_detalle")
    End Sub
    Public Shared Sub Tabla_Add_Compras_Solicitud_Detalle_Distribucion()
        Tabla("compras_solicitud_detalle_distribucion")
    End Sub
    ''' <summary>
    ''' The key-only header of received documents. Its columns, from codigo_programacion to
    ''' centro_costo, are all added later by Campo steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_Documentos_Recepcion_Cabecera()
        Tabla("documentos_recepcion_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_Documentos_Recepcion_Detalle()
        Tabla("documentos_recepcion_detalle")
    End Sub
    Public Shared Sub Tabla_Add_Presupuesto_Cabecera()
        Tabla("presupuesto_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_Presupuesto_Detalle()
        Tabla("presupuesto_detalle")
    End Sub
    Public Shared Sub Tabla_Add_Cabecera_Documento_Caja_Historial()
        Tabla("cabecera_documento_caja_historial")
    End Sub
    ''' <summary>
    ''' Creates the history table that Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja_Historial
    ''' later extends.
    ''' </summary>
    Public Shared Sub Tabla_Add_Movimiento_Documento_Caja_Historial()
        Tabla("movimiento_documento_caja_historial")
    End Sub
    Public Shared Sub Tabla_Add_M_Ubicaciones()
        Tabla("m_ubicaciones")
    End Sub
    Public Shared Sub Tabla_Add_Detalle_Cierre_Caja()
        Tabla("detalle_cierre_caja")
    End Sub
    Public Shared Sub Tabla_Add_Detalle_Cierre_Caja_Cambio_Moneda()
        Tabla("detalle_cierre_caja_cambio_moneda")
    End Sub
    ''' <summary>
    ''' Written out in full because codigo_auxiliar has to be an integer. Tipo would type it as
    ''' varchar(20) from its "codigo" prefix, while ParametroComercialVenta_BE reads it as Integer.
    ''' flag_pago_puntos is also declared here, so Campo_add_FLAG_PAGO_PUNTOS_comercial_parametros
    ''' is a no-op on a table made by this step.
    ''' </summary>
    Public Shared Sub Tabla_Add_COMERCIAL_PARAMETROS()
        Tabla("comercial_parametros", "idcomercial_parametros serial PRIMARY KEY, idsucursal integer, motivo_anulacion varchar(250), flag_gift_card char(1), flag_venta_credito char(1), flag_fast_food char(1), flag_restaurant char(1), codigo_auxiliar integer DEFAULT 0, flag_pago_puntos char(1)")
    End Sub
    Public Shared Sub Tabla_Add_M_PRECIOS()
        Tabla("m_precios")
    End Sub
    ''' <summary>
    ''' The key is idlista, not the default idlista_precios_cabecera. The remaining columns are the
    ''' ones ListaPrecio_BE carries. Because both flags are declared here, the two
    ''' Campo_add_flag_*_lista_precios_cabecera steps do nothing on a table created by this step.
    ''' </summary>
    Public Shared Sub Tabla_Add_LISTA_PRECIOS_CABECERA()
        Tabla("lista_precios_cabecera", "idlista serial PRIMARY KEY, lista varchar(250), codigo_moneda varchar(20), flag_precio_editable char(1), flag_descuento_editable char(1)")
    End Sub
    Public Shared Sub Tabla_Add_LISTA_PRECIOS_DETALLE()
        Tabla("lista_precios_detalle")
    End Sub
    Public Shared Sub Tabla_Add_LISTA_PRECIOS_DETALLE_ITEM()
        Tabla("lista_precios_detalle_item")
    End Sub
    Public Shared Sub Tabla_Add_CLIENTES_CANAL_VENTA()
        Tabla("clientes_canal_venta")
    End Sub
    ''' <summary>
    ''' Pair key (idempresa, idusuario): a user can be linked to a company only once, and there is
    ''' no serial column.
    ''' </summary>
    Public Shared Sub Tabla_Add_EMPRESA_USUARIOS()
        Tabla("empresa_usuarios", "idempresa integer, idusuario integer, PRIMARY KEY (idempresa, idusuario)")
    End Sub
    Public Shared Sub Tabla_Add_ACUERDO_PROVEEDOR_CABECERA()
        Tabla("acuerdo_proveedor_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_ACUERDO_PROVEEDOR_DETALLE()
        Tabla("acuerdo_proveedor_detalle")
    End Sub
    Public Shared Sub Tabla_Add_APROBACION_GRUPO_CABECERA()
        Tabla("aprobacion_grupo_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_APROBACION_GRUPO_DETALLE()
        Tabla("aprobacion_grupo_detalle")
    End Sub
    Public Shared Sub Tabla_Add_APROBACION_CABECERA()
        Tabla("aprobacion_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_APROBACION_DETALLE()
        Tabla("aprobacion_detalle")
    End Sub
    ''' <summary>
    ''' Declared in full so dia_bloqueo_periodo_mescurso is an integer. Tipo would make that name
    ''' varchar(250), while ParametroInventarios_BE reads it as Integer. fecha_bloqueo_periodo is
    ''' timestamp here, the same type Campo_add_FECHA_BLOQUEO_PERIODO_INVENTARIOS_PARAMETROS would
    ''' add.
    ''' </summary>
    Public Shared Sub Tabla_Add_INVENTARIOS_PARAMETROS()
        Tabla("inventarios_parametros", "idinventarios_parametros serial PRIMARY KEY, idempresa integer, flag_salidasinstock char(1), flag_bloquear_periodo char(1), fecha_bloqueo_periodo timestamp, flag_bloquear_periodo_mescurso char(1), dia_bloqueo_periodo_mescurso integer")
    End Sub
    Public Shared Sub Tabla_Add_BANDEJA_APROBACION_CABECERA()
        Tabla("bandeja_aprobacion_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_BANDEJA_APROBACION_DETALLE()
        Tabla("bandeja_aprobacion_detalle")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_ORDEN_DETALLE_CENTROCOSTO()
        Tabla("compras_orden_detalle_centrocosto")
    End Sub
    ''' <summary>
    ''' All three flag columns are declared here. The Campo_add_flag_*_SYS_PARAMETROS_COMERCIAL
    ''' steps add them only where the table exists without them, with the same char(1) type.
    ''' </summary>
    Public Shared Sub Tabla_Add_SYS_PARAMETROS_COMERCIAL()
        Tabla("sys_parametros_comercial", "idsys_parametros_comercial serial PRIMARY KEY, idempresa integer, flag_tiene_pos char(1), flag_tiene_ticket char(1), flag_numerador_caja char(1)")
    End Sub
    Public Shared Sub Tabla_Add_ALMACENES_TOPES()
        Tabla("almacenes_topes")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_SOLICITUD_DETALLE_CENTROCOSTO()
        Tabla("compras_solicitud_detalle_centrocosto")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_ORDEN_DETALLE()
        Tabla("compras_orden_detalle")
    End Sub
    Public Shared Sub Tabla_Add_ALMACENES_EMPRESAS()
        Tabla("almacenes_empresas")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_HISTORIAL_PRECIOS()
        Tabla("compras_historial_precios")
    End Sub
    Public Shared Sub Tabla_Add_SEPARACIONES_CABECERA()
        Tabla("separaciones_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_CABECERA()
        Tabla("compras_proforma_comparativo_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_PROFORMA_LUGAR_ENTREGA()
        Tabla("compras_proforma_lugar_entrega")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_DETALLE()
        Tabla("compras_proforma_comparativo_detalle")
    End Sub
    Public Shared Sub Tabla_Add_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
        Tabla("familia_categorias_plan_contable")
    End Sub
    Public Shared Sub Tabla_Add_ALMACENES_USUARIOS()
        Tabla("almacenes_usuarios")
    End Sub
    Public Shared Sub Tabla_Add_INVENTARIOS_MAQUINARIAS()
        Tabla("inventarios_maquinarias")
    End Sub
    Public Shared Sub Tabla_Add_SEPARACIONES_DESPACHO()
        Tabla("separaciones_despacho")
    End Sub
    Public Shared Sub Tabla_Add_COMERCIAL_DEPOSITOS_GARANTIAS_DETALLE()
        Tabla("comercial_depositos_garantias_detalle")
    End Sub
    Public Shared Sub Tabla_Add_CONTRATOS()
        Tabla("contratos")
    End Sub
    Public Shared Sub Tabla_Add_erp_plantilla_consultas()
        Tabla("erp_plantilla_consultas")
    End Sub
    Public Shared Sub Tabla_Add_SEPARACIONES_DEVOLUCION()
        Tabla("separaciones_devolucion")
    End Sub
    Public Shared Sub Tabla_Add_ALMACENES_INVENTARIO_CABECERA()
        Tabla("almacenes_inventario_cabecera")
    End Sub
    ''' <summary>
    ''' compras_parametros starts with idcompras_parametros; its flags, idgestor, ruta_gestor,
    ''' idempresa_aprobacion and dias_vencimiento come from Campo steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_COMPRAS_PARAMETROS()
        Tabla("compras_parametros")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_ORDEN_DETALLE_DISTRIBUCION()
        Tabla("compras_orden_detalle_distribucion")
    End Sub
    Public Shared Sub Tabla_Add_M_AREA_TRABAJO_EMPRESA()
        Tabla("m_area_trabajo_empresa")
    End Sub
    ''' <summary>
    ''' Needed before Campo_add_tipo_cambio_TRANSFORMACIONES_KARDEX. That step adds tipo_cambio as
    ''' varchar(250), because its first piece "tipo" is not a numeric prefix.
    ''' </summary>
    Public Shared Sub Tabla_Add_TRANSFORMACIONES_KARDEX()
        Tabla("transformaciones_kardex")
    End Sub
    ''' <summary>
    ''' Creates impresoras with key idimpresoras. A later step adds a column also named impresoras,
    ''' which is a separate name from the key.
    ''' </summary>
    Public Shared Sub Tabla_Add_IMPRESORAS()
        Tabla("impresoras")
    End Sub
    Public Shared Sub Tabla_Add_FIRMAS_IMAGENES()
        Tabla("firmas_imagenes")
    End Sub
    Public Shared Sub Tabla_Add_ALMACENES_CATEGORIAS()
        Tabla("almacenes_categorias")
    End Sub
    Public Shared Sub Tabla_Add_ALMACENES_MOVIMIENTOS_VALIDOS()
        Tabla("almacenes_movimientos_validos")
    End Sub
    ''' <summary>
    ''' Key-only table; Campo_add_FLAG_FACTURADO_LIQUIDACION_CONSIGNACION_RIPLEY adds its char(1)
    ''' flag_facturado.
    ''' </summary>
    Public Shared Sub Tabla_Add_LIQUIDACION_CONSIGNACION_RIPLEY()
        Tabla("liquidacion_consignacion_ripley")
    End Sub
    Public Shared Sub Tabla_Add_M_PERSONAS_LOCALES()
        Tabla("m_personas_locales")
    End Sub
    Public Shared Sub Tabla_Add_PRODUCTOS_FICHA_TECNICA()
        Tabla("productos_ficha_tecnica")
    End Sub
    Public Shared Sub Tabla_Add_PRODUCTOS_SKU_CLIENTE()
        Tabla("productos_sku_cliente")
    End Sub
    ''' <summary>
    ''' pedido_cabecera begins as idpedido_cabecera. fecha, idlocal, fecha_vencimiento, the approval
    ''' fields, idpersona_cajero and tipo_cambio all come from later Campo steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_PEDIDO_CABECERA()
        Tabla("pedido_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_APROBACION_GRUPO_CUENTACONTABLE()
        Tabla("aprobacion_grupo_cuentacontable")
    End Sub
    Public Shared Sub Tabla_Add_ALERTAS_SMTP()
        Tabla("alertas_smtp")
    End Sub
    Public Shared Sub Tabla_Add_FAMILIA_GRUPOS()
        Tabla("familia_grupos")
    End Sub
    ''' <summary>
    ''' Has to run before the Campo steps that add fecha, glosa, deadline, lugar_entrega,
    ''' codigo_forpag and tiempo_entrega to this table.
    ''' </summary>
    Public Shared Sub Tabla_Add_Compras_Proforma_Cabecera()
        Tabla("compras_proforma_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_Almacenes_Saldos()
        Tabla("almacenes_saldos")
    End Sub
    Public Shared Sub Tabla_Add_ERP_Usuario_Proyecto()
        Tabla("erp_usuario_proyecto")
    End Sub
    Public Shared Sub Tabla_Add_Libro_Contable_Cierre_Anio()
        Tabla("libro_contable_cierre_anio")
    End Sub
    Public Shared Sub Tabla_Add_Libro_Contable_Automatico()
        Tabla("libro_contable_automatico")
    End Sub
    Public Shared Sub Tabla_Add_Cuenta_Automatica()
        Tabla("cuenta_automatica")
    End Sub
    Public Shared Sub Tabla_Add_Plan_Contable_Cabecera()
        Tabla("plan_contable_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_Plan_Contable_Empresa_Anio()
        Tabla("plan_contable_empresa_anio")
    End Sub
    ''' <summary>
    ''' plan_contable starts with idplan_contable; anexo_obligatorio, flag_migrado and idtipoanexo
    ''' are added afterwards.
    ''' </summary>
    Public Shared Sub Tabla_Add_Plan_Contable()
        Tabla("plan_contable")
    End Sub
    ''' <summary>
    ''' Extended later with cantidad_proforma and cantidad_proforma_solicitud as numeric(18,4), and
    ''' partida as varchar(250).
    ''' </summary>
    Public Shared Sub Tabla_Add_Compras_Solicitud_Detalle_Proforma()
        Tabla("compras_solicitud_detalle_proforma")
    End Sub
    Public Shared Sub Tabla_Add_Compras_Proforma_Proveedor()
        Tabla("compras_proforma_proveedor")
    End Sub
    Public Shared Sub Tabla_Add_Compras_Proforma_Proveedor_Detalle()
        Tabla("compras_proforma_proveedor_detalle")
    End Sub
    ''' <summary>
    ''' The order header's key is idcompras_orden_cabecera. Dozens of later Campo steps add its
    ''' columns, so this table must exist before any of them run.
    ''' </summary>
    Public Shared Sub Tabla_Add_Compras_Orden_Cabecera()
        Tabla("compras_orden_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_CentroCosto_Cabecera()
        Tabla("centrocosto_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_CentroCosto_Empresa()
        Tabla("centrocosto_empresa")
    End Sub
    Public Shared Sub Tabla_Add_CentroCosto()
        Tabla("centrocosto")
    End Sub
    Public Shared Sub Tabla_Add_CentroCosto_Destino_Contable()
        Tabla("centrocosto_destino_contable")
    End Sub
    Public Shared Sub Tabla_Add_Plan_Contable_Cuenta_Automatica()
        Tabla("plan_contable_cuenta_automatica")
    End Sub
    Public Shared Sub Tabla_Add_M_CuentaBanco_Cuenta()
        Tabla("m_cuentabanco_cuenta")
    End Sub
    Public Shared Sub Tabla_Add_Sunat_Detracciones_Tipo_Bien_Servicio()
        Tabla("sunat_detracciones_tipo_bien_servicio")
    End Sub
    Public Shared Sub Tabla_Add_M_Personas_Cuenta_Banco()
        Tabla("m_personas_cuenta_banco")
    End Sub
    ''' <summary>
    ''' Key-only header; idproyecto, importe, idpersona and tipo_persona come from later steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_Liquidaciones_Cabecera()
        Tabla("liquidaciones_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_Liquidaciones_Detalle()
        Tabla("liquidaciones_detalle")
    End Sub
    Public Shared Sub Tabla_Add_Plantillas()
        Tabla("plantillas")
    End Sub
    Public Shared Sub Tabla_Add_Financiamiento_Cabecera()
        Tabla("financiamiento_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_Financiamiento_Cuotas()
        Tabla("financiamiento_cuotas")
    End Sub
    ''' <summary>
    ''' Campo_Add_IdAnexo_Financiamiento_Detalle adds idanexo as an integer to this table once it
    ''' exists.
    ''' </summary>
    Public Shared Sub Tabla_Add_Financiamiento_Detalle()
        Tabla("financiamiento_detalle")
    End Sub
    Public Shared Sub Tabla_Add_Plan_Contable_TipoAnexo()
        Tabla("plan_contable_tipoanexo")
    End Sub
    Public Shared Sub Tabla_Add_Plan_Contable_Anexo()
        Tabla("plan_contable_anexo")
    End Sub
    Public Shared Sub Tabla_Add_Sys_Menus()
        Tabla("sys_menus")
    End Sub
    ''' <summary>
    ''' Created with idimportaciones_cabecera; numero_dua, fecha_puerto,
    ''' fecha_vencimiento_almacenaje, numero_hbl and numero_contenedor follow as Campo steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_IMPORTACIONES_CABECERA()
        Tabla("importaciones_cabecera")
    End Sub
    Public Shared Sub Tabla_Add_IMPORTACIONES_DETALLE()
        Tabla("importaciones_detalle")
    End Sub
    Public Shared Sub Tabla_Add_IMPORTACIONES_CONCEPTOS()
        Tabla("importaciones_conceptos")
    End Sub
    Public Shared Sub Tabla_Add_IMPORTACIONES_GASTOS()
        Tabla("importaciones_gastos")
    End Sub
    Public Shared Sub Tabla_Add_IMPORTACIONES_COMPRAS()
        Tabla("importaciones_compras")
    End Sub
    Public Shared Sub Tabla_Add_FAMILIA_SUBLINEAS()
        Tabla("familia_sublineas")
    End Sub
    ''' <summary>
    ''' Separate from area_trabajo. Campo steps add area_trabajo_equivalencia, flag_disponible,
    ''' abreviado and flag_partida_obra to this m_area_trabajo table.
    ''' </summary>
    Public Shared Sub Tabla_Add_M_AREA_TRABAJO()
        Tabla("m_area_trabajo")
    End Sub
    Public Shared Sub Tabla_Add_LETRAS_SITUACION()
        Tabla("letras_situacion")
    End Sub
    Public Shared Sub Tabla_Add_LETRAS_SITUACION_DETALLE()
        Tabla("letras_situacion_detalle")
    End Sub
    ''' <summary>
    ''' Declared in full so imagen is bytea and message, inner_exception, stack_trace and data are
    ''' unbounded text. Tipo can give neither type. The columns line up with the properties of
    ''' Incidencias_BE, which has no date; fecha DEFAULT now() stamps each row when an insert leaves
    ''' it out.
    ''' </summary>
    Public Shared Sub Tabla_Add_SYS_INCIDENCIAS()
        Tabla("sys_incidencias", "idsys_incidencias serial PRIMARY KEY, fecha timestamp DEFAULT now(), idmodulo integer, codigo_usuario varchar(20), ip varchar(250), maquina varchar(250), message text, inner_exception text, target_site varchar(250), stack_trace text, telefono_usuario varchar(250), data text, email varchar(250), imagen bytea")
    End Sub
    Public Shared Sub Tabla_Add_DETALLE_KARDEX_MOVIMIENTO()
        Tabla("detalle_kardex_movimiento")
    End Sub
    Public Shared Sub Tabla_Add_DETALLE_KARDEX_FACTURACION()
        Tabla("detalle_kardex_facturacion")
    End Sub
    Public Shared Sub Tabla_Add_PRODUCTOS_IMAGENES()
        Tabla("productos_imagenes")
    End Sub
    Public Shared Sub Tabla_Add_ALMACENES_PROYECTOS()
        Tabla("almacenes_proyectos")
    End Sub
    Public Shared Sub Tabla_Add_PRODUCTOS_RECETA_PRODUCCION()
        Tabla("productos_receta_produccion")
    End Sub
    ''' <summary>
    ''' tarjeta_tipo starts key-only; flag_dscto_primera_compra is added by
    ''' Campo_add_flag_dscto_primera_compra_TARJETA_TIPO.
    ''' </summary>
    Public Shared Sub Tabla_Add_TARJETA_TIPO()
        Tabla("tarjeta_tipo")
    End Sub
    ''' <summary>
    ''' Declares idempresa and nombre_tarjeta, so Campo_add_IDEMPRESA_puntos_parametros and
    ''' Campo_add_NOMBRE_TARJETA_puntos_parametros do nothing on a table made here. idparametro,
    ''' codigo_estado and idauditoria are always added by their own steps.
    ''' </summary>
    Public Shared Sub Tabla_Add_PUNTOS_PARAMETROS()
        Tabla("puntos_parametros", "idpuntos_parametros serial PRIMARY KEY, idempresa integer, nombre_tarjeta varchar(250)")
    End Sub
    Public Shared Sub Tabla_Add_ALMACENES_FRENTES()
        Tabla("almacenes_frentes")
    End Sub
    Public Shared Sub Tabla_Add_criterios_exterior()
        Tabla("criterios_exterior")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_ORDEN_CRITERIOS_EXTERIOR()
        Tabla("compras_orden_criterios_exterior")
    End Sub
    Public Shared Sub Tabla_Add_ADJUNTAR_TABLA()
        Tabla("adjuntar_tabla")
    End Sub
    Public Shared Sub Tabla_Add_ADJUNTAR_ARCHIVO()
        Tabla("adjuntar_archivo")
    End Sub
    Public Shared Sub Tabla_Add_COMPRAS_ORDEN_AVANCE()
        Tabla("compras_orden_avance")
    End Sub
    Public Shared Sub Tabla_Add_PUNTOS_SALDO_INICIAL()
        Tabla("puntos_saldo_inicial")
    End Sub
    ''' <summary>
    ''' Explicit key idpuntos_sucursales plus idempresa and idsucursal integers; there is no
    ''' uniqueness on the pair, so the same branch can be listed twice.
    ''' </summary>
    Public Shared Sub Tabla_Add_PUNTOS_SUCURSALES()
        Tabla("puntos_sucursales", "idpuntos_sucursales serial PRIMARY KEY, idempresa integer, idsucursal integer")
    End Sub
    Public Shared Sub Tabla_Add_CABECERA_DOCUMENTO_DETALLE_DESCUENTO()
        Tabla("cabecera_documento_detalle_descuento")
    End Sub
    ''' <summary>
    ''' fecha_inicio and fecha_fin are declared timestamp, matching what Tipo gives any fecha_
    ''' column.
    ''' </summary>
    Public Shared Sub Tabla_Add_PROMOCION_CAMPANIA()
        Tabla("promocion_campania", "idpromocion_campania serial PRIMARY KEY, campania varchar(250), fecha_inicio timestamp, fecha_fin timestamp")
    End Sub
    ''' <summary>
    ''' Already includes fecha_fin, so Campo_add_FECHA_FIN_PROMOCION_LIQUIDACIONES only adds it
    ''' where the table exists without it.
    ''' </summary>
    Public Shared Sub Tabla_Add_PROMOCION_LIQUIDACIONES()
        Tabla("promocion_liquidaciones", "idpromocion_liquidaciones serial PRIMARY KEY, liquidacion varchar(250), fecha_inicio timestamp, fecha_fin timestamp")
    End Sub
    Public Shared Sub Tabla_Add_PROMOCION_PROMOCION_LIQUIDACIONES_DETALLE()
        Tabla("promocion_promocion_liquidaciones_detalle")
    End Sub
    ''' <summary>
    ''' codigo_marca is varchar(20), the same as Tipo's rule for codigo_ names;
    ''' idpromocion_liquidaciones is a plain integer with no constraint to the liquidation table.
    ''' </summary>
    Public Shared Sub Tabla_Add_PROMOCION_LIQUIDACIONES_MARCA()
        Tabla("promocion_liquidaciones_marca", "idpromocion_liquidaciones_marca serial PRIMARY KEY, idpromocion_liquidaciones integer, codigo_marca varchar(20)")
    End Sub
    ''' <summary>
    ''' importe is numeric(18,4), the type Tipo gives importe. idmotivo and restricciones are
    ''' declared here too, so Campo_add_IDMOTIVO_promocion_vale_automatico and
    ''' Campo_add_RESTRICCIONES_PROMOCION_VALE_AUTOMATICO only act on a table made another way.
    ''' </summary>
    Public Shared Sub Tabla_Add_PROMOCION_VALE_AUTOMATICO()
        Tabla("promocion_vale_automatico", "idpromocion_vale_automatico serial PRIMARY KEY, idsucursal integer, idmotivo integer, restricciones varchar(250), importe numeric(18,4), fecha_inicio timestamp, fecha_fin timestamp")
    End Sub
    ''' <summary>
    ''' Three codigo_ columns, each varchar(20), link a voucher rule to a brand, category and season
    ''' by code.
    ''' </summary>
    Public Shared Sub Tabla_Add_PROMOCION_VALE_AUTOMATICO_MARCA()
        Tabla("promocion_vale_automatico_marca", "idpromocion_vale_automatico_marca serial PRIMARY KEY, idpromocion_vale_automatico integer, codigo_marca varchar(20), codigo_categoria varchar(20), codigo_temporada varchar(20)")
    End Sub
    ''' <summary>
    ''' The last table-creating step, which creates reposiciones_local_marca with only the key
    ''' idreposiciones_local_marca.
    ''' </summary>
    Public Shared Sub Tabla_Add_REPOSICIONES_LOCAL_MARCA()
        Tabla("reposiciones_local_marca")
    End Sub
    ''' <summary>
    ''' Tipo reads the first piece "igv", which matches no rule, and the name does not start with
    ''' "id", so igv_adelantado becomes varchar(250). cabecera_documento_caja must already exist,
    ''' since ALTER TABLE fails on a missing table.
    ''' </summary>
    Public Shared Sub Campo_Add_Igv_Adelantado_Cabecera_Documento_Caja()
        Campo("cabecera_documento_caja", "igv_adelantado")
    End Sub
    ''' <summary>
    ''' First piece "codigo" gives varchar(20) for codigo_transaccion.
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Transaccion_Cabecera_Documento_Caja()
        Campo("cabecera_documento_caja", "codigo_transaccion")
    End Sub
    ''' <summary>
    ''' The "flag" prefix makes flag_ddelivery a char(1) column.
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_Ddelivery_Cabecera_Documento_Caja()
        Campo("cabecera_documento_caja", "flag_ddelivery")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Ubicacion_M_Familia_Categorias()
        Campo("m_familia_categorias", "codigo_ubicacion")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Inventario_Cabecera_Kardex()
        Campo("cabecera_kardex", "codigo_inventario")
    End Sub
    ''' <summary>
    ''' Only the text before the first underscore counts, so codigo_movimiento_caja_ref is typed by
    ''' "codigo" as varchar(20); the trailing "_ref" has no effect.
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Movimiento_Caja_Ref_Movimiento_Documento()
        Campo("movimiento_documento", "codigo_movimiento_caja_ref")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Transaccion_Ref_Cabecera_Documento_Caja()
        Campo("cabecera_documento_caja", "codigo_transaccion_ref")
    End Sub
    ''' <summary>
    ''' CREATE OR REPLACE overwrites any earlier body, so running it again keeps one current
    ''' definition. FM drops the padding the mask would add, commas are literal group separators,
    ''' and the 0 before the point keeps a leading zero: formatnum(1234567.891) gives '1,234,567.89'
    ''' and formatnum(0.5) gives '0.50'. Values with more integer digits than the mask holds print
    ''' as '#' characters.
    ''' </summary>
    Public Shared Sub Funcion_Add_FormatNum()
        Ejecutar("CREATE OR REPLACE FUNCTION formatnum(valor numeric) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT to_char(valor, 'FM999,999,999,999,990.00') $$")
    End Sub
    ''' <summary>
    ''' This flag goes on m_forma_pagoventa. Campo_add_flag_tarjeta_debito_m_formapago adds a column
    ''' of the same name to the separate table m_formapago.
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_Tarjeta_Debito_M_Forma_PagoVenta()
        Campo("m_forma_pagoventa", "flag_tarjeta_debito")
    End Sub
    Public Shared Sub Campo_Add_Flag_Tarjeta_Credito_M_Forma_PagoVenta()
        Campo("m_forma_pagoventa", "flag_tarjeta_credito")
    End Sub
    ''' <summary>
    ''' "cheque" is not among Tipo's numeric prefixes, so cheque_dias is created as varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Cheque_Dias_M_Forma_PagoVenta()
        Campo("m_forma_pagoventa", "cheque_dias")
    End Sub
    ''' <summary>
    ''' tarjeta_cuotas starts with "tarjeta", so it becomes varchar(250). The next step adds the
    ''' same column to the history table created by Tabla_Add_Movimiento_Documento_Caja_Historial.
    ''' </summary>
    Public Shared Sub Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja()
        Campo("movimiento_documento_caja", "tarjeta_cuotas")
    End Sub
    Public Shared Sub Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja_Historial()
        Campo("movimiento_documento_caja_historial", "tarjeta_cuotas")
    End Sub
    ''' <summary>
    ''' email has no underscore, so Tipo tests the whole word; it matches nothing and becomes
    ''' varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_EMail_Sys_Usuarios()
        Campo("sys_usuarios", "email")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Sucursal_M_Sede_Central()
        Campo("m_sede_central", "codigo_sucursal")
    End Sub
    Public Shared Sub Campo_Add_Flag_Venta_Personal_M_Forma_PagoVenta()
        Campo("m_forma_pagoventa", "flag_venta_personal")
    End Sub
    ''' <summary>
    ''' codigo_estado becomes varchar(20). cabecera_provision must exist before this and every later
    ''' step that alters it.
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Estado_Cabecera_Provision()
        Campo("cabecera_provision", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Moneda_Cabecera_Provision()
        Campo("cabecera_provision", "codigo_moneda")
    End Sub
    ''' <summary>
    ''' Split leaves "idproyecto" whole, no Case matches, and the StartsWith("id") test makes it
    ''' integer.
    ''' </summary>
    Public Shared Sub Campo_Add_IdProyecto_Cabecera_Provision()
        Campo("cabecera_provision", "idproyecto")
    End Sub
    Public Shared Sub Campo_Add_Flag_Fondo_Garantia_Cabecera_Provision()
        Campo("cabecera_provision", "flag_fondo_garantia")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Proyecto_Detalle_Provision()
        Campo("detalle_provision", "codigo_proyecto")
    End Sub
    ''' <summary>
    ''' partida matches no prefix, so it is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Partida_Detalle_Provision()
        Campo("detalle_provision", "partida")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Concepto_Detalle_Provision()
        Campo("detalle_provision", "codigo_concepto")
    End Sub
    ''' <summary>
    ''' Adds the column that Registro_Update_M_Parametros_1 later fills, so this step has to run
    ''' before that update.
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_Utilizar_Partida_M_Parametros()
        Campo("m_parametros", "flag_utilizar_partida")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Recepcion_Cabecera_Provision()
        Campo("cabecera_provision", "codigo_recepcion")
    End Sub
    ''' <summary>
    ''' "porc" is a numeric prefix, so porc_renta is numeric(18,4). A stored value keeps four
    ''' decimals, so 12.34567 is rounded to 12.3457, and at most 14 digits fit before the point.
    ''' </summary>
    Public Shared Sub Campo_Add_Porc_Renta_Cabecera_Provision()
        Campo("cabecera_provision", "porc_renta")
    End Sub
    ''' <summary>
    ''' Requires the table from Tabla_Add_Documentos_Recepcion_Cabecera; codigo_programacion becomes
    ''' varchar(20).
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Programacion_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "codigo_programacion")
    End Sub
    Public Shared Sub Campo_Add_Flag_Rechazado_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "flag_rechazado")
    End Sub
    Public Shared Sub Campo_Add_Obs_Rechazado_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "obs_rechazado")
    End Sub
    ''' <summary>
    ''' Alters the table from Tabla_Add_Documentos_Recepcion_Programacion; flag_enviado becomes
    ''' char(1).
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_Enviado_Documentos_Recepcion_Programacion()
        Campo("documentos_recepcion_programacion", "flag_enviado")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Concepto_Detalle_Chequera_Item()
        Campo("detalle_chequera_item", "codigo_concepto")
    End Sub
    Public Shared Sub Campo_Add_Partida_Detalle_Chequera_Item()
        Campo("detalle_chequera_item", "partida")
    End Sub
    ''' <summary>
    ''' The first piece is "id", which is not a Case label, but the whole name starts with "id", so
    ''' id_color is an integer like the unseparated idauditoria below.
    ''' </summary>
    Public Shared Sub Campo_Add_Id_Color_M_Estados()
        Campo("m_estados", "id_color")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Estados()
        Campo("m_estados", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Documentos_Recepcion_Programacion()
        Campo("documentos_recepcion_programacion", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Obs_Procesado_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "obs_procesado")
    End Sub
    Public Shared Sub Campo_Add_Obs_Aprobado_Cabecera_Provision()
        Campo("cabecera_provision", "obs_aprobado")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cabecera_Provision()
        Campo("cabecera_provision", "idauditoria")
    End Sub
    ''' <summary>
    ''' "secuencia" is not numeric in Tipo, so secuencia_proyecto is stored as varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Secuencia_Proyecto_Documentos_Recepcion_Programacion()
        Campo("documentos_recepcion_programacion", "secuencia_proyecto")
    End Sub
    ''' <summary>
    ''' Only the first piece "neto" is checked, so neto_pagar_soles is varchar(250), not numeric;
    ''' the same holds for the dolares column and for the documentos_recepcion_cabecera pair.
    ''' </summary>
    Public Shared Sub Campo_Add_Neto_Pagar_Soles_Cabecera_Provision()
        Campo("cabecera_provision", "neto_pagar_soles")
    End Sub
    Public Shared Sub Campo_Add_Neto_Pagar_Dolares_Cabecera_Provision()
        Campo("cabecera_provision", "neto_pagar_dolares")
    End Sub
    Public Shared Sub Campo_Add_Neto_Pagar_Soles_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "neto_pagar_soles")
    End Sub
    Public Shared Sub Campo_Add_Neto_Pagar_Dolares_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "neto_pagar_dolares")
    End Sub
    Public Shared Sub Campo_Add_Numeracion_Proyecto_Documentos_Recepcion_Programacion()
        Campo("documentos_recepcion_programacion", "numeracion_proyecto")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cabecera_Chequera()
        Campo("cabecera_chequera", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Detalle_Chequera()
        Campo("detalle_chequera", "idauditoria")
    End Sub
    ''' <summary>
    ''' proyectos has to exist from Tabla_Add_Proyectos. responsable_proyecto is typed by
    ''' "responsable" as varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Responsable_Proyecto_Proyectos()
        Campo("proyectos", "responsable_proyecto")
    End Sub
    Public Shared Sub Campo_Add_Aprueba_Programacion_Pagos_Proyectos()
        Campo("proyectos", "aprueba_programacion_pagos")
    End Sub
    Public Shared Sub Campo_Add_Entrega_Programacion_Pagos_Proyectos()
        Campo("proyectos", "entrega_programacion_pagos")
    End Sub
    Public Shared Sub Campo_Add_Recibe_Programacion_Pagos_Proyectos()
        Campo("proyectos", "recibe_programacion_pagos")
    End Sub
    ''' <summary>
    ''' fecha_inicio starts with "fecha", giving a timestamp column.
    ''' </summary>
    Public Shared Sub Campo_Add_Fecha_Inicio_Proyectos()
        Campo("proyectos", "fecha_inicio")
    End Sub
    ''' <summary>
    ''' Campo_Tipo first adds codigo_auxiliar if missing, then runs ALTER COLUMN codigo_auxiliar
    ''' TYPE varchar(20) USING codigo_auxiliar::varchar(20). An integer column is converted to its
    ''' text digits. Existing text longer than 20 characters is cut to 20, because an explicit cast
    ''' to varchar(n) truncates rather than failing.
    ''' </summary>
    Public Shared Sub Campo_Update_Codigo_Auxiliar_Detalle_Provision()
        Campo_Tipo("detalle_provision", "codigo_auxiliar")
    End Sub
    ''' <summary>
    ''' flag_opago becomes char(1) on documentos, the table that
    ''' Registro_Insert_guia_ingreso_documentos writes to.
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_OPago_Documentos()
        Campo("documentos", "flag_opago")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Documento_Detalle_Provision()
        Campo("detalle_provision", "codigo_documento")
    End Sub
    Public Shared Sub Campo_Add_Documento_Detalle_Provision()
        Campo("detalle_provision", "documento")
    End Sub
    ''' <summary>
    ''' adelanto has no underscore and matches nothing, so it is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Adelanto_Detalle_Provision()
        Campo("detalle_provision", "adelanto")
    End Sub
    Public Shared Sub Campo_Add_Transferencia_Detalle_Provision()
        Campo("detalle_provision", "transferencia")
    End Sub
    ''' <summary>
    ''' codigo_banco_ref is typed by "codigo" as varchar(20).
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Banco_Ref_Detalle_Provision()
        Campo("detalle_provision", "codigo_banco_ref")
    End Sub
    Public Shared Sub Campo_Add_Cuenta_Banco_Ref_Detalle_Provision()
        Campo("detalle_provision", "cuenta_banco_ref")
    End Sub
    ''' <summary>
    ''' Alters m_tipoidentidad, created by Tabla_Add_M_TipoIdentidad; idauditoria becomes integer.
    ''' </summary>
    Public Shared Sub Campo_Add_IdAuditoria_M_TipoIdentidad()
        Campo("m_tipoidentidad", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Admision()
        Campo("m_admision", "idauditoria")
    End Sub
    ''' <summary>
    ''' codigo_alumno becomes varchar(20) on the m_admision table from Tabla_Add_M_Admision.
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Alumno_M_Admision()
        Campo("m_admision", "codigo_alumno")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Voucher_Egreso_Detalle_Chequera()
        Campo("detalle_chequera", "codigo_voucher_egreso")
    End Sub
    Public Shared Sub Campo_Add_IdProyecto_Detalle_Chequera()
        Campo("detalle_chequera", "idproyecto")
    End Sub
    ''' <summary>
    ''' glosa matches no rule, so it is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Glosa_Documentos_Recepcion_Programacion()
        Campo("documentos_recepcion_programacion", "glosa")
    End Sub
    Public Shared Sub Campo_Add_Obs_Aprobado_Documentos_Recepcion_Programacion()
        Campo("documentos_recepcion_programacion", "obs_aprobado")
    End Sub
    Public Shared Sub Campo_Add_Obs_ReEnviado_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "obs_reenviado")
    End Sub
    ''' <summary>
    ''' Needs m_partidas from Tabla_Add_M_Partidas; flag_obra becomes char(1).
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_Obra_M_Partidas()
        Campo("m_partidas", "flag_obra")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Partidas()
        Campo("m_partidas", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Glosa_Voucher_Egreso_Cabecera()
        Campo("voucher_egreso_cabecera", "glosa")
    End Sub
    ''' <summary>
    ''' nextel matches no rule and becomes varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Nextel_M_Auxiliares()
        Campo("m_auxiliares", "nextel")
    End Sub
    ''' <summary>
    ''' The first piece "representante" matches nothing, so representante_legal is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Representante_Legal_M_Auxiliares()
        Campo("m_auxiliares", "representante_legal")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Movimiento_Provision()
        Campo("movimiento_provision", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Matricula_Curso()
        Campo("matricula_curso", "idauditoria")
    End Sub
    ''' <summary>
    ''' Alters matricula_curso from Tabla_Add_Matricula_Curso; codigo_estado becomes varchar(20).
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Estado_Matricula_Curso()
        Campo("matricula_curso", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Sys_Usuarios()
        Campo("sys_usuarios", "idauditoria")
    End Sub
    ''' <summary>
    ''' erp_grupos was declared with explicit columns, but ADD COLUMN still extends it, here with
    ''' idauditoria as integer.
    ''' </summary>
    Public Shared Sub Campo_Add_IdAuditoria_Erp_Grupos()
        Campo("erp_grupos", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Erp_Programas()
        Campo("erp_programas", "idauditoria")
    End Sub
    ''' <summary>
    ''' Adds idauditoria to erp_acceso; the triple primary key is unaffected.
    ''' </summary>
    Public Shared Sub Campo_Add_IdAuditoria_Erp_Acceso()
        Campo("erp_acceso", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Empresas()
        Campo("m_empresas", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Flag_Utilizar_Cuenta_M_Parametros()
        Campo("m_parametros", "flag_utilizar_cuenta")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Parametros()
        Campo("m_parametros", "idauditoria")
    End Sub
    ''' <summary>
    ''' Tipo checks only the first piece, so flag_dscto_precio is char(1) even though "precio"
    ''' appears later in the name.
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_Dscto_Precio_Cabecera_Documento_Caja()
        Campo("cabecera_documento_caja", "flag_dscto_precio")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cabecera_Documento_Separacion()
        Campo("cabecera_documento_separacion", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Documento_Movimiento_Documento_Separacion()
        Campo("movimiento_documento_separacion", "codigo_documento")
    End Sub
    Public Shared Sub Campo_Add_Documento_Movimiento_Documento_Separacion()
        Campo("movimiento_documento_separacion", "documento")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Proforma_Cabecera()
        Campo("proforma_cabecera", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Proforma_Proveedor()
        Campo("proforma_proveedor", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cabecera_Documento_Caja()
        Campo("cabecera_documento_caja", "idauditoria")
    End Sub
    ''' <summary>
    ''' Tipo gives varchar(250) for puerto_impresion, the same type Tabla_Add_M_CUENTA_BANCO
    ''' declares, so on that table the ALTER keeps the type. If the column has another type, USING
    ''' puerto_impresion::varchar(250) turns each value into text.
    ''' </summary>
    Public Shared Sub Campo_Update_Puerto_Impresion_M_Cuenta_Banco()
        Campo_Tipo("m_cuenta_banco", "puerto_impresion")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Productos()
        Campo("m_productos", "idauditoria")
    End Sub
    ''' <summary>
    ''' idpersona is an integer; its companion tipo_persona in the next step is varchar(250) because
    ''' "tipo" is not a prefix Tipo knows.
    ''' </summary>
    Public Shared Sub Campo_Add_IdPersona_Cabecera_Provision()
        Campo("cabecera_provision", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Cabecera_Provision()
        Campo("cabecera_provision", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Detalle_Provision()
        Campo("detalle_provision", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Detalle_Provision()
        Campo("detalle_provision", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Detalle_chequera()
        Campo("detalle_chequera", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Detalle_chequera()
        Campo("detalle_chequera", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Detalle_chequera_Item()
        Campo("detalle_chequera_item", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Detalle_chequera_Item()
        Campo("detalle_chequera_item", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Area_Trabajo()
        Campo("area_trabajo", "idauditoria")
    End Sub
    ''' <summary>
    ''' codigo_moneda becomes varchar(20) on movimiento_provision.
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Moneda_Movimiento_Provision()
        Campo("movimiento_provision", "codigo_moneda")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Cabecera_Kardex()
        Campo("cabecera_kardex", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Cabecera_Kardex()
        Campo("cabecera_kardex", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Detalle_Kardex()
        Campo("detalle_kardex", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Detalle_Kardex()
        Campo("detalle_kardex", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cabecera_Kardex()
        Campo("cabecera_kardex", "idauditoria")
    End Sub
    Public Shared Sub Registro_Update_M_Ubicacion_Geografica_1()
        Ejecutar("UPDATE m_ubicacion_geografica SET descripcion = @p0 WHERE codigo = @p1", "CALLAO", "07")
    End Sub
    Public Shared Sub Registro_Update_M_Ubicacion_Geografica_2()
        Ejecutar("UPDATE m_ubicacion_geografica SET descripcion = @p0 WHERE codigo = @p1", "LIMA", "15")
    End Sub
    ''' <summary>
    ''' flag_cancelado_detraccion becomes char(1).
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_Cancelado_Detraccion_Cabecera_Provision()
        Campo("cabecera_provision", "flag_cancelado_detraccion")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Documentos()
        Campo("documentos", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Cantidad_Atendida_Orden_Compra_Detallle_Kardex()
        Campo("detallle_kardex", "cantidad_atendida_orden_compra")
    End Sub
    Public Shared Sub Campo_Add_DTC_Detallle_Chequera_Item()
        Campo("detallle_chequera_item", "dtc")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Movimiento_Cuenta_Banco()
        Campo("movimiento_cuenta_banco", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco()
        Campo("movimiento_cuenta_banco", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Movimiento_Cuenta_Banco()
        Campo("movimiento_cuenta_banco", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Movimiento_Cuenta_Banco_Detalle()
        Campo("movimiento_cuenta_banco_detalle", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco_Detalle()
        Campo("movimiento_cuenta_banco_detalle", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Concepto_Movimiento_Cuenta_Banco_Detalle()
        Campo("movimiento_cuenta_banco_detalle", "codigo_concepto")
    End Sub
    Public Shared Sub Campo_Add_Partida_Movimiento_Cuenta_Banco_Detalle()
        Campo("movimiento_cuenta_banco_detalle", "partida")
    End Sub
    Public Shared Sub Campo_Add_IdProyecto_Movimiento_Cuenta_Banco()
        Campo("movimiento_cuenta_banco", "idproyecto")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Transferencia_Banco()
        Campo("transferencia_banco", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Transferencia_Banco()
        Campo("transferencia_banco", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Transferencia_Banco()
        Campo("transferencia_banco", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Cantidad_Atendida_Requerimiento_Detallle_Kardex()
        Campo("detallle_kardex", "cantidad_atendida_requerimiento")
    End Sub
    Public Shared Sub Campo_Add_IdRequerimiento_Detallle_Kardex()
        Campo("detallle_kardex", "idrequerimiento")
    End Sub
    ''' <summary>
    ''' Campo_Tipo reapplies varchar(250) to programa. That is the type Tabla_Add_ERP_Programas
    ''' already gives it, so a table made there keeps its type and its data.
    ''' </summary>
    Public Shared Sub Campo_Update_Programa_Erp_Programas()
        Campo_Tipo("erp_programas", "programa")
    End Sub
    Public Shared Sub Campo_Add_Flag_Recepcionado_Cabecera_Kardex()
        Campo("cabecera_kardex", "flag_recepcionado")
    End Sub
    Public Shared Sub Campo_Add_Obs_Recepcionado_Cabecera_Kardex()
        Campo("cabecera_kardex", "obs_recepcionado")
    End Sub
    ''' <summary>
    ''' Same statement as the earlier two updates, now matching the code "1501"; codigo is compared
    ''' as text, so the value must match exactly.
    ''' </summary>
    Public Shared Sub Registro_Update_M_Ubicacion_Geografica_3()
        Ejecutar("UPDATE m_ubicacion_geografica SET descripcion = @p0 WHERE codigo = @p1", "LIMA", "1501")
    End Sub
    ''' <summary>
    ''' Matches codigo "150101" only; rows with the shorter codes from the previous steps are not
    ''' touched.
    ''' </summary>
    Public Shared Sub Registro_Update_M_Ubicacion_Geografica_4()
        Ejecutar("UPDATE m_ubicacion_geografica SET descripcion = @p0 WHERE codigo = @p1", "LIMA", "150101")
    End Sub
    ''' <summary>
    ''' Alters productos from Tabla_Add_Productos; codigo_producto becomes varchar(20).
    ''' </summary>
    Public Shared Sub Campo_Add_Codigo_Producto_Productos()
        Campo("productos", "codigo_producto")
    End Sub
    Public Shared Sub Campo_Add_Obs_Aprobado_Compras_Solicitud_Cabecera()
        Campo("compras_solicitud_cabecera", "obs_aprobado")
    End Sub
    Public Shared Sub Campo_Add_Flag_Rechazado_Compras_Solicitud_Cabecera()
        Campo("compras_solicitud_cabecera", "flag_rechazado")
    End Sub
    Public Shared Sub Campo_Add_Obs_Rechazado_Compras_Solicitud_Cabecera()
        Campo("compras_solicitud_cabecera", "obs_rechazado")
    End Sub
    Public Shared Sub Campo_Add_Flag_Recepcionado_Compras_Solicitud_Cabecera()
        Campo("compras_solicitud_cabecera", "flag_recepcionado")
    End Sub
    Public Shared Sub Campo_Add_Obs_Recepcionado_Compras_Solicitud_Cabecera()
        Campo("compras_solicitud_cabecera", "obs_recepcionado")
    End Sub
    Public Shared Sub Campo_Add_Obs_ReEnviado_Compras_Solicitud_Cabecera()
        Campo("compras_solicitud_cabecera", "obs_reenviado")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Compras_Solicitud_Cabecera()
        Campo("compras_solicitud_cabecera", "tipo_persona")
    End Sub
    ''' <summary>
    ''' "cantidad" is a numeric prefix, so cantidad_proforma is numeric(18,4).
    ''' </summary>
    Public Shared Sub Campo_Add_cantidad_proforma_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "cantidad_proforma")
    End Sub
    Public Shared Sub Campo_Add_Cantidad_Atendida_Compras_Solicitud_Detalle()
        Campo("compras_solicitud_detalle", "cantidad_atendida")
    End Sub
    ''' <summary>
    ''' idkardex starts with "id" and becomes integer.
    ''' </summary>
    Public Shared Sub Campo_Add_IdKardex_Cabecera_Kardex()
        Campo("cabecera_kardex", "idkardex")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Cabecera_Kardex()
        Campo("cabecera_kardex", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdAlmacen_Cabecera_Kardex()
        Campo("cabecera_kardex", "idalmacen")
    End Sub
    Public Shared Sub Campo_Add_IdMovimiento_Cabecera_Kardex()
        Campo("cabecera_kardex", "idmovimiento")
    End Sub
    Public Shared Sub Campo_Add_IdMovimiento_Detalle_Kardex()
        Campo("detalle_kardex", "idmovimiento")
    End Sub
    Public Shared Sub Campo_Add_IdOrden_Detalle_Kardex()
        Campo("detalle_kardex", "idorden")
    End Sub
    Public Shared Sub Campo_Add_Partida_Detalle_Kardex()
        Campo("detalle_kardex", "partida")
    End Sub
    Public Shared Sub Campo_Add_IdKardex_Detalle_Kardex()
        Campo("detalle_kardex", "idkardex")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_CajaBanco()
        Campo("m_cajabanco", "idauditoria")
    End Sub
    ''' <summary>
    ''' flag_noigv is char(1) because of its "flag" prefix.
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_NoIGV_Cabecera_Provision()
        Campo("cabecera_provision", "flag_noigv")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Proyectos()
        Campo("proyectos", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Proyectos()
        Campo("proyectos", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_Proyectos()
        Campo("proyectos", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Productos()
        Campo("productos", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Marcas()
        Campo("m_marcas", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Familia_Categorias()
        Campo("m_familia_categorias", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Familia_Lineas()
        Campo("m_familia_lineas", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Familia_SubLineas()
        Campo("m_familia_sublineas", "idauditoria")
    End Sub
    ''' <summary>
    ''' abreviado matches no rule and is created as varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Abreviado_M_Familia_Categorias()
        Campo("m_familia_categorias", "abreviado")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Forma_PagoVenta()
        Campo("m_forma_pagoventa", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Movimiento_Caja_Movimiento_Documento_Separacion()
        Campo("movimiento_documento_separacion", "codigo_movimiento_caja")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Movimiento_Sep_Cabecera_Documento_Caja()
        Campo("cabecera_documento_caja", "codigo_movimiento_sep")
    End Sub
    Public Shared Sub Campo_Add_Flag_Venta_Credito_Cabecera_Documento_Caja()
        Campo("cabecera_documento_caja", "flag_venta_credito")
    End Sub
    ''' <summary>
    ''' actualizacion becomes varchar(250); the step fails if sys_credencial does not exist.
    ''' </summary>
    Public Shared Sub Campo_Add_Actualizacion_Sys_Credencial()
        Campo("sys_credencial", "actualizacion")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Cabecera_Documento()
        Campo("cabecera_documento", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Cabecera_Documento()
        Campo("cabecera_documento", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cabecera_Documento()
        Campo("cabecera_documento", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Cabecera_Documento()
        Campo("cabecera_documento", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdTransaccion_Cabecera_Documento()
        Campo("cabecera_documento", "idtransaccion")
    End Sub
    Public Shared Sub Campo_Add_IdTransaccion_Detalle_Documento()
        Campo("detalle_documento", "idtransaccion")
    End Sub
    Public Shared Sub Campo_Add_IdTransaccion_Movimiento_Documento()
        Campo("movimiento_documento", "idtransaccion")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Movimiento_Documento()
        Campo("movimiento_documento", "idauditoria")
    End Sub
    ''' <summary>
    ''' "anio" is not a known prefix, so anio_afiliado is varchar(250), as mes_afiliado is in the
    ''' next step.
    ''' </summary>
    Public Shared Sub Campo_Add_Anio_Afiliado_Detalle_Documento()
        Campo("detalle_documento", "anio_afiliado")
    End Sub
    Public Shared Sub Campo_Add_Mes_Afiliado_Detalle_Documento()
        Campo("detalle_documento", "mes_afiliado")
    End Sub
    Public Shared Sub Campo_Add_Placa_Afiliado_Detalle_Documento()
        Campo("detalle_documento", "placa_afiliado")
    End Sub
    Public Shared Sub Campo_Add_IdAlmacen_Detalle_Documento()
        Campo("detalle_documento", "idalmacen")
    End Sub
    Public Shared Sub Campo_Add_IdTransaccion_Origen_Cabecera_Documento()
        Campo("cabecera_documento", "idtransaccion_origen")
    End Sub
    Public Shared Sub Campo_Add_Flag_Detraccion_M_Partidas()
        Campo("m_partidas", "flag_detraccion")
    End Sub
    Public Shared Sub Campo_Add_Centro_Costo_Proyectos()
        Campo("proyectos", "centro_costo")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Equivalente_M_Partidas()
        Campo("m_partidas", "codigo_equivalente")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Cabecera_Provision()
        Campo("cabecera_provision", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdProvision_Cabecera_Provision()
        Campo("cabecera_provision", "idprovision")
    End Sub
    ''' <summary>
    ''' idprosision is taken as it stands; its "id" start makes it an integer.
    ''' </summary>
    Public Shared Sub Campo_Add_IdProsision_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "idprosision")
    End Sub
    Public Shared Sub Campo_Add_IdProvision_Ref_Cabecera_Provision()
        Campo("cabecera_provision", "idprovision_ref")
    End Sub
    Public Shared Sub Campo_Add_IdProvision_Detalle_Provision()
        Campo("detalle_provision", "idprovision")
    End Sub
    Public Shared Sub Campo_Add_IdProvision_Movimiento_Provision()
        Campo("movimiento_provision", "idprovision")
    End Sub
    Public Shared Sub Campo_Add_IdProvision_Detalle_chequera_Item()
        Campo("detalle_chequera_item", "idprovision")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Cabecera_Compensaciones()
        Campo("cabecera_compensaciones", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Cabecera_Compensaciones()
        Campo("cabecera_compensaciones", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cabecera_Compensaciones()
        Campo("cabecera_compensaciones", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Cabecera_Compensaciones()
        Campo("cabecera_compensaciones", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdCompensacion_Cabecera_Compensaciones()
        Campo("cabecera_compensaciones", "idcompensacion")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Detalle_Compensaciones()
        Campo("detalle_compensaciones", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Detalle_Compensaciones()
        Campo("detalle_compensaciones", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdCompensacion_Detalle_Compensaciones()
        Campo("detalle_compensaciones", "idcompensacion")
    End Sub
    Public Shared Sub Campo_Add_IdProvision_Detalle_Compensaciones()
        Campo("detalle_compensaciones", "idprovision")
    End Sub
    Public Shared Sub Campo_Add_IdTransaccion_Detalle_Compensaciones()
        Campo("detalle_compensaciones", "idtransaccion")
    End Sub
    Public Shared Sub Campo_Add_IdCompensacion_Movimiento_Provision()
        Campo("movimiento_provision", "idcompensacion")
    End Sub
    Public Shared Sub Campo_Add_IdCompensacion_Movimiento_Documento()
        Campo("movimiento_documento", "idcompensacion")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Concepto_Detalle_Compensaciones()
        Campo("detalle_compensaciones", "codigo_concepto")
    End Sub
    Public Shared Sub Campo_Add_Partida_Detalle_Compensaciones()
        Campo("detalle_compensaciones", "partida")
    End Sub
    Public Shared Sub Campo_Add_IdProyecto_Cabecera_Compensaciones()
        Campo("cabecera_compensaciones", "idproyecto")
    End Sub
    Public Shared Sub Campo_Add_DTC_Detallle_Compensaciones()
        Campo("detallle_compensaciones", "dtc")
    End Sub
    Public Shared Sub Campo_Add_IdCompensacion_Detalle_Chequera_Item()
        Campo("detalle_chequera_item", "idcompensacion")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Cabecera_Chequera()
        Campo("cabecera_chequera", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Detalle_Chequera()
        Campo("detalle_chequera", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Detalle_Chequera_Item()
        Campo("detalle_chequera_item", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Banco_Detallle_Compensaciones()
        Campo("detallle_compensaciones", "codigo_banco")
    End Sub
    Public Shared Sub Campo_Add_Cuenta_Banco_Detallle_Compensaciones()
        Campo("detallle_compensaciones", "cuenta_banco")
    End Sub
    Public Shared Sub Campo_Add_Secuencia_Detallle_Compensaciones()
        Campo("detallle_compensaciones", "secuencia")
    End Sub
    Public Shared Sub Campo_Add_Cheque_Detallle_Compensaciones()
        Campo("detallle_compensaciones", "cheque")
    End Sub
    ''' <summary>
    ''' Adds nombre_comercial as varchar(250) to m_personas from Tabla_Add_M_Personas.
    ''' </summary>
    Public Shared Sub Campo_Add_Nombre_Comercial_M_Personas()
        Campo("m_personas", "nombre_comercial")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Cabecera_Voucher()
        Campo("cabecera_voucher", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Cabecera_Voucher()
        Campo("cabecera_voucher", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cabecera_Voucher()
        Campo("cabecera_voucher", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Detalle_Voucher()
        Campo("detalle_voucher", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Detalle_Voucher()
        Campo("detalle_voucher", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Detalle_Voucher()
        Campo("detalle_voucher", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Concepto_Detalle_Voucher()
        Campo("detalle_voucher", "codigo_concepto")
    End Sub
    Public Shared Sub Campo_Add_Partida_Detalle_Voucher()
        Campo("detalle_voucher", "partida")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_Area_Trabajo()
        Campo("area_trabajo", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_Libro_Contable()
        Campo("libro_contable", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Libro_Contable()
        Campo("libro_contable", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Moneda_Cabecera_Voucher()
        Campo("cabecera_voucher", "codigo_moneda")
    End Sub
    Public Shared Sub Campo_Add_IdProyecto_Detalle_Voucher()
        Campo("detalle_voucher", "idproyecto")
    End Sub
    Public Shared Sub Campo_Add_IdProvision_Cabecera_Voucher()
        Campo("cabecera_voucher", "idprovision")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Cabecera_Provision()
        Campo("cabecera_provision", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_Flag_Predeterminado_Cabecera_Chequera()
        Campo("cabecera_chequera", "flag_predeterminado")
    End Sub
    Public Shared Sub Campo_Add_Flag_Elige_Proyecto_Sys_Usuarios()
        Campo("sys_usuarios", "flag_elige_proyecto")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Cabecera_Compensaciones()
        Campo("cabecera_compensaciones", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_IdCompensacion_Cabecera_Voucher()
        Campo("cabecera_voucher", "idcompensacion")
    End Sub
    ''' <summary>
    ''' Writes "N" to both flags, but only on rows where flag_utilizar_partida IS NULL. A second run
    ''' finds no such rows and changes nothing. A row whose partida flag is already set keeps a NULL
    ''' flag_utilizar_cuenta. Both columns must already exist from
    ''' Campo_Add_Flag_Utilizar_Partida_M_Parametros and
    ''' Campo_Add_Flag_Utilizar_Cuenta_M_Parametros.
    ''' </summary>
    Public Shared Sub Registro_Update_M_Parametros_1()
        Ejecutar("UPDATE m_parametros SET flag_utilizar_partida = @p0, flag_utilizar_cuenta = @p0 WHERE flag_utilizar_partida IS NULL", "N")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Detalle_Chequera()
        Campo("detalle_chequera", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Banco_Cabecera_Voucher()
        Campo("cabecera_voucher", "codigo_banco")
    End Sub
    Public Shared Sub Campo_Add_Cuenta_Banco_Cabecera_Voucher()
        Campo("cabecera_voucher", "cuenta_banco")
    End Sub
    Public Shared Sub Campo_Add_Secuencia_Cabecera_Voucher()
        Campo("cabecera_voucher", "secuencia")
    End Sub
    Public Shared Sub Campo_Add_Cheque_Cabecera_Voucher()
        Campo("cabecera_voucher", "cheque")
    End Sub
    Public Shared Sub Campo_Add_Cheque_Item_Detallle_Compensaciones()
        Campo("detallle_compensaciones", "cheque_item")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Libro_Contable_Automatico()
        Campo("libro_contable_automatico", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_Libro_Contable_Automatico()
        Campo("libro_contable_automatico", "codigo_estado")
    End Sub
    ''' <summary>
    ''' Builds one text of "codigo_documento documento" pairs joined by ", " in iddetalle_provision
    ''' order. concat_ws skips NULL parts, and a provision without rows yields NULL. Two rows (FT,
    ''' 001) and (RH, 002) give 'FT 001, RH 002'. PostgreSQL checks a SQL function's body on
    ''' creation, so codigo_documento, documento and idprovision must be added to detalle_provision
    ''' first.
    ''' </summary>
    Public Shared Sub Funcion_Add_Obtiene_Detalle_Provision()
        Ejecutar("CREATE OR REPLACE FUNCTION obtiene_detalle_provision(p_idprovision integer) RETURNS text LANGUAGE sql STABLE AS $$ SELECT string_agg(concat_ws(' ', d.codigo_documento, d.documento), ', ' ORDER BY d.iddetalle_provision) FROM detalle_provision d WHERE d.idprovision = p_idprovision $$")
    End Sub
    ''' <summary>
    ''' fecha has no underscore and equals the "fecha" label, so it becomes timestamp.
    ''' </summary>
    Public Shared Sub Campo_Add_Fecha_Compras_Proforma_Cabecera()
        Campo("compras_proforma_cabecera", "fecha")
    End Sub
    Public Shared Sub Campo_Add_Glosa_Compras_Proforma_Cabecera()
        Campo("compras_proforma_cabecera", "glosa")
    End Sub
    Public Shared Sub Campo_Add_Cantidad_Proforma_Compras_Solicitud_Detalle_Proforma()
        Campo("compras_solicitud_detalle_proforma", "cantidad_proforma")
    End Sub
    ''' <summary>
    ''' cantidad_proforma_solicitud is typed by "cantidad" as numeric(18,4).
    ''' </summary>
    Public Shared Sub Campo_Add_Cantidad_Proforma_Solicitud_Compras_Solicitud_Detalle_Proforma()
        Campo("compras_solicitud_detalle_proforma", "cantidad_proforma_solicitud")
    End Sub
    Public Shared Sub Campo_Add_Cantidad_Aprobada_Compras_Proforma_Proveedor_Detalle()
        Campo("compras_proforma_proveedor_detalle", "cantidad_aprobada")
    End Sub
    Public Shared Sub Campo_Add_Obs_Compras_Proforma_Proveedor_Detalle()
        Campo("compras_proforma_proveedor_detalle", "obs")
    End Sub
    ''' <summary>
    ''' Sets fecha_entrega to timestamp with USING fecha_entrega::timestamp. Every existing non-NULL
    ''' value must cast to a timestamp; if any does not, the ALTER fails and the column keeps its
    ''' old type. NULLs stay NULL.
    ''' </summary>
    Public Shared Sub Campo_Update_Fecha_Entrega_Compras_Proforma_Proveedor_Detalle()
        Campo_Tipo("compras_proforma_proveedor_detalle", "fecha_entrega")
    End Sub
    Public Shared Sub Campo_Add_ICE_Soles_Detallle_Provision()
        Campo("detallle_provision", "ice_soles")
    End Sub
    Public Shared Sub Campo_Add_ICE_Dolares_Detallle_Provision()
        Campo("detallle_provision", "ice_dolares")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Cuenta_Automatica()
        Campo("cuenta_automatica", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Cabecera_Documento()
        Campo("cabecera_documento", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_IdKardex_Cabecera_Documento()
        Campo("cabecera_documento", "idkardex")
    End Sub
    Public Shared Sub Campo_Add_IdTransaccion_Cabecera_Voucher()
        Campo("cabecera_voucher", "idtransaccion")
    End Sub
    Public Shared Sub Campo_Add_IdTransaccion_Cabecera_Kardex()
        Campo("cabecera_kardex", "idtransaccion")
    End Sub
    Public Shared Sub Campo_Add_Cuenta_Detalle_Documento()
        Campo("detalle_documento", "cuenta")
    End Sub
    Public Shared Sub Campo_Add_Partida_Detalle_Documento()
        Campo("detalle_documento", "partida")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Concepto_Detalle_Documento()
        Campo("detalle_documento", "codigo_concepto")
    End Sub
    ''' <summary>
    ''' "numero" is not a numeric prefix in Tipo, so numero_establecimiento is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Numero_Establecimiento_Cabecera_Documento()
        Campo("cabecera_documento", "numero_establecimiento")
    End Sub
    Public Shared Sub Campo_Add_Numero_Punto_Emision_Cabecera_Documento()
        Campo("cabecera_documento", "numero_punto_emision")
    End Sub
    Public Shared Sub Campo_Add_IdVendedor_Cabecera_Documento()
        Campo("cabecera_documento", "idvendedor")
    End Sub
    Public Shared Sub Campo_Add_IdProyecto_Cabecera_Documento()
        Campo("cabecera_documento", "idproyecto")
    End Sub
    Public Shared Sub Campo_Add_Autorizacion_Cabecera_Documento()
        Campo("cabecera_documento", "autorizacion")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Plan_Contable_Cuenta_Automatica()
        Campo("plan_contable_cuenta_automatica", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_Plan_Contable_Cuenta_Automatica()
        Campo("plan_contable_cuenta_automatica", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_M_CuentaBanco()
        Campo("m_cuentabanco", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_M_CuentaBanco_Cuenta()
        Campo("m_cuentabanco_cuenta", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_CuentaBanco_Cuenta()
        Campo("m_cuentabanco_cuenta", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_M_Partidas_Contable()
        Campo("m_partidas_contable", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_M_Partidas_Contable()
        Campo("m_partidas_contable", "idauditoria")
    End Sub
    ''' <summary>
    ''' movimiento on cabecera_voucher matches no rule and becomes varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Movimiento_Cabecera_Voucher()
        Campo("cabecera_voucher", "movimiento")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Movimiento_Cuenta_Banco()
        Campo("movimiento_cuenta_banco", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Detraccion_Cabecera_Provision()
        Campo("cabecera_provision", "codigo_detraccion")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Detraccion_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "codigo_detraccion")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Transferencia_Cabecera_Voucher()
        Campo("cabecera_voucher", "codigo_transferencia")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Transferencia_Banco()
        Campo("transferencia_banco", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_Flag_Pago_Masivo_M_CuentaBanco()
        Campo("m_cuentabanco", "flag_pago_masivo")
    End Sub
    Public Shared Sub Campo_Add_Flag_Detraccion_M_Personas_Cuenta_Banco()
        Campo("m_personas_cuenta_banco", "flag_detraccion")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Movimiento_Provision()
        Campo("movimiento_provision", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdProyecto_Liquidaciones_Cabecera()
        Campo("liquidaciones_cabecera", "idproyecto")
    End Sub
    ''' <summary>
    ''' The whole name "importe" is a numeric label, so this column is numeric(18,4).
    ''' </summary>
    Public Shared Sub Campo_Add_Importe_Liquidaciones_Cabecera()
        Campo("liquidaciones_cabecera", "importe")
    End Sub
    Public Shared Sub Campo_Add_Cuenta_Liquidaciones_Detalle()
        Campo("liquidaciones_detalle", "cuenta")
    End Sub
    Public Shared Sub Campo_Add_Partida_Liquidaciones_Detalle()
        Campo("liquidaciones_detalle", "partida")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Concepto_Liquidaciones_Detalle()
        Campo("liquidaciones_detalle", "codigo_concepto")
    End Sub
    ''' <summary>
    ''' analitico_contable becomes varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Analitico_Contable_Liquidaciones_Detalle()
        Campo("liquidaciones_detalle", "analitico_contable")
    End Sub
    Public Shared Sub Campo_Add_DTC_Liquidaciones_Detalle()
        Campo("liquidaciones_detalle", "dtc")
    End Sub
    Public Shared Sub Campo_Add_IdLiquidacion_Cabecera_Voucher()
        Campo("cabecera_voucher", "idliquidacion")
    End Sub
    Public Shared Sub Campo_Add_IdLiquidacion_Movimiento_Provision()
        Campo("movimiento_provision", "idliquidacion")
    End Sub
    Public Shared Sub Campo_Add_IdLiquidacion_Detalle_Chequera_Item()
        Campo("detalle_chequera_item", "idliquidacion")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Liquidaciones_Cabecera()
        Campo("liquidaciones_cabecera", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Liquidaciones_Cabecera()
        Campo("liquidaciones_cabecera", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_GLosa_Detalle_Documento()
        Campo("detalle_documento", "glosa")
    End Sub
    Public Shared Sub Campo_Add_Flag_Afecta_Inventario_Cabecera_Documento()
        Campo("cabecera_documento", "flag_afecta_inventario")
    End Sub
    Public Shared Sub Campo_Add_IdAlmacen_Cabecera_Documento()
        Campo("cabecera_documento", "idalmacen")
    End Sub
    Public Shared Sub Campo_Add_Flag_Igv_Diferido_Cabecera_Documento()
        Campo("cabecera_documento", "flag_igv_diferido")
    End Sub
    ''' <summary>
    ''' Requires m_personas_cuenta_banco from Tabla_Add_M_Personas_Cuenta_Banco; tipo_cuenta becomes
    ''' varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Tipo_Cuenta_M_Personas_Cuenta_Banco()
        Campo("m_personas_cuenta_banco", "tipo_cuenta")
    End Sub
    Public Shared Sub Campo_Add_IdPlantilla_M_CajaBanco()
        Campo("m_cajabanco", "idplantilla")
    End Sub
    Public Shared Sub Campo_Add_Secuencia_Cabecera_Provision()
        Campo("cabecera_provision", "secuencia")
    End Sub
    Public Shared Sub Campo_Add_Cheque_Cabecera_Provision()
        Campo("cabecera_provision", "cheque")
    End Sub
    ''' <summary>
    ''' On an empresas table made by Tabla_Add_Empresas this column already exists as char(1), so
    ''' ADD COLUMN IF NOT EXISTS leaves it unchanged.
    ''' </summary>
    Public Shared Sub Campo_Add_Flag_Agente_Retencion_Empresas()
        Campo("empresas", "flag_agente_retencion")
    End Sub
    Public Shared Sub Campo_Add_Flag_Fondo_Garantia_Detalle_Chequera_Item()
        Campo("detalle_chequera_item", "flag_fondo_garantia")
    End Sub
    Public Shared Sub Campo_Add_IdFinanciamiento_Cabecera_Voucher()
        Campo("cabecera_voucher", "idfinanciamiento")
    End Sub
    Public Shared Sub Campo_Add_IdFinanciamiento_Movimiento_Provision()
        Campo("movimiento_provision", "idfinanciamiento")
    End Sub
    Public Shared Sub Campo_Add_IdFinanciamiento_Cabecera_Provision()
        Campo("cabecera_provision", "idfinanciamiento")
    End Sub
    ''' <summary>
    ''' anexo_obligatorio matches nothing, so it is varchar(250), not char(1).
    ''' </summary>
    Public Shared Sub Campo_Add_Anexo_Obligatorio_Plan_Contable()
        Campo("plan_contable", "anexo_obligatorio")
    End Sub
    Public Shared Sub Campo_Add_Flag_Migrado_Plan_Contable()
        Campo("plan_contable", "flag_migrado")
    End Sub
    Public Shared Sub Campo_Add_IdTipoAnexo_Plan_Contable()
        Campo("plan_contable", "idtipoanexo")
    End Sub
    Public Shared Sub Campo_Add_IdAnexo_Detalle_Voucher()
        Campo("detalle_voucher", "idanexo")
    End Sub
    Public Shared Sub Campo_Add_IdAnexo_Detalle_Provision()
        Campo("detalle_provision", "idanexo")
    End Sub
    Public Shared Sub Campo_Add_Flag_NoExtorno_Libro_Contable()
        Campo("libro_contable", "flag_noextorno")
    End Sub
    ''' <summary>
    ''' responsable_voucher_egresos is varchar(250); empresas must exist.
    ''' </summary>
    Public Shared Sub Campo_Add_Responsable_Voucher_Egresos_Empresas()
        Campo("empresas", "responsable_voucher_egresos")
    End Sub
    Public Shared Sub Campo_Add_Revisa_Voucher_Egresos_Empresas()
        Campo("empresas", "revisa_voucher_egresos")
    End Sub
    Public Shared Sub Campo_Add_Aprueba_Voucher_Egresos_Empresas()
        Campo("empresas", "aprueba_voucher_egresos")
    End Sub
    Public Shared Sub Campo_Add_Redondeo_Soles_Detallle_Chequera_Item()
        Campo("detallle_chequera_item", "redondeo_soles")
    End Sub
    Public Shared Sub Campo_Add_Redondeo_Dolares_Detallle_Chequera_Item()
        Campo("detallle_chequera_item", "redondeo_dolares")
    End Sub
    Public Shared Sub Campo_Add_IdAnexo_Movimiento_Cuenta_Banco_Detalle()
        Campo("movimiento_cuenta_banco_detalle", "idanexo")
    End Sub
    Public Shared Sub Campo_Add_IdAnexo_Detalle_Chequera_Item()
        Campo("detalle_chequera_item", "idanexo")
    End Sub
    ''' <summary>
    ''' Adds idanexo as integer to the table from Tabla_Add_Financiamiento_Detalle.
    ''' </summary>
    Public Shared Sub Campo_Add_IdAnexo_Financiamiento_Detalle()
        Campo("financiamiento_detalle", "idanexo")
    End Sub
    Public Shared Sub Campo_Add_Redondeo_Soles_Detallle_Provision()
        Campo("detallle_provision", "redondeo_soles")
    End Sub
    Public Shared Sub Campo_Add_Redondeo_Dolares_Detallle_Provision()
        Campo("detallle_provision", "redondeo_dolares")
    End Sub
    Public Shared Sub Campo_Add_IdTransaccion_Detalle_Chequera_Item()
        Campo("detalle_chequera_item", "idtransaccion")
    End Sub
    Public Shared Sub Campo_Add_IdLiquidacion_Movimiento_Documento()
        Campo("movimiento_documento", "idliquidacion")
    End Sub
    Public Shared Sub Campo_Add_IdFinanciamiento_Movimiento_Documento()
        Campo("movimiento_documento", "idfinanciamiento")
    End Sub
    Public Shared Sub Campo_Add_Secuencia_Movimiento_Documento()
        Campo("movimiento_documento", "secuencia")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Movimiento_Documento()
        Campo("movimiento_documento", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_Centro_Costo_Documentos_Recepcion_Cabecera()
        Campo("documentos_recepcion_cabecera", "centro_costo")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Detalle_Caja_Banco()
        Campo("detalle_caja_banco", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Detalle_Caja_Banco()
        Campo("detalle_caja_banco", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Detalle_Caja_Banco()
        Campo("detalle_caja_banco", "idvoucher")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Detalle_Caja_Banco()
        Campo("detalle_caja_banco", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_IdAuditoria_Detalle_Caja_Banco()
        Campo("detalle_caja_banco", "idauditoria")
    End Sub
    Public Shared Sub Campo_Add_IdEmpresa_Detalle_Caja_Banco_Item()
        Campo("detalle_caja_banco_item", "idempresa")
    End Sub
    Public Shared Sub Campo_Add_IdPersona_Detalle_Caja_Banco_Item()
        Campo("detalle_caja_banco_item", "idpersona")
    End Sub
    Public Shared Sub Campo_Add_Tipo_Persona_Detalle_Caja_Banco_Item()
        Campo("detalle_caja_banco_item", "tipo_persona")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Concepto_Detalle_Caja_Banco_Item()
        Campo("detalle_caja_banco_item", "codigo_concepto")
    End Sub
    Public Shared Sub Campo_Add_Partida_Detalle_Caja_Banco_Item()
        Campo("detalle_caja_banco_item", "partida")
    End Sub
    Public Shared Sub Campo_Add_IdProyecto_Detalle_Caja_Banco()
        Campo("detalle_caja_banco", "idproyecto")
    End Sub
    Public Shared Sub Campo_Add_IdAnexo_Detalle_Caja_Banco_Item()
        Campo("detalle_caja_banco_item", "idanexo")
    End Sub
    Public Shared Sub Campo_Add_IdLiquidacion_Movimiento_Cuenta_Banco()
        Campo("movimiento_cuenta_banco", "idliquidacion")
    End Sub
    ''' <summary>
    ''' ingreso matches no prefix and is created as varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Ingreso_Liquidaciones_Detalle()
        Campo("liquidaciones_detalle", "ingreso")
    End Sub
    Public Shared Sub Campo_Add_IdAnexo_Liquidaciones_Detalle()
        Campo("liquidaciones_detalle", "idanexo")
    End Sub
    ''' <summary>
    ''' "tope" is not numeric in Tipo, so tope_detraccion is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_Tope_Detraccion_Sunat_Detracciones_Tipo_Bien_Servicio()
        Campo("sunat_detracciones_tipo_bien_servicio", "tope_detraccion")
    End Sub
    Public Shared Sub Campo_Add_Codigo_Estado_CentroCosto_Destino_Contable()
        Campo("centrocosto_destino_contable", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_IdAnexo_Detallle_Compensaciones()
        Campo("detallle_compensaciones", "idanexo")
    End Sub
    Public Shared Sub Campo_Add_IdVoucher_Anulado_Cabecera_Provision()
        Campo("cabecera_provision", "idvoucher_anulado")
    End Sub
    ''' <summary>
    ''' comprador becomes varchar(250) on familia_categorias.
    ''' </summary>
    Public Shared Sub Campo_Add_comprador_Familia_categorias()
        Campo("familia_categorias", "comprador")
    End Sub
    Public Shared Sub Campo_Add_comprador_Familia_lineas()
        Campo("familia_lineas", "comprador")
    End Sub
    Public Shared Sub Campo_Add_comprador_Familia_sublineas()
        Campo("familia_sublineas", "comprador")
    End Sub
    Public Shared Sub Campo_Add_iddistribucion_cabecera_documento()
        Campo("cabecera_documento", "iddistribucion")
    End Sub
    Public Shared Sub Campo_Add_idsolicitud_detalle_kardex()
        Campo("detalle_kardex", "idsolicitud")
    End Sub
    Public Shared Sub Campo_Add_codigo_moneda_compras_solicitud_cabecera()
        Campo("compras_solicitud_cabecera", "codigo_moneda")
    End Sub
    Public Shared Sub Campo_Add_usuario_creacion_compras_solicitud_cabecera()
        Campo("compras_solicitud_cabecera", "usuario_creacion")
    End Sub
    Public Shared Sub Campo_Add_usuario_aprobacion_compras_solicitud_cabecera()
        Campo("compras_solicitud_cabecera", "usuario_aprobacion")
    End Sub
    Public Shared Sub Campo_Add_numero_solicitud_compras_solicitud_cabecera()
        Campo("compras_solicitud_cabecera", "numero_solicitud")
    End Sub
    ''' <summary>
    ''' tipo_cambio starts with "tipo", which is not in the numeric list, so it is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_tipo_cambio_compras_solicitud_cabecera()
        Campo("compras_solicitud_cabecera", "tipo_cambio")
    End Sub
    Public Shared Sub Campo_Add_titulo_uso_compras_solicitud_cabecera()
        Campo("compras_solicitud_cabecera", "titulo_uso")
    End Sub
    Public Shared Sub Campo_Add_area_trabajo_compras_solicitud_cabecera()
        Campo("compras_solicitud_cabecera", "area_trabajo")
    End Sub
    ''' <summary>
    ''' importe_total is numeric(18,4) through its "importe" prefix.
    ''' </summary>
    Public Shared Sub Campo_Add_importe_total_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "importe_total")
    End Sub
    Public Shared Sub Campo_Add_idalmacen_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "idalmacen")
    End Sub
    Public Shared Sub Campo_Add_centro_costo_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "centro_costo")
    End Sub
    ''' <summary>
    ''' fecha_entrega is created here directly as timestamp, so no USING cast is needed.
    ''' </summary>
    Public Shared Sub Campo_Add_fecha_entrega_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "fecha_entrega")
    End Sub
    Public Shared Sub Campo_Add_codigo_estado_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "codigo_estado")
    End Sub
    Public Shared Sub Campo_Add_idalmacen_orden_solicitud_detalle()
        Campo("orden_solicitud_detalle", "idalmacen")
    End Sub
    ''' <summary>
    ''' deadline is a single word with no rule, so it becomes varchar(250).
    ''' </summary>
    Public Shared Sub Campo_Add_deadline_compras_proforma_cabecera()
        Campo("compras_proforma_cabecera", "deadline")
    End Sub
    Public Shared Sub Campo_Add_lugar_entrega_compras_proforma_cabecera()
        Campo("compras_proforma_cabecera", "lugar_entrega")
    End Sub
    Public Shared Sub Campo_Add_codigo_forpag_m_personas()
        Campo("m_personas", "codigo_forpag")
    End Sub
    ''' <summary>
    ''' idsolidictud is used as named; it starts with "id" and becomes integer.
    ''' </summary>
    Public Shared Sub Campo_Add_idsolidictud_compras_proforma_proveedor_detalle()
        Campo("compras_proforma_proveedor_detalle", "idsolidictud")
    End Sub
    Public Shared Sub Campo_Add_ciudad_m_personas_contacto()
        Campo("m_personas_contacto", "ciudad")
    End Sub
    Public Shared Sub Campo_Add_cantidad_atendida_solicitud_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "cantidad_atendida_solicitud")
    End Sub
    Public Shared Sub Campo_Add_idmaquinaria_cabecera_kardex()
        Campo("cabecera_kardex", "idmaquinaria")
    End Sub
    Public Shared Sub Campo_Add_iddistribucion_cabecera_kardex()
        Campo("cabecera_kardex", "iddistribucion")
    End Sub
    Public Shared Sub Campo_Add_codigo_referencia_productos()
        Campo("productos", "codigo_referencia")
    End Sub
    Public Shared Sub Campo_Add_flag_planificacion_productos()
        Campo("productos", "flag_planificacion")
    End Sub
    Public Shared Sub Campo_Add_idkardex_origen_cabecera_kardex()
        Campo("cabecera_kardex", "idkardex_origen")
    End Sub
    Public Shared Sub Campo_Add_flag_permitir_compra_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_permitir_compra")
    End Sub
    Public Shared Sub Campo_add_codigo_botella_productos()
        Campo("productos", "codigo_botella")
    End Sub
    Public Shared Sub Campo_add_codigo_caja_productos()
        Campo("productos", "codigo_caja")
    End Sub
    Public Shared Sub Campo_add_flag_retornable_productos()
        Campo("productos", "flag_retornable")
    End Sub
    ''' <summary>
    ''' factor matches nothing and is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_factor_productos()
        Campo("productos", "factor")
    End Sub
    Public Shared Sub Campo_add_centro_costo_m_sucursales()
        Campo("m_sucursales", "centro_costo")
    End Sub
    Public Shared Sub Campo_add_idsucursal_m_personas()
        Campo("m_personas", "idsucursal")
    End Sub
    Public Shared Sub Campo_add_flag_comparativo_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "flag_comparativo")
    End Sub
    Public Shared Sub Campo_add_idpersona_clientes_vendedores()
        Campo("clientes_vendedores", "idpersona")
    End Sub
    Public Shared Sub Campo_add_direccion_entrega_m_personas()
        Campo("m_personas", "direccion_entrega")
    End Sub
    Public Shared Sub Campo_add_iddistribucion_movimiento_documento()
        Campo("movimiento_documento", "iddistribucion")
    End Sub
    Public Shared Sub Campo_add_flag_retencion_movimiento_documento()
        Campo("movimiento_documento", "flag_retencion")
    End Sub
    Public Shared Sub Campo_add_documento_referencia_movimiento_documento()
        Campo("movimiento_documento", "documento_referencia")
    End Sub
    Public Shared Sub Campo_add_secuencia_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "secuencia")
    End Sub
    Public Shared Sub Campo_add_usuario_aprobacion_acuerdo_proveedor_cabecera()
        Campo("acuerdo_proveedor_cabecera", "usuario_aprobacion")
    End Sub
    Public Shared Sub Campo_add_idempresa_m_transportistas()
        Campo("m_transportistas", "idempresa")
    End Sub
    Public Shared Sub Campo_add_idlista_m_personas_clientes_canal_venta()
        Campo("clientes_canal_venta", "idlista_m_personas")
    End Sub
    Public Shared Sub Campo_add_idprecio_m_personas_clientes_canal_venta()
        Campo("clientes_canal_venta", "idprecio_m_personas")
    End Sub
    Public Shared Sub Campo_add_iddepartamento_m_personas_distribucion()
        Campo("m_personas_distribucion", "iddepartamento")
    End Sub
    ''' <summary>
    ''' latitud becomes varchar(250), and longitud in the next step likewise, since neither name
    ''' matches a numeric label.
    ''' </summary>
    Public Shared Sub Campo_add_latitud_m_personas_distribucion()
        Campo("m_personas_distribucion", "latitud")
    End Sub
    Public Shared Sub Campo_add_longitud_m_personas_distribucion()
        Campo("m_personas_distribucion", "longitud")
    End Sub
    Public Shared Sub Campo_add_partida_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "partida")
    End Sub
    Public Shared Sub Campo_add_partida_compras_solicitud_detalle_proforma()
        Campo("compras_solicitud_detalle_proforma", "partida")
    End Sub
    Public Shared Sub Campo_add_partida_compras_proforma_comparativo_detalle()
        Campo("compras_proforma_comparativo_detalle", "partida")
    End Sub
    Public Shared Sub Campo_add_partida_compras_proforma_proveedor_detalle()
        Campo("compras_proforma_proveedor_detalle", "partida")
    End Sub
    Public Shared Sub Campo_add_partida_compras_orden_detalle()
        Campo("compras_orden_detalle", "partida")
    End Sub
    ''' <summary>
    ''' Already declared in Tabla_Add_LISTA_PRECIOS_CABECERA, so this only adds the char(1) column
    ''' where that table exists without it.
    ''' </summary>
    Public Shared Sub Campo_add_flag_precio_editable_lista_precios_cabecera()
        Campo("lista_precios_cabecera", "flag_precio_editable")
    End Sub
    Public Shared Sub Campo_add_flag_descuento_editable_lista_precios_cabecera()
        Campo("lista_precios_cabecera", "flag_descuento_editable")
    End Sub
    Public Shared Sub Campo_add_flag_nc_otro_pos_movimiento_documento()
        Campo("movimiento_documento", "flag_nc_otro_pos")
    End Sub
    Public Shared Sub Campo_add_gift_card_otro_pos_movimiento_documento()
        Campo("movimiento_documento", "gift_card_otro_pos")
    End Sub
    ''' <summary>
    ''' gift_fecha is typed by its first piece "gift", so it is varchar(250); the later "fecha" is
    ''' ignored.
    ''' </summary>
    Public Shared Sub Campo_add_gift_fecha_movimiento_documento()
        Campo("movimiento_documento", "gift_fecha")
    End Sub
    ''' <summary>
    ''' nc_saldo starts with "nc", which matches no rule, so it is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_nc_saldo_movimiento_documento()
        Campo("movimiento_documento", "nc_saldo")
    End Sub
    Public Shared Sub Campo_add_nc_documento_movimiento_documento()
        Campo("movimiento_documento", "nc_documento")
    End Sub
    Public Shared Sub Campo_add_nc_fecha_movimiento_documento()
        Campo("movimiento_documento", "nc_fecha")
    End Sub
    Public Shared Sub Campo_add_nc_origen_movimiento_documento()
        Campo("movimiento_documento", "nc_origen")
    End Sub
    Public Shared Sub Campo_add_tarjeta_cuotas_movimiento_documento()
        Campo("movimiento_documento", "tarjeta_cuotas")
    End Sub
    Public Shared Sub Campo_add_idtransaccion_referencia_cabecera_documento()
        Campo("cabecera_documento", "idtransaccion_referencia")
    End Sub
    Public Shared Sub Campo_add_flag_venta_credito_cabecera_documento()
        Campo("cabecera_documento", "flag_venta_credito")
    End Sub
    Public Shared Sub Campo_add_flag_adelanto_cabecera_documento()
        Campo("cabecera_documento", "flag_adelanto")
    End Sub
    ''' <summary>
    ''' precio_unitario_real is numeric(18,4) through "precio".
    ''' </summary>
    Public Shared Sub Campo_add_precio_unitario_real_detalle_documento()
        Campo("detalle_documento", "precio_unitario_real")
    End Sub
    ''' <summary>
    ''' porc_descuento_real is numeric(18,4) through "porc".
    ''' </summary>
    Public Shared Sub Campo_add_porc_descuento_real_detalle_documento()
        Campo("detalle_documento", "porc_descuento_real")
    End Sub
    Public Shared Sub Campo_add_glosa_descuento_detalle_documento()
        Campo("detalle_documento", "glosa_descuento")
    End Sub
    Public Shared Sub Campo_add_idtransportista_cabecera_kardex()
        Campo("cabecera_kardex", "idtransportista")
    End Sub
    Public Shared Sub Campo_add_importe_transporte_cabecera_documento()
        Campo("cabecera_documento", "importe_transporte")
    End Sub
    Public Shared Sub Campo_add_codigo_gift_cabecera_documento()
        Campo("cabecera_documento", "codigo_gift")
    End Sub
    Public Shared Sub Campo_add_idmaquinaria_detalle_kardex()
        Campo("detalle_kardex", "idmaquinaria")
    End Sub
    ''' <summary>
    ''' caja becomes varchar(250); inventarios_orden_distribucion_cabecera must exist.
    ''' </summary>
    Public Shared Sub Campo_add_caja_inventarios_orden_distribucion_cabecera()
        Campo("inventarios_orden_distribucion_cabecera", "caja")
    End Sub
    ''' <summary>
    ''' total_efectivo is typed by "total", which matches nothing, so it is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_total_efectivo_inventarios_orden_distribucion_cabecera()
        Campo("inventarios_orden_distribucion_cabecera", "total_efectivo")
    End Sub
    Public Shared Sub Campo_add_total_noefectivo_inventarios_orden_distribucion_cabecera()
        Campo("inventarios_orden_distribucion_cabecera", "total_noefectivo")
    End Sub
    ''' <summary>
    ''' Case labels match whole pieces, so "por" does not count as "porc"; por_rendir is
    ''' varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_por_rendir_inventarios_orden_distribucion_cabecera()
        Campo("inventarios_orden_distribucion_cabecera", "por_rendir")
    End Sub
    Public Shared Sub Campo_add_idmovimiento_inventarios_orden_distribucion_cabecera()
        Campo("inventarios_orden_distribucion_cabecera", "idmovimiento")
    End Sub
    Public Shared Sub Campo_add_fecha_liquidacion_inventarios_orden_distribucion_cabecera()
        Campo("inventarios_orden_distribucion_cabecera", "fecha_liquidacion")
    End Sub
    Public Shared Sub Campo_add_codigo_banco_inventarios_orden_distribucion_cabecera()
        Campo("inventarios_orden_distribucion_cabecera", "codigo_banco")
    End Sub
    Public Shared Sub Campo_add_cuenta_banco_inventarios_orden_distribucion_cabecera()
        Campo("inventarios_orden_distribucion_cabecera", "cuenta_banco")
    End Sub
    Public Shared Sub Campo_add_idalmacen_destino_cabecera_kardex()
        Campo("cabecera_kardex", "idalmacen_destino")
    End Sub
    Public Shared Sub Campo_add_idkardex_destino_cabecera_kardex()
        Campo("cabecera_kardex", "idkardex_destino")
    End Sub
    Public Shared Sub Campo_add_flag_itinerante_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_itinerante")
    End Sub
    Public Shared Sub Campo_add_idbandeja_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "idbandeja")
    End Sub
    Public Shared Sub Campo_add_flag_notaventa_documentos()
        Campo("documentos", "flag_notaventa")
    End Sub
    Public Shared Sub Campo_add_flag_venta_personal_m_formapago()
        Campo("m_formapago", "flag_venta_personal")
    End Sub
    Public Shared Sub Campo_add_flag_gift_card_m_formapago()
        Campo("m_formapago", "flag_gift_card")
    End Sub
    Public Shared Sub Campo_add_flag_vale_m_formapago()
        Campo("m_formapago", "flag_vale")
    End Sub
    Public Shared Sub Campo_add_idplantilla_documentos_series()
        Campo("documentos_series", "idplantilla")
    End Sub
    Public Shared Sub Campo_add_flag_predeterminado_documentos_series()
        Campo("documentos_series", "flag_predeterminado")
    End Sub
    Public Shared Sub Campo_add_cuenta_banco_documentos_series()
        Campo("documentos_series", "cuenta_banco")
    End Sub
    Public Shared Sub Campo_add_codigo_banco_documentos_series()
        Campo("documentos_series", "codigo_banco")
    End Sub
    Public Shared Sub Campo_add_operacion_banco_movimiento_cuenta_banco()
        Campo("movimiento_cuenta_banco", "operacion_banco")
    End Sub
    Public Shared Sub Campo_add_anticipo_regularizacion_movimiento_cuenta_banco()
        Campo("movimiento_cuenta_banco", "anticipo_regularizacion")
    End Sub
    ''' <summary>
    ''' gift_saldo becomes varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_gift_saldo_movimiento_documento()
        Campo("movimiento_documento", "gift_saldo")
    End Sub
    Public Shared Sub Campo_add_serie_impresora_m_cuentabanco()
        Campo("m_cuentabanco", "serie_impresora")
    End Sub
    Public Shared Sub Campo_add_serie_documento_m_cuentabanco()
        Campo("m_cuentabanco", "serie_documento")
    End Sub
    ''' <summary>
    ''' numero_actual is varchar(250) because "numero" is not a numeric prefix.
    ''' </summary>
    Public Shared Sub Campo_add_numero_actual_m_cuentabanco()
        Campo("m_cuentabanco", "numero_actual")
    End Sub
    ''' <summary>
    ''' puerto_impresion goes on m_cuentabanco as varchar(250), the same type m_cuenta_banco
    ''' declares for it.
    ''' </summary>
    Public Shared Sub Campo_add_puerto_impresion_m_cuentabanco()
        Campo("m_cuentabanco", "puerto_impresion")
    End Sub
    Public Shared Sub Campo_add_flag_touch_panel_m_cuentabanco()
        Campo("m_cuentabanco", "flag_touch_panel")
    End Sub
    Public Shared Sub Campo_add_idsucursal_m_cuentabanco()
        Campo("m_cuentabanco", "idsucursal")
    End Sub
    Public Shared Sub Campo_add_flag_pos_m_cuentabanco()
        Campo("m_cuentabanco", "flag_pos")
    End Sub
    Public Shared Sub Campo_add_flag_ticket_m_cuentabanco()
        Campo("m_cuentabanco", "flag_ticket")
    End Sub
    ''' <summary>
    ''' sys_parametros_comercial made by Tabla_Add_SYS_PARAMETROS_COMERCIAL already has this column,
    ''' so the statement does nothing there.
    ''' </summary>
    Public Shared Sub Campo_add_flag_tiene_pos_SYS_PARAMETROS_COMERCIAL()
        Campo("sys_parametros_comercial", "flag_tiene_pos")
    End Sub
    Public Shared Sub Campo_add_flag_tiene_ticket_SYS_PARAMETROS_COMERCIAL()
        Campo("sys_parametros_comercial", "flag_tiene_ticket")
    End Sub
    Public Shared Sub Campo_add_flag_numerador_caja_SYS_PARAMETROS_COMERCIAL()
        Campo("sys_parametros_comercial", "flag_numerador_caja")
    End Sub
    Public Shared Sub Campo_add_idsucursal_documentos_series()
        Campo("documentos_series", "idsucursal")
    End Sub
    Public Shared Sub Campo_add_flag_cheque_m_formapago()
        Campo("m_formapago", "flag_cheque")
    End Sub
    Public Shared Sub Campo_add_idvoucher_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
        Campo("inventarios_orden_distribucion_cabecera", "idvoucher")
    End Sub
    Public Shared Sub Campo_add_idvoucher_liquidacion_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
        Campo("inventarios_orden_distribucion_cabecera", "idvoucher_liquidacion")
    End Sub
    Public Shared Sub Campo_add_importe_anticipo_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
        Campo("inventarios_orden_distribucion_cabecera", "importe_anticipo")
    End Sub
    Public Shared Sub Campo_add_idobra_cabecera_kardex()
        Campo("cabecera_kardex", "idobra")
    End Sub
    Public Shared Sub Campo_add_flag_maquinaria_productos()
        Campo("productos", "flag_maquinaria")
    End Sub
    Public Shared Sub Campo_add_idmaquinaria_requerimiento_kardex_detalle()
        Campo("requerimiento_kardex_detalle", "idmaquinaria")
    End Sub
    Public Shared Sub Campo_add_idproyecto_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "idproyecto")
    End Sub
    Public Shared Sub Campo_add_flag_complementario_compras_orden_detalle()
        Campo("compras_orden_detalle", "flag_complementario")
    End Sub
    Public Shared Sub Campo_add_idmovimiento_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
        Campo("inventarios_orden_distribucion_cabecera", "idmovimiento_cheques")
    End Sub
    Public Shared Sub Campo_add_cuenta_banco_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
        Campo("inventarios_orden_distribucion_cabecera", "cuenta_banco_cheques")
    End Sub
    ''' <summary>
    ''' codigo_banco_cheques_cheques is taken as named and becomes varchar(20).
    ''' </summary>
    Public Shared Sub Campo_add_codigo_banco_cheques_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
        Campo("inventarios_orden_distribucion_cabecera", "codigo_banco_cheques_cheques")
    End Sub
    Public Shared Sub Campo_add_flag_transferido_cheques_recibidos()
        Campo("cheques_recibidos", "flag_transferido")
    End Sub
    Public Shared Sub Campo_add_codigo_banco_cheques_recibidos()
        Campo("cheques_recibidos", "codigo_banco")
    End Sub
    Public Shared Sub Campo_add_cuenta_banco_cheques_recibidos()
        Campo("cheques_recibidos", "cuenta_banco")
    End Sub
    Public Shared Sub Campo_add_flag_consignacion_cabecera_kardex()
        Campo("cabecera_kardex", "flag_consignacion")
    End Sub
    Public Shared Sub Campo_add_flag_consignacion_ALMACENES_MOVIMIENTOS()
        Campo("almacenes_movimientos", "flag_consignacion")
    End Sub
    ''' <summary>
    ''' porc_descuento is numeric(18,4).
    ''' </summary>
    Public Shared Sub Campo_add_porc_descuento_detalle_kardex()
        Campo("detalle_kardex", "porc_descuento")
    End Sub
    ''' <summary>
    ''' importe_subtotal is numeric(18,4), as are importe_impuesto and importe_total in the next two
    ''' steps.
    ''' </summary>
    Public Shared Sub Campo_add_importe_subtotal_detalle_kardex()
        Campo("detalle_kardex", "importe_subtotal")
    End Sub
    Public Shared Sub Campo_add_importe_impuesto_detalle_kardex()
        Campo("detalle_kardex", "importe_impuesto")
    End Sub
    Public Shared Sub Campo_add_importe_total_detalle_kardex()
        Campo("detalle_kardex", "importe_total")
    End Sub
    Public Shared Sub Campo_add_flag_inafecto_detalle_kardex()
        Campo("detalle_kardex", "flag_inafecto")
    End Sub
    Public Shared Sub Campo_add_flag_consignacion_cabecera_documento()
        Campo("cabecera_documento", "flag_consignacion")
    End Sub
    Public Shared Sub Campo_add_mes_gasto_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "mes_gasto")
    End Sub
    Public Shared Sub Campo_add_cuenta_compras_orden_detalle()
        Campo("compras_orden_detalle", "cuenta")
    End Sub
    Public Shared Sub Campo_add_flag_efectivo_m_formapago()
        Campo("m_formapago", "flag_efectivo")
    End Sub
    ''' <summary>
    ''' tecla_tajo matches no rule and is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_tecla_tajo_m_formapago()
        Campo("m_formapago", "tecla_tajo")
    End Sub
    Public Shared Sub Campo_add_flag_notacredito_m_formapago()
        Campo("m_formapago", "flag_notacredito")
    End Sub
    Public Shared Sub Campo_add_flag_pagocredito_m_formapago()
        Campo("m_formapago", "flag_pagocredito")
    End Sub
    Public Shared Sub Campo_add_flag_canje_m_formapago()
        Campo("m_formapago", "flag_canje")
    End Sub
    Public Shared Sub Campo_add_flag_tarjeta_debito_m_formapago()
        Campo("m_formapago", "flag_tarjeta_debito")
    End Sub
    Public Shared Sub Campo_add_flag_tarjeta_credito_m_formapago()
        Campo("m_formapago", "flag_tarjeta_credito")
    End Sub
    Public Shared Sub Campo_add_idguia_detalle_kardex()
        Campo("detalle_kardex", "idguia")
    End Sub
    Public Shared Sub Campo_add_flag_ppto_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "flag_ppto")
    End Sub
    Public Shared Sub Campo_add_usuario_aprobador_ppto_orden_cabecera()
        Campo("orden_cabecera", "usuario_aprobador_ppto")
    End Sub
    Public Shared Sub Campo_add_flag_venta_guia_comercial_parametros()
        Campo("comercial_parametros", "flag_venta_guia")
    End Sub
    Public Shared Sub Campo_add_cuenta_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "cuenta")
    End Sub
    Public Shared Sub Campo_add_constancia_inscripcion_m_transportistas()
        Campo("m_transportistas", "constancia_inscripcion")
    End Sub
    Public Shared Sub Campo_add_glosa_detalle_detalle_kardex()
        Campo("detalle_kardex", "glosa_detalle")
    End Sub
    Public Shared Sub Campo_add_usuario_comprador_familia_categorias()
        Campo("familia_categorias", "usuario_comprador")
    End Sub
    Public Shared Sub Campo_add_usuario_comprador_familia_lineas()
        Campo("familia_lineas", "usuario_comprador")
    End Sub
    Public Shared Sub Campo_add_usuario_comprador_familia_sublineas()
        Campo("familia_sublineas", "usuario_comprador")
    End Sub
    Public Shared Sub Campo_add_codigo_forpag_compras_proforma_cabecera()
        Campo("compras_proforma_cabecera", "codigo_forpag")
    End Sub
    Public Shared Sub Campo_add_tiempo_entrega_compras_proforma_cabecera()
        Campo("compras_proforma_cabecera", "tiempo_entrega")
    End Sub
    Public Shared Sub Campo_add_titulo_uso_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "titulo_uso")
    End Sub
    Public Shared Sub Campo_add_flag_aprobado_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "flag_aprobado")
    End Sub
    Public Shared Sub Campo_add_usuario_aprobacion_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "usuario_aprobacion")
    End Sub
    Public Shared Sub Campo_add_area_trabajo_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "area_trabajo")
    End Sub
    Public Shared Sub Campo_add_tipo_persona_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "tipo_persona")
    End Sub
    Public Shared Sub Campo_add_referencia_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "referencia")
    End Sub
    Public Shared Sub Campo_add_importe_descuento_global_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "importe_descuento_global")
    End Sub
    Public Shared Sub Campo_add_flag_ppto_aprobacion_grupo_cabecera()
        Campo("aprobacion_grupo_cabecera", "flag_ppto")
    End Sub
    Public Shared Sub Campo_add_numero_solicitud_compras_orden_detalle()
        Campo("compras_orden_detalle", "numero_solicitud")
    End Sub
    Public Shared Sub Campo_add_idmaquinaria_compras_orden_detalle()
        Campo("compras_orden_detalle", "idmaquinaria")
    End Sub
    Public Shared Sub Campo_add_precio_referencial_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "precio_referencial")
    End Sub
    Public Shared Sub Campo_add_idcentrogestion_compras_solicitud_detalle_distribucion()
        Campo("compras_solicitud_detalle_distribucion", "idcentrogestion")
    End Sub
    Public Shared Sub Campo_add_flag_venta_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_venta")
    End Sub
    Public Shared Sub Campo_add_responsable_separaciones_cabecera()
        Campo("separaciones_cabecera", "responsable")
    End Sub
    Public Shared Sub Campo_add_flag_recepcionado_requerimiento_kardex_cabecera()
        Campo("requerimiento_kardex_cabecera", "flag_recepcionado")
    End Sub
    Public Shared Sub Campo_add_idproyecto_requerimiento_kardex_cabecera()
        Campo("requerimiento_kardex_cabecera", "idproyecto")
    End Sub
    Public Shared Sub Campo_add_flag_rechazado_requerimiento_kardex_cabecera()
        Campo("requerimiento_kardex_cabecera", "flag_rechazado")
    End Sub
    Public Shared Sub Campo_add_tipo_persona_requerimiento_kardex_cabecera()
        Campo("requerimiento_kardex_cabecera", "tipo_persona")
    End Sub
    Public Shared Sub Campo_add_obs_aprobado_requerimiento_kardex_cabecera()
        Campo("requerimiento_kardex_cabecera", "obs_aprobado")
    End Sub
    Public Shared Sub Campo_add_obs_recepcionado_requerimiento_kardex_cabecera()
        Campo("requerimiento_kardex_cabecera", "obs_recepcionado")
    End Sub
    Public Shared Sub Campo_add_idvendedor_cabecera_kardex()
        Campo("cabecera_kardex", "idvendedor")
    End Sub
    ''' <summary>
    ''' "peso" is not a numeric prefix, so peso on compras_orden_detalle_centrocosto is
    ''' varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_peso_compras_orden_detalle_centrocosto()
        Campo("compras_orden_detalle_centrocosto", "peso")
    End Sub
    Public Shared Sub Campo_add_peso_compras_solicitud_detalle_centrocosto()
        Campo("compras_solicitud_detalle_centrocosto", "peso")
    End Sub
    ''' <summary>
    ''' cuenta_gasto is varchar(250), as are the other cuenta_ columns on the familia plan tables.
    ''' </summary>
    Public Shared Sub Campo_add_cuenta_gasto_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
        Campo("familia_categorias_plan_contable", "cuenta_gasto")
    End Sub
    Public Shared Sub Campo_add_cuenta_costo_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
        Campo("familia_categorias_plan_contable", "cuenta_costo")
    End Sub
    Public Shared Sub Campo_add_cuenta_gasto_FAMILIA_LINEAS_PLAN_CONTABLE()
        Campo("familia_lineas_plan_contable", "cuenta_gasto")
    End Sub
    Public Shared Sub Campo_add_cuenta_costo_FAMILIA_LINEAS_PLAN_CONTABLE()
        Campo("familia_lineas_plan_contable", "cuenta_costo")
    End Sub
    Public Shared Sub Campo_add_cuenta_gasto_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
        Campo("familia_sublineas_plan_contable", "cuenta_gasto")
    End Sub
    Public Shared Sub Campo_add_cuenta_costo_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
        Campo("familia_sublineas_plan_contable", "cuenta_costo")
    End Sub
    Public Shared Sub Campo_add_cuenta_compra_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
        Campo("familia_categorias_plan_contable", "cuenta_compra")
    End Sub
    Public Shared Sub Campo_add_cuenta_activo_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
        Campo("familia_categorias_plan_contable", "cuenta_activo")
    End Sub
    Public Shared Sub Campo_add_cuenta_compra_FAMILIA_LINEAS_PLAN_CONTABLE()
        Campo("familia_lineas_plan_contable", "cuenta_compra")
    End Sub
    Public Shared Sub Campo_add_cuenta_activo_FAMILIA_LINEAS_PLAN_CONTABLE()
        Campo("familia_lineas_plan_contable", "cuenta_activo")
    End Sub
    Public Shared Sub Campo_add_cuenta_compra_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
        Campo("familia_sublineas_plan_contable", "cuenta_compra")
    End Sub
    Public Shared Sub Campo_add_cuenta_activo_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
        Campo("familia_sublineas_plan_contable", "cuenta_activo")
    End Sub
    Public Shared Sub Campo_add_cuenta_venta_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
        Campo("familia_categorias_plan_contable", "cuenta_venta")
    End Sub
    Public Shared Sub Campo_add_cuenta_venta_FAMILIA_LINEAS_PLAN_CONTABLE()
        Campo("familia_lineas_plan_contable", "cuenta_venta")
    End Sub
    Public Shared Sub Campo_add_cuenta_venta_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
        Campo("familia_sublineas_plan_contable", "cuenta_venta")
    End Sub
    Public Shared Sub Campo_add_flag_solicitud_aprobacion_grupo_cabecera()
        Campo("aprobacion_grupo_cabecera", "flag_solicitud")
    End Sub
    Public Shared Sub Campo_add_obs_cerrado_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "obs_cerrado")
    End Sub
    Public Shared Sub Campo_add_idcategoria_FAMILIA_LINEAS_PLAN_CONTABLE()
        Campo("familia_lineas_plan_contable", "idcategoria")
    End Sub
    Public Shared Sub Campo_add_idcategoria_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
        Campo("familia_sublineas_plan_contable", "idcategoria")
    End Sub
    Public Shared Sub Campo_add_idlinea_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
        Campo("familia_sublineas_plan_contable", "idlinea")
    End Sub
    Public Shared Sub Campo_add_cantidad_atendida_solicitud_compras_orden_detalle()
        Campo("compras_orden_detalle", "cantidad_atendida_solicitud")
    End Sub
    Public Shared Sub Campo_add_cantidad_atendida_proforma_compras_orden_detalle()
        Campo("compras_orden_detalle", "cantidad_atendida_proforma")
    End Sub
    Public Shared Sub Campo_add_fecha_entrega_compras_orden_detalle()
        Campo("compras_orden_detalle", "fecha_entrega")
    End Sub
    Public Shared Sub Campo_add_flag_impresion_documento_documentos_series()
        Campo("documentos_series", "flag_impresion_documento")
    End Sub
    Public Shared Sub Campo_add_IDEMPRESA_m_sucursales()
        Campo("m_sucursales", "idempresa")
    End Sub
    Public Shared Sub Campo_add_NOMBRE_TIENDA_m_sucursales()
        Campo("m_sucursales", "nombre_tienda")
    End Sub
    Public Shared Sub Campo_add_GIRO_RUBRO_m_sucursales()
        Campo("m_sucursales", "giro_rubro")
    End Sub
    Public Shared Sub Campo_add_DIRECCION1_m_sucursales()
        Campo("m_sucursales", "direccion1")
    End Sub
    Public Shared Sub Campo_add_DIRECCION2_m_sucursales()
        Campo("m_sucursales", "direccion2")
    End Sub
    Public Shared Sub Campo_add_TELEFONO_m_sucursales()
        Campo("m_sucursales", "telefono")
    End Sub
    Public Shared Sub Campo_add_IDALMACEN_m_sucursales()
        Campo("m_sucursales", "idalmacen")
    End Sub
    Public Shared Sub Campo_add_IDLISTA_m_sucursales()
        Campo("m_sucursales", "idlista")
    End Sub
    Public Shared Sub Campo_add_IDPRECIO_m_sucursales()
        Campo("m_sucursales", "idprecio")
    End Sub
    Public Shared Sub Campo_add_IDCANAL_m_sucursales()
        Campo("m_sucursales", "idcanal")
    End Sub
    ''' <summary>
    ''' puerto_ticketera becomes varchar(250) on m_sucursales.
    ''' </summary>
    Public Shared Sub Campo_add_PUERTO_TICKETERA_m_sucursales()
        Campo("m_sucursales", "puerto_ticketera")
    End Sub
    Public Shared Sub Campo_add_TIPO_NEGOCIO_m_sucursales()
        Campo("m_sucursales", "tipo_negocio")
    End Sub
    Public Shared Sub Campo_add_flag_separacion_cabecera_kardex()
        Campo("cabecera_kardex", "flag_separacion")
    End Sub
    Public Shared Sub Campo_add_obs_rechazado_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "obs_rechazado")
    End Sub
    Public Shared Sub Campo_add_obs_atendido_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "obs_atendido")
    End Sub
    Public Shared Sub Campo_add_doc_ticket_boleta_comercial_parametros()
        Campo("comercial_parametros", "doc_ticket_boleta")
    End Sub
    Public Shared Sub Campo_add_doc_boleta_manual_comercial_parametros()
        Campo("comercial_parametros", "doc_boleta_manual")
    End Sub
    Public Shared Sub Campo_add_doc_ticket_factura_comercial_parametros()
        Campo("comercial_parametros", "doc_ticket_factura")
    End Sub
    Public Shared Sub Campo_add_doc_factura_manual_comercial_parametros()
        Campo("comercial_parametros", "doc_factura_manual")
    End Sub
    Public Shared Sub Campo_add_doc_ticket_notacredito_comercial_parametros()
        Campo("comercial_parametros", "doc_ticket_notacredito")
    End Sub
    Public Shared Sub Campo_add_doc_notacredito_manual_comercial_parametros()
        Campo("comercial_parametros", "doc_notacredito_manual")
    End Sub
    ''' <summary>
    ''' empresas made by Tabla_Add_Empresas already has idcolor with DEFAULT 0, so nothing changes.
    ''' Where this step creates the column, it is a plain integer and new rows get NULL.
    ''' </summary>
    Public Shared Sub Campo_add_idcolor_empresas()
        Campo("empresas", "idcolor")
    End Sub
    Public Shared Sub Campo_add_idkardex_produccion_costos()
        Campo("produccion_costos", "idkardex")
    End Sub
    Public Shared Sub Campo_add_tipo_impresion_documentos()
        Campo("documentos", "tipo_impresion")
    End Sub
    Public Shared Sub Campo_add_doc_ticket_comercial_parametros()
        Campo("comercial_parametros", "doc_ticket")
    End Sub
    Public Shared Sub Campo_add_flag_notacredito_cabecera_documento()
        Campo("cabecera_documento", "flag_notacredito")
    End Sub
    Public Shared Sub Campo_add_flag_acuerdo_compras_orden_detalle()
        Campo("compras_orden_detalle", "flag_acuerdo")
    End Sub
    Public Shared Sub Campo_add_idkardex_consignacion_cabecera_kardex()
        Campo("cabecera_kardex", "idkardex_consignacion")
    End Sub
    Public Shared Sub Campo_add_flag_venta_inafecta_cabecera_documento()
        Campo("cabecera_documento", "flag_venta_inafecta")
    End Sub
    Public Shared Sub Campo_add_flag_transferencia_gratuita_cabecera_documento()
        Campo("cabecera_documento", "flag_transferencia_gratuita")
    End Sub
    Public Shared Sub Campo_add_fecha_cobranza_movimiento_documento()
        Campo("movimiento_documento", "fecha_cobranza")
    End Sub
    Public Shared Sub Campo_add_IDINVENTARIO_CABECERA_KARDEX()
        Campo("cabecera_kardex", "idinventario")
    End Sub
    Public Shared Sub Campo_add_flag_verdetallepe_inventarios_parametros()
        Campo("inventarios_parametros", "flag_verdetallepe")
    End Sub
    Public Shared Sub Campo_add_flag_verdetalleps_inventarios_parametros()
        Campo("inventarios_parametros", "flag_verdetalleps")
    End Sub
    Public Shared Sub Campo_add_cuenta_activo_productos()
        Campo("productos", "cuenta_activo")
    End Sub
    Public Shared Sub Campo_add_cuenta_gasto_productos()
        Campo("productos", "cuenta_gasto")
    End Sub
    Public Shared Sub Campo_add_cuenta_costo_productos()
        Campo("productos", "cuenta_costo")
    End Sub
    Public Shared Sub Campo_add_tipo_compra_compras_solicitud_detalle()
        Campo("compras_solicitud_detalle", "tipo_compra")
    End Sub
    Public Shared Sub Campo_add_tipo_compra_compras_orden_detalle()
        Campo("compras_orden_detalle", "tipo_compra")
    End Sub
    Public Shared Sub Campo_add_idpersona_m_insumos_linea_proveedor()
        Campo("m_insumos_linea_proveedor", "idpersona")
    End Sub
    Public Shared Sub Campo_add_idpersona_M_DISENO_PROVEEDOR()
        Campo("m_diseno_proveedor", "idpersona")
    End Sub
    ''' <summary>
    ''' comision matches no numeric label, so it is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_comision_productos()
        Campo("productos", "comision")
    End Sub
    ''' <summary>
    ''' minicodigo has no underscore and is not exactly "codigo", so it falls through to
    ''' varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_minicodigo_m_personas()
        Campo("m_personas", "minicodigo")
    End Sub
    Public Shared Sub Campo_add_idpersona_productos()
        Campo("productos", "idpersona")
    End Sub
    Public Shared Sub Campo_add_idempresa_cabecera_despacho()
        Campo("cabecera_despacho", "idempresa")
    End Sub
    Public Shared Sub Campo_add_idauditoria_cabecera_despacho()
        Campo("cabecera_despacho", "idauditoria")
    End Sub
    Public Shared Sub Campo_add_idauditoria_M_DISENO_PROVEEDOR()
        Campo("m_diseno_proveedor", "idauditoria")
    End Sub
    Public Shared Sub Campo_add_flag_cuentacontablesc_COMPRAS_PARAMETROS()
        Campo("compras_parametros", "flag_cuentacontablesc")
    End Sub
    Public Shared Sub Campo_add_flag_cuentacontableoc_COMPRAS_PARAMETROS()
        Campo("compras_parametros", "flag_cuentacontableoc")
    End Sub
    Public Shared Sub Campo_add_flag_proyecto_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_proyecto")
    End Sub
    Public Shared Sub Campo_add_idsucursal_referencia_cabecera_kardex()
        Campo("cabecera_kardex", "idsucursal_referencia")
    End Sub
    Public Shared Sub Campo_add_modo_impresion_cabecera_kardex()
        Campo("cabecera_kardex", "modo_impresion")
    End Sub
    Public Shared Sub Campo_add_codigo_insumos_linea_proveedor_productos_ficha_tecnica()
        Campo("productos_ficha_tecnica", "codigo_insumos_linea_proveedor")
    End Sub
    Public Shared Sub Campo_add_observacion_productos_ficha_tecnica()
        Campo("productos_ficha_tecnica", "observacion")
    End Sub
    Public Shared Sub Campo_add_idsucursal_cabecera_documento()
        Campo("cabecera_documento", "idsucursal")
    End Sub
    Public Shared Sub Campo_add_flag_requiere_costo_ALMACENES_MOVIMIENTOS()
        Campo("almacenes_movimientos", "flag_requiere_costo")
    End Sub
    Public Shared Sub Campo_add_idsucursal_m_punto_emision()
        Campo("m_punto_emision", "idsucursal")
    End Sub
    Public Shared Sub Campo_add_idcategoria_productos()
        Campo("productos", "idcategoria")
    End Sub
    Public Shared Sub Campo_add_idlinea_productos()
        Campo("productos", "idlinea")
    End Sub
    Public Shared Sub Campo_add_idsublinea_productos()
        Campo("productos", "idsublinea")
    End Sub
    Public Shared Sub Campo_add_idcategoria_almacenes_categorias()
        Campo("almacenes_categorias", "idcategoria")
    End Sub
    Public Shared Sub Campo_add_doc_notaventa_comercial_parametros()
        Campo("comercial_parametros", "doc_notaventa")
    End Sub
    Public Shared Sub Campo_add_idempresa_almacenes_usuarios()
        Campo("almacenes_usuarios", "idempresa")
    End Sub
    Public Shared Sub Campo_add_flag_proyectosc_compras_parametros()
        Campo("compras_parametros", "flag_proyectosc")
    End Sub
    Public Shared Sub Campo_add_flag_proyectooc_compras_parametros()
        Campo("compras_parametros", "flag_proyectooc")
    End Sub
    Public Shared Sub Campo_add_idproyecto_compras_solicitud_cabecera()
        Campo("compras_solicitud_cabecera", "idproyecto")
    End Sub
    Public Shared Sub Campo_add_secuencia_familia_categorias()
        Campo("familia_categorias", "secuencia")
    End Sub
    Public Shared Sub Campo_add_secuencia_familia_lineas()
        Campo("familia_lineas", "secuencia")
    End Sub
    Public Shared Sub Campo_add_secuencia_familia_sublineas()
        Campo("familia_sublineas", "secuencia")
    End Sub
    Public Shared Sub Campo_add_codigo_documento_compras_orden_cabecera()
        Campo("compras_orden_cabecera", "codigo_documento")
    End Sub
    ''' <summary>
    ''' logo is varchar(250). Only certificado_pfx, declared directly by Tabla_Add_Empresas, is
    ''' binary on this table.
    ''' </summary>
    Public Shared Sub Campo_add_logo_empresas()
        Campo("empresas", "logo")
    End Sub
    Public Shared Sub Campo_add_flag_cambio_codigo_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_cambio_codigo")
    End Sub
    Public Shared Sub Campo_add_flag_usuario_referencia_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_usuario_referencia")
    End Sub
    Public Shared Sub Campo_add_idpersona_referencia_cabecera_kardex()
        Campo("cabecera_kardex", "idpersona_referencia")
    End Sub
    Public Shared Sub Campo_add_idtransformacion_cabecera_kardex()
        Campo("cabecera_kardex", "idtransformacion")
    End Sub
    Public Shared Sub Campo_add_tipo_cambio_TRANSFORMACIONES_KARDEX()
        Campo("transformaciones_kardex", "tipo_cambio")
    End Sub
    Public Shared Sub Campo_add_IDLOCAL_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "idlocal")
    End Sub
    Public Shared Sub Campo_add_FLAG_CONTROL_STOCK_M_PERSONAS_LOCAL()
        Campo("m_personas_local", "flag_control_stock")
    End Sub
    Public Shared Sub Campo_add_IDALMACEN_M_PERSONAS_LOCAL()
        Campo("m_personas_local", "idalmacen")
    End Sub
    Public Shared Sub Campo_add_IDLIQCONRIPLEY_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "idliqconripley")
    End Sub
    Public Shared Sub Campo_add_IDLIQCONRIPLEY_CABECERA_KARDEX()
        Campo("cabecera_kardex", "idliqconripley")
    End Sub
    Public Shared Sub Campo_add_FLAG_FACTURADO_LIQUIDACION_CONSIGNACION_RIPLEY()
        Campo("liquidacion_consignacion_ripley", "flag_facturado")
    End Sub
    Public Shared Sub Campo_add_FECHA_PEDIDO_CABECERA()
        Campo("pedido_cabecera", "fecha")
    End Sub
    Public Shared Sub Campo_add_idlocal_PEDIDO_CABECERA()
        Campo("pedido_cabecera", "idlocal")
    End Sub
    Public Shared Sub Campo_add_fecha_vencimiento_PEDIDO_CABECERA()
        Campo("pedido_cabecera", "fecha_vencimiento")
    End Sub
    Public Shared Sub Campo_add_idempresa_aprobacion_cabecera()
        Campo("aprobacion_cabecera", "idempresa")
    End Sub
    Public Shared Sub Campo_add_idempresa_aprobacion_grupo_cabecera()
        Campo("aprobacion_grupo_cabecera", "idempresa")
    End Sub
    Public Shared Sub Campo_add_idempresa_aprobacion_compras_parametros()
        Campo("compras_parametros", "idempresa_aprobacion")
    End Sub
    ''' <summary>
    ''' Adds a column named impresoras to the impresoras table; "impresoras" starts with "im", not
    ''' "id", so it becomes varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_impresoras_impresoras()
        Campo("impresoras", "impresoras")
    End Sub
    Public Shared Sub Campo_add_idauditoria_m_formapago()
        Campo("m_formapago", "idauditoria")
    End Sub
    Public Shared Sub Campo_add_idempresa_sys_usuarios_empresas()
        Campo("sys_usuarios_empresas", "idempresa")
    End Sub
    ''' <summary>
    ''' imagen falls through to varchar(250). Tipo has no rule that yields bytea, unlike the imagen
    ''' column declared in sys_incidencias.
    ''' </summary>
    Public Shared Sub Campo_add_imagen_m_forma_pagoventa()
        Campo("m_forma_pagoventa", "imagen")
    End Sub
    Public Shared Sub Campo_add_idtransaccion_movimiento_cuenta_banco()
        Campo("movimiento_cuenta_banco", "idtransaccion")
    End Sub
    Public Shared Sub Campo_add_ubigeo_m_personas()
        Campo("m_personas", "ubigeo")
    End Sub
    Public Shared Sub Campo_add_flag_requiere_aprobacion_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_requiere_aprobacion")
    End Sub
    Public Shared Sub Campo_add_idalmacen_transferencia_transito_almacenes_movimientos()
        Campo("almacenes_movimientos", "idalmacen_transferencia_transito")
    End Sub
    Public Shared Sub Campo_add_flag_enviado_movimiento_documento()
        Campo("movimiento_documento", "flag_enviado")
    End Sub
    ''' <summary>
    ''' cumpleanio matches nothing and becomes varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_cumpleanio_m_personas()
        Campo("m_personas", "cumpleanio")
    End Sub
    Public Shared Sub Campo_add_flag_transito_almacenes()
        Campo("almacenes", "flag_transito")
    End Sub
    Public Shared Sub Campo_add_idauditoria_inventarios_maquinarias()
        Campo("inventarios_maquinarias", "idauditoria")
    End Sub
    ''' <summary>
    ''' tolerancia_ingreso is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_tolerancia_ingreso_productos()
        Campo("productos", "tolerancia_ingreso")
    End Sub
    Public Shared Sub Campo_add_codigo_estado_puntos_cabecera()
        Campo("puntos_cabecera", "codigo_estado")
    End Sub
    Public Shared Sub Campo_add_flag_secuencia_aprobacion_cabecera()
        Campo("aprobacion_cabecera", "flag_secuencia")
    End Sub
    ''' <summary>
    ''' The first piece "idalmacen" matches no label, but the name starts with "id", so
    ''' idalmacen_tmp is integer.
    ''' </summary>
    Public Shared Sub Campo_add_idalmacen_tmp_detalle_documento()
        Campo("detalle_documento", "idalmacen_tmp")
    End Sub
    Public Shared Sub Campo_add_idsucursal_tmp_detalle_documento()
        Campo("detalle_documento", "idsucursal_tmp")
    End Sub
    Public Shared Sub Campo_add_idempresa_cambio_dinero_caja()
        Campo("cambio_dinero_caja", "idempresa")
    End Sub
    Public Shared Sub Campo_add_area_trabajo_equivalencia_m_area_trabajo()
        Campo("m_area_trabajo", "area_trabajo_equivalencia")
    End Sub
    Public Shared Sub Campo_add_flag_disponible_m_area_trabajo()
        Campo("m_area_trabajo", "flag_disponible")
    End Sub
    ''' <summary>
    ''' Alters tarjeta_tipo from Tabla_Add_TARJETA_TIPO; the flag is char(1).
    ''' </summary>
    Public Shared Sub Campo_add_flag_dscto_primera_compra_TARJETA_TIPO()
        Campo("tarjeta_tipo", "flag_dscto_primera_compra")
    End Sub
    Public Shared Sub Campo_add_idcalificacion_m_personas()
        Campo("m_personas", "idcalificacion")
    End Sub
    Public Shared Sub Campo_add_flag_filtro_proyecto_entrada_oc_inventarios_parametros()
        Campo("inventarios_parametros", "flag_filtro_proyecto_entrada_oc")
    End Sub
    Public Shared Sub Campo_add_filtro_partidas_inventarios_inventarios_parametros()
        Campo("inventarios_parametros", "filtro_partidas_inventarios")
    End Sub
    Public Shared Sub Campo_add_flag_doc_referencia_entrada_oc_inventarios_parametros()
        Campo("inventarios_parametros", "flag_doc_referencia_entrada_oc")
    End Sub
    Public Shared Sub Campo_add_flag_items_con_stock_inventarios_parametros()
        Campo("inventarios_parametros", "flag_items_con_stock")
    End Sub
    Public Shared Sub Campo_add_flag_frecuencia_m_personas()
        Campo("m_personas", "flag_frecuencia")
    End Sub
    Public Shared Sub Campo_add_idgestor_COMPRAS_PARAMETROS()
        Campo("compras_parametros", "idgestor")
    End Sub
    Public Shared Sub Campo_add_ruta_gestor_COMPRAS_PARAMETROS()
        Campo("compras_parametros", "ruta_gestor")
    End Sub
    Public Shared Sub Campo_add_idempresa_kardex_valorizado()
        Campo("kardex_valorizado", "idempresa")
    End Sub
    Public Shared Sub Campo_add_codigo_producto_importaciones_detalle()
        Campo("importaciones_detalle", "codigo_producto")
    End Sub
    Public Shared Sub Campo_add_flag_partidas_inventarios_inventarios_parametros()
        Campo("inventarios_parametros", "flag_partidas_inventarios")
    End Sub
    Public Shared Sub Campo_add_flag_maquinaria_inventarios_inventarios_parametros()
        Campo("inventarios_parametros", "flag_maquinaria_inventarios")
    End Sub
    ''' <summary>
    ''' numero_dua becomes varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_NUMERO_DUA_IMPORTACIONES_CABECERA()
        Campo("importaciones_cabecera", "numero_dua")
    End Sub
    Public Shared Sub Campo_add_IDGRUPO_PRODUCTOS()
        Campo("productos", "idgrupo")
    End Sub
    Public Shared Sub Campo_add_CUENTA_ACTIVO_M_TIPO_PRODUCTO_CUENTA_ANIO()
        Campo("m_tipo_producto_cuenta_anio", "cuenta_activo")
    End Sub
    Public Shared Sub Campo_add_CUENTA_GASTO_M_TIPO_PRODUCTO_CUENTA_ANIO()
        Campo("m_tipo_producto_cuenta_anio", "cuenta_gasto")
    End Sub
    Public Shared Sub Campo_add_CUENTA_COSTO_M_TIPO_PRODUCTO_CUENTA_ANIO()
        Campo("m_tipo_producto_cuenta_anio", "cuenta_costo")
    End Sub
    Public Shared Sub Campo_add_ABREVIADO_M_AREA_TRABAJO()
        Campo("m_area_trabajo", "abreviado")
    End Sub
    Public Shared Sub Campo_add_IDMODULO_COMPRAS_SOLICITUD_CABECERA()
        Campo("compras_solicitud_cabecera", "idmodulo")
    End Sub
    Public Shared Sub Campo_add_IMPORTE_TOTAL_compras_proforma_proveedor()
        Campo("compras_proforma_proveedor", "importe_total")
    End Sub
    Public Shared Sub Campo_add_FLAG_COMPRAS_M_PERSONAS_CONTACTO()
        Campo("m_personas_contacto", "flag_compras")
    End Sub
    Public Shared Sub Campo_add_documento_referencia_compras_proforma_proveedor()
        Campo("compras_proforma_proveedor", "documento_referencia")
    End Sub
    Public Shared Sub Campo_add_GLOSA_compras_proforma_proveedor()
        Campo("compras_proforma_proveedor", "glosa")
    End Sub
    Public Shared Sub Campo_add_flag_verdetalleap_compras_parametros()
        Campo("compras_parametros", "flag_verdetalleap")
    End Sub
    Public Shared Sub Campo_add_flag_partidaoc_compras_parametros()
        Campo("compras_parametros", "flag_partidaoc")
    End Sub
    Public Shared Sub Campo_add_flag_partidasc_compras_parametros()
        Campo("compras_parametros", "flag_partidasc")
    End Sub
    Public Shared Sub Campo_add_glosa_proforma_proveedor_compras_proforma_comparativo_detalle()
        Campo("compras_proforma_comparativo_detalle", "glosa_proforma_proveedor")
    End Sub
    Public Shared Sub Campo_add_IDMOVIMIENTO_documentos_motivos()
        Campo("documentos_motivos", "idmovimiento")
    End Sub
    Public Shared Sub Campo_add_IDAUDITORIA_documentos_motivos()
        Campo("documentos_motivos", "idauditoria")
    End Sub
    Public Shared Sub Campo_add_FLAG_CONTRA_OD_documentos_motivos()
        Campo("documentos_motivos", "flag_contra_od")
    End Sub
    Public Shared Sub Campo_add_IDKARDEX_DETALLE_DOCUMENTO()
        Campo("detalle_documento", "idkardex")
    End Sub
    Public Shared Sub Campo_add_FLAG_USUARIO_REFERENCIA2_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_usuario_referencia2")
    End Sub
    Public Shared Sub Campo_add_IDPERSONA_REFERENCIA2_CABECERA_KARDEX()
        Campo("cabecera_kardex", "idpersona_referencia2")
    End Sub
    Public Shared Sub Campo_add_CODIGO_MOTIVO_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "codigo_motivo")
    End Sub
    Public Shared Sub Campo_add_IDMOVIMIENTO_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "idmovimiento")
    End Sub
    Public Shared Sub Campo_add_IDLOCAL_CABECERA_KARDEX()
        Campo("cabecera_kardex", "idlocal")
    End Sub
    Public Shared Sub Campo_add_FLAG_ESTABLECIMIENTO_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_establecimiento")
    End Sub
    Public Shared Sub Campo_add_FLAG_COMPRAS_m_personas_cuenta_banco()
        Campo("m_personas_cuenta_banco", "flag_compras")
    End Sub
    Public Shared Sub Campo_add_IDALMACEN_ORIGEN_CABECERA_KARDEX()
        Campo("cabecera_kardex", "idalmacen_origen")
    End Sub
    Public Shared Sub Campo_add_flag_no_kardex_contable_almacenes()
        Campo("almacenes", "flag_no_kardex_contable")
    End Sub
    Public Shared Sub Campo_add_IDAUDITORIA_M_TIPO_PRODUCTO()
        Campo("m_tipo_producto", "idauditoria")
    End Sub
    Public Shared Sub Campo_add_IDOT_CABECERA_KARDEX()
        Campo("cabecera_kardex", "idot")
    End Sub
    Public Shared Sub Campo_add_FLAG_CONTRA_PEDIDO_DOCUMENTOS_MOTIVOS()
        Campo("documentos_motivos", "flag_contra_pedido")
    End Sub
    Public Shared Sub Campo_add_DESCUENTO_IMPORTE_ALMACEN_pedido_Cabecera()
        Campo("pedido_cabecera", "descuento_importe_almacen")
    End Sub
    Public Shared Sub Campo_add_FLAG_APROBADO_pedido_Cabecera()
        Campo("pedido_cabecera", "flag_aprobado")
    End Sub
    Public Shared Sub Campo_add_FLAG_RECHAZADO_pedido_Cabecera()
        Campo("pedido_cabecera", "flag_rechazado")
    End Sub
    Public Shared Sub Campo_add_USUARIO_APROBACION_pedido_Cabecera()
        Campo("pedido_cabecera", "usuario_aprobacion")
    End Sub
    Public Shared Sub Campo_add_CODIGO_DOCUMENTO_ALMACEN_DOCUMENTOS_MOTIVOS()
        Campo("documentos_motivos", "codigo_documento_almacen")
    End Sub
    Public Shared Sub Campo_add_IDPEDIDO_DETALLE_DOCUMENTO()
        Campo("detalle_documento", "idpedido")
    End Sub
    Public Shared Sub Campo_add_IDEMPRESA_PEDIDO_DETALLE()
        Campo("pedido_detalle", "idempresa")
    End Sub
    Public Shared Sub Campo_add_FLAG_PRECIO_IMPONIBLE_PEDIDO_CABECERA()
        Campo("pedido_cabecera", "flag_precio_imponible")
    End Sub
    Public Shared Sub Campo_add_FECHA_PUERTO_importaciones_cabecera()
        Campo("importaciones_cabecera", "fecha_puerto")
    End Sub
    Public Shared Sub Campo_add_FECHA_VENCIMIENTO_ALMACENAJE_importaciones_cabecera()
        Campo("importaciones_cabecera", "fecha_vencimiento_almacenaje")
    End Sub
    Public Shared Sub Campo_add_IDPEDIDO_DETALLE_KARDEX()
        Campo("detalle_kardex", "idpedido")
    End Sub
    Public Shared Sub Campo_add_IDPERSONA_CAJERO_PEDIDO_CABECERA()
        Campo("pedido_cabecera", "idpersona_cajero")
    End Sub
    Public Shared Sub Campo_add_MODO_IMPRESION_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "modo_impresion")
    End Sub
    Public Shared Sub Campo_add_IDEMPRESA_detalle_despacho()
        Campo("detalle_despacho", "idempresa")
    End Sub
    Public Shared Sub Campo_add_FLAG_CHEQUE_movimiento_documento()
        Campo("movimiento_documento", "flag_cheque")
    End Sub
    Public Shared Sub Campo_add_porc_percepcion_cabecera_documento()
        Campo("cabecera_documento", "porc_percepcion")
    End Sub
    Public Shared Sub Campo_add_importe_percepcion_cabecera_documento()
        Campo("cabecera_documento", "importe_percepcion")
    End Sub
    Public Shared Sub Campo_add_idtransaccion_percepcion_detalle_documento()
        Campo("detalle_documento", "idtransaccion_percepcion")
    End Sub
    Public Shared Sub Campo_add_FLAG_AGENTE_PERCEPCION_EMPRESAS()
        Campo("empresas", "flag_agente_percepcion")
    End Sub
    Public Shared Sub Campo_add_FECHA_EMISION_CHEQUE_movimiento_documento()
        Campo("movimiento_documento", "fecha_emision_cheque")
    End Sub
    Public Shared Sub Campo_add_BANCO_CHEQUE_movimiento_documento()
        Campo("movimiento_documento", "banco_cheque")
    End Sub
    Public Shared Sub Campo_add_NUMERO_CHEQUE_movimiento_documento()
        Campo("movimiento_documento", "numero_cheque")
    End Sub
    Public Shared Sub Campo_add_FECHA_COBRANZA_CHEQUE_movimiento_documento()
        Campo("movimiento_documento", "fecha_cobranza_cheque")
    End Sub
    Public Shared Sub Campo_add_numero_hbl_importaciones_cabecera()
        Campo("importaciones_cabecera", "numero_hbl")
    End Sub
    Public Shared Sub Campo_add_numero_contenedor_importaciones_cabecera()
        Campo("importaciones_cabecera", "numero_contenedor")
    End Sub
    Public Shared Sub Campo_add_flag_vale_movimiento_documento()
        Campo("movimiento_documento", "flag_vale")
    End Sub
    Public Shared Sub Campo_add_flag_venta_personal_movimiento_documento()
        Campo("movimiento_documento", "flag_venta_personal")
    End Sub
    Public Shared Sub Campo_add_IMPORTE_PERCEPCION_COMPRAS_ORDEN_CABECERA()
        Campo("compras_orden_cabecera", "importe_percepcion")
    End Sub
    Public Shared Sub Campo_add_CODIGO_MONEDA_CHEQUE_movimiento_documento()
        Campo("movimiento_documento", "codigo_moneda_cheque")
    End Sub
    Public Shared Sub Campo_add_IDTRANSACCION_NOTACREDITO_movimiento_documento()
        Campo("movimiento_documento", "idtransaccion_notacredito")
    End Sub
    Public Shared Sub Campo_add_TIPO_CAMBIO_PEDIDO_CABECERA()
        Campo("pedido_cabecera", "tipo_cambio")
    End Sub
    Public Shared Sub Campo_add_FLAG_TITULO_PEDIDO_DETALLE()
        Campo("pedido_detalle", "flag_titulo")
    End Sub
    Public Shared Sub Campo_add_IDOFERTA_PEDIDO_DETALLE()
        Campo("pedido_detalle", "idoferta")
    End Sub
    Public Shared Sub Campo_add_OBS_PEDIDO_DETALLE()
        Campo("pedido_detalle", "obs")
    End Sub
    Public Shared Sub Campo_add_PRECIO_TITULO_PEDIDO_DETALLE()
        Campo("pedido_detalle", "precio_titulo")
    End Sub
    Public Shared Sub Campo_add_FLAG_EDITAR_FECHA_ENTRADA_OC_INVENTARIOS_PARAMETROS()
        Campo("inventarios_parametros", "flag_editar_fecha_entrada_oc")
    End Sub
    Public Shared Sub Campo_add_FLAG_BLOQUEAR_PERIODO_INVENTARIOS_PAREMETROS()
        Campo("inventarios_paremetros", "flag_bloquear_periodo")
    End Sub
    ''' <summary>
    ''' inventarios_parametros from Tabla_Add_INVENTARIOS_PARAMETROS already has this timestamp
    ''' column, so the statement leaves it unchanged.
    ''' </summary>
    Public Shared Sub Campo_add_FECHA_BLOQUEO_PERIODO_INVENTARIOS_PARAMETROS()
        Campo("inventarios_parametros", "fecha_bloqueo_periodo")
    End Sub
    Public Shared Sub Campo_add_IDPROMOCION_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "idpromocion")
    End Sub
    Public Shared Sub Campo_add_FLAG_PROMOCION_DETALLE_DOCUMENTO()
        Campo("detalle_documento", "flag_promocion")
    End Sub
    Public Shared Sub Campo_add_idtipotarjeta_puntos_cabecera()
        Campo("puntos_cabecera", "idtipotarjeta")
    End Sub
    Public Shared Sub Campo_add_IDAUDITORIA_puntos_PARAMETROS()
        Campo("puntos_parametros", "idauditoria")
    End Sub
    Public Shared Sub Campo_add_glosa_detalle_detalle_despacho()
        Campo("detalle_despacho", "glosa_detalle")
    End Sub
    Public Shared Sub Campo_add_FLAG_GRAN_COMPRADOR_EMPRESAS()
        Campo("empresas", "flag_gran_comprador")
    End Sub
    Public Shared Sub Campo_add_IDAUDITORIA_SYS_PARAMETROS()
        Campo("sys_parametros", "idauditoria")
    End Sub
    Public Shared Sub Campo_add_porc_retencion_COMPRAS_ORDEN_CABECERA()
        Campo("compras_orden_cabecera", "porc_retencion")
    End Sub
    Public Shared Sub Campo_add_importe_retencion_COMPRAS_ORDEN_CABECERA()
        Campo("compras_orden_cabecera", "importe_retencion")
    End Sub
    ''' <summary>
    ''' costo_ajuste is numeric(18,4), and so is costo_ajusted in the next step, since both start
    ''' with "costo".
    ''' </summary>
    Public Shared Sub Campo_add_costo_ajuste_detalle_kardex()
        Campo("detalle_kardex", "costo_ajuste")
    End Sub
    Public Shared Sub Campo_add_costo_ajusteD_detalle_kardex()
        Campo("detalle_kardex", "costo_ajusted")
    End Sub
    Public Shared Sub Campo_add_FLAG_REQUIERE_FRENTE_INVENTARIOS_PARAMETROS()
        Campo("inventarios_parametros", "flag_requiere_frente")
    End Sub
    Public Shared Sub Campo_add_iditem_frente_DETALLE_KARDEX()
        Campo("detalle_kardex", "iditem_frente")
    End Sub
    Public Shared Sub Campo_add_IDCARACTERISTICA_FRENTE_ALMACENES()
        Campo("almacenes", "idcaracteristica_frente")
    End Sub
    Public Shared Sub Campo_add_flag_permitir_compra_exterior_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_permitir_compra_exterior")
    End Sub
    Public Shared Sub Campo_add_fecha_bloqueo_almacenes()
        Campo("almacenes", "fecha_bloqueo")
    End Sub
    Public Shared Sub Campo_add_flag_partida_obra_m_area_trabajo()
        Campo("m_area_trabajo", "flag_partida_obra")
    End Sub
    Public Shared Sub Campo_add_CUENTA_CONSUMO_M_TIPO_PRODUCTO_CUENTA_ANIO()
        Campo("m_tipo_producto_cuenta_anio", "cuenta_consumo")
    End Sub
    Public Shared Sub Campo_add_FLAG_ASIENTO_CONSUMO_almacenes_movimientos()
        Campo("almacenes_movimientos", "flag_asiento_consumo")
    End Sub
    Public Shared Sub Campo_add_IDVOUCHER_CABECERA_KARDEX()
        Campo("cabecera_kardex", "idvoucher")
    End Sub
    Public Shared Sub Campo_add_CODIGO_LIBRO_CONSUMO_almacenes_movimientos()
        Campo("almacenes_movimientos", "codigo_libro_consumo")
    End Sub
    Public Shared Sub Campo_add_flag_notadebito_documentos()
        Campo("documentos", "flag_notadebito")
    End Sub
    ''' <summary>
    ''' A puntos_parametros made by Tabla_Add_PUNTOS_PARAMETROS already has nombre_tarjeta, so
    ''' nothing is added there.
    ''' </summary>
    Public Shared Sub Campo_add_NOMBRE_TARJETA_puntos_parametros()
        Campo("puntos_parametros", "nombre_tarjeta")
    End Sub
    ''' <summary>
    ''' comercial_parametros from Tabla_Add_COMERCIAL_PARAMETROS already declares flag_pago_puntos
    ''' as char(1).
    ''' </summary>
    Public Shared Sub Campo_add_FLAG_PAGO_PUNTOS_comercial_parametros()
        Campo("comercial_parametros", "flag_pago_puntos")
    End Sub
    ''' <summary>
    ''' idparametro is not in the puntos_parametros definition, so this always adds it when missing,
    ''' as an integer.
    ''' </summary>
    Public Shared Sub Campo_add_IDPARAMETRO_puntos_parametros()
        Campo("puntos_parametros", "idparametro")
    End Sub
    Public Shared Sub Campo_add_IDEMPRESA_puntos_parametros()
        Campo("puntos_parametros", "idempresa")
    End Sub
    Public Shared Sub Campo_add_CODIGO_ESTADO_puntos_parametros()
        Campo("puntos_parametros", "codigo_estado")
    End Sub
    Public Shared Sub Campo_add_IDSUCURSAL_puntos_movimiento()
        Campo("puntos_movimiento", "idsucursal")
    End Sub
    ''' <summary>
    ''' puntos_aplicados starts with "puntos", so it is varchar(250), as puntos_ganados is next.
    ''' </summary>
    Public Shared Sub Campo_add_PUNTOS_APLICADOS_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "puntos_aplicados")
    End Sub
    Public Shared Sub Campo_add_PUNTOS_GANADOS_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "puntos_ganados")
    End Sub
    Public Shared Sub Campo_add_IDTRANSACCION_puntos_movimiento()
        Campo("puntos_movimiento", "idtransaccion")
    End Sub
    Public Shared Sub Campo_add_IDPERSONA_puntos_movimiento()
        Campo("puntos_movimiento", "idpersona")
    End Sub
    Public Shared Sub Campo_add_IDEMPRESA_puntos_movimiento()
        Campo("puntos_movimiento", "idempresa")
    End Sub
    Public Shared Sub Campo_add_IDVALE_movimiento_documento()
        Campo("movimiento_documento", "idvale")
    End Sub
    Public Shared Sub Campo_add_FLAG_APLICADO_vales_consumo()
        Campo("vales_consumo", "flag_aplicado")
    End Sub
    Public Shared Sub Campo_add_IDADJUNTAR_COMPRAS_ORDEN_CABECERA()
        Campo("compras_orden_cabecera", "idadjuntar")
    End Sub
    Public Shared Sub Campo_add_IDPROYECTO_COMPRAS_ORDEN_DETALLES()
        Campo("compras_orden_detalles", "idproyecto")
    End Sub
    ''' <summary>
    ''' "porcentaje" is not the label "porc", so porcentaje_avance is varchar(250), while
    ''' importe_avance in the next step is numeric(18,4).
    ''' </summary>
    Public Shared Sub Campo_add_PORCENTAJE_AVANCE_COMPRAS_ORDEN_CABECERA()
        Campo("compras_orden_cabecera", "porcentaje_avance")
    End Sub
    Public Shared Sub Campo_add_IMPORTE_AVANCE_COMPRAS_ORDEN_CABECERA()
        Campo("compras_orden_cabecera", "importe_avance")
    End Sub
    Public Shared Sub Campo_add_FLAG_CTS_m_personas_cuenta_banco()
        Campo("m_personas_cuenta_banco", "flag_cts")
    End Sub
    Public Shared Sub Campo_add_FLAG_PROVEEDORES_m_personas_cuenta_banco()
        Campo("m_personas_cuenta_banco", "flag_proveedores")
    End Sub
    ''' <summary>
    ''' cci_proveedores matches no rule and is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_CCI_PROVEEDORES_m_personas_cuenta_banco()
        Campo("m_personas_cuenta_banco", "cci_proveedores")
    End Sub
    Public Shared Sub Campo_add_IDVOUCHER_COBRANZA_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "idvoucher_cobranza")
    End Sub
    Public Shared Sub Campo_add_FLAG_REDONDEO_CABECERA_DOCUMENTO()
        Campo("cabecera_documento", "flag_redondeo")
    End Sub
    Public Shared Sub Campo_add_FLAG_PARTIDA_CONSUMO_ALMACENES_MOVIMIENTOS()
        Campo("almacenes_movimientos", "flag_partida_consumo")
    End Sub
    Public Shared Sub Campo_add_flag_requiere_lote_productos()
        Campo("productos", "flag_requiere_lote")
    End Sub
    Public Shared Sub Campo_add_flag_inventario_compras_orden_detalle()
        Campo("compras_orden_detalle", "flag_inventario")
    End Sub
    Public Shared Sub Campo_add_IDPERSONA_puntos_cabecera()
        Campo("puntos_cabecera", "idpersona")
    End Sub
    Public Shared Sub Campo_add_centro_costo_m_personas()
        Campo("m_personas", "centro_costo")
    End Sub
    Public Shared Sub Campo_add_movimiento_cuenta_banco_movimiento_documento()
        Campo("movimiento_documento", "movimiento_cuenta_banco")
    End Sub
    Public Shared Sub Campo_add_FLAG_REQUIERE_LOTE_ALMACENES_MOVIMIENTOS()
        Campo("almacenes_movimientos", "flag_requiere_lote")
    End Sub
    Public Shared Sub Campo_add_FLAG_PRECIO_IMPONIBLE_CABECERA_KARDEX()
        Campo("cabecera_kardex", "flag_precio_imponible")
    End Sub
    Public Shared Sub Campo_add_FLAG_ATIENDE_OC_COMPLETO_compras_parametros()
        Campo("compras_parametros", "flag_atiende_oc_completo")
    End Sub
    Public Shared Sub Campo_add_CODIGO_MARCA_m_sucursales()
        Campo("m_sucursales", "codigo_marca")
    End Sub
    Public Shared Sub Campo_add_PESO_BRUTO_PRODUCTOS()
        Campo("productos", "peso_bruto")
    End Sub
    Public Shared Sub Campo_add_FLAG_VISIBLE_PRODUCTOS()
        Campo("productos", "flag_visible")
    End Sub
    Public Shared Sub Campo_add_FLAG_MAILING_M_PERSONAS()
        Campo("m_personas", "flag_mailing")
    End Sub
    Public Shared Sub Campo_add_FLAG_DSCTO_PREFERENCIAL_DETALLE_DOCUMENTO()
        Campo("detalle_documento", "flag_dscto_preferencial")
    End Sub
    Public Shared Sub Campo_add_IDLIQUIDACION_DETALLE_DOCUMENTO()
        Campo("detalle_documento", "idliquidacion")
    End Sub
    ''' <summary>
    ''' fecha_emision is a timestamp column on vales_consumo.
    ''' </summary>
    Public Shared Sub Campo_add_FECHA_EMISION_vales_consumo()
        Campo("vales_consumo", "fecha_emision")
    End Sub
    Public Shared Sub Campo_add_FECHA_CADUCIDAD_vales_consumo()
        Campo("vales_consumo", "fecha_caducidad")
    End Sub
    Public Shared Sub Campo_add_IDTRANSACCION_vales_consumo()
        Campo("vales_consumo", "idtransaccion")
    End Sub
    Public Shared Sub Campo_add_FLAG_AUTOMATICO_vales_consumo()
        Campo("vales_consumo", "flag_automatico")
    End Sub
    ''' <summary>
    ''' Already declared by Tabla_Add_PROMOCION_VALE_AUTOMATICO, so this only fills in tables
    ''' created without it.
    ''' </summary>
    Public Shared Sub Campo_add_IDMOTIVO_promocion_vale_automatico()
        Campo("promocion_vale_automatico", "idmotivo")
    End Sub
    ''' <summary>
    ''' Present when promocion_liquidaciones came from Tabla_Add_PROMOCION_LIQUIDACIONES, which
    ''' makes this a no-op there.
    ''' </summary>
    Public Shared Sub Campo_add_FECHA_FIN_PROMOCION_LIQUIDACIONES()
        Campo("promocion_liquidaciones", "fecha_fin")
    End Sub
    Public Shared Sub Campo_add_OBSERVACION_DOCUMENTOS()
        Campo("documentos", "observacion")
    End Sub
    Public Shared Sub Campo_add_FLAG_CD_ALMACENES()
        Campo("almacenes", "flag_cd")
    End Sub
    ''' <summary>
    ''' Tabla_Add_PROMOCION_VALE_AUTOMATICO declares restricciones as varchar(250), the same type
    ''' this step would add.
    ''' </summary>
    Public Shared Sub Campo_add_RESTRICCIONES_PROMOCION_VALE_AUTOMATICO()
        Campo("promocion_vale_automatico", "restricciones")
    End Sub
    Public Shared Sub Campo_add_DIAS_VENCIMIENTO_compras_parametros()
        Campo("compras_parametros", "dias_vencimiento")
    End Sub
    ''' <summary>
    ''' Tabla_Add_Empresas declares idsucursal_fiscal as integer, the type Tipo also gives, so both
    ''' paths end alike.
    ''' </summary>
    Public Shared Sub Campo_add_idsucursal_fiscal_empresas()
        Campo("empresas", "idsucursal_fiscal")
    End Sub
    Public Shared Sub Campo_add_IDKARDEX_ORIGEN_TRANSITO_CABECERA_KARDEX()
        Campo("cabecera_kardex", "idkardex_origen_transito")
    End Sub
    Public Shared Sub Campo_add_FLAG_PREDISTRIBUIDA_COMPRAS_ORDEN_CABECERA()
        Campo("compras_orden_cabecera", "flag_predistribuida")
    End Sub
    ''' <summary>
    ''' tipo_notacredito is varchar(250).
    ''' </summary>
    Public Shared Sub Campo_add_TIPO_NOTACREDITO_cabecera_documento()
        Campo("cabecera_documento", "tipo_notacredito")
    End Sub
    ''' <summary>
    ''' folio becomes varchar(250) on cabecera_kardex.
    ''' </summary>
    Public Shared Sub Campo_add_FOLIO_cabecera_kardex()
        Campo("cabecera_kardex", "folio")
    End Sub
    Public Shared Sub Registro_Insert_guia_ingreso_documentos()
        Ejecutar("INSERT INTO documentos (codigo_documento, documento) SELECT @p0, @p1 WHERE NOT EXISTS (SELECT 1 FROM documentos WHERE codigo_documento = @p0)", "GI", "GUIA DE INGRESO")
    End Sub

    ''' <summary>
    ''' columnas is optional. When it is Nothing, the table gets a single serial key named id plus
    ''' the table name; when it is given, that text is the whole column definition.
    ''' </summary>
    Private Shared Sub Tabla(tabla As String, Optional columnas As String = Nothing)
        ' For example, Tabla("almacenes") runs CREATE TABLE IF NOT EXISTS almacenes (idalmacenes
        ' serial PRIMARY KEY). The names are unquoted, so PostgreSQL folds them to lowercase. An
        ' existing table is never altered, even when columnas lists more columns; adding those is
        ' left to Campo.
        Ejecutar("CREATE TABLE IF NOT EXISTS " & tabla & " (" & If(columnas, "id" & tabla & " serial PRIMARY KEY") & ")")
    End Sub

    ''' <summary>
    ''' Used by almost every step. The column type always comes from Tipo, so a caller cannot choose
    ''' one; tables needing other types or defaults declare them through Tabla.
    ''' </summary>
    Private Shared Sub Campo(tabla As String, columna As String)
        ' For example, Campo("productos", "flag_visible") runs ALTER TABLE productos ADD COLUMN IF
        ' NOT EXISTS flag_visible char(1). An existing column keeps its current type even if Tipo
        ' would now give another; only Campo_Tipo changes types. The ALTER fails when the table
        ' does not exist.
        Ejecutar("ALTER TABLE " & tabla & " ADD COLUMN IF NOT EXISTS " & columna & " " & Tipo(columna))
    End Sub

    ''' <summary>Adds the column when missing, then gives it the type its name asks for.</summary>
    Private Shared Sub Campo_Tipo(tabla As String, columna As String)
        ' ALTER COLUMN ... TYPE fails on a missing column, so the column is added first. On a
        ' database without it, the column is created with the target type and the next statement
        ' just sets the same type.
        Campo(tabla, columna)
        ' For example, Campo_Tipo("detalle_provision", "codigo_auxiliar") gives ALTER TABLE
        ' detalle_provision ALTER COLUMN codigo_auxiliar TYPE varchar(20) USING
        ' codigo_auxiliar::varchar(20). The USING cast lets PostgreSQL convert types it would not
        ' change implicitly. A value that cannot be cast makes the whole statement fail and leaves
        ' the column as it was.
        Ejecutar("ALTER TABLE " & tabla & " ALTER COLUMN " & columna & " TYPE " & Tipo(columna) & " USING " & columna & "::" & Tipo(columna))
    End Sub

    ''' <summary>Column type from the column name: flag_ char(1), fecha_ timestamp, id integer,
    ''' codigo_ varchar(20), amounts numeric(18,4), anything else varchar(250).</summary>
    Private Shared Function Tipo(columna As String) As String
        ' Only the text before the first underscore is compared. So flag_dscto_precio is char(1),
        ' and gift_fecha is not timestamp. Labels are lowercase and compared exactly, so a name
        ' like "Flag_x" would fall through to varchar(250); every call passes lowercase names.
        ' columna must not be Nothing, because Split would throw.
        Select Case columna.Split("_"c)(0)
            Case "flag" : Return "char(1)"
            Case "fecha" : Return "timestamp"
            Case "codigo" : Return "varchar(20)"
            ' numeric(18,4) keeps four decimals and at most 14 integer digits, so 1234.56789 is
            ' stored as 1234.5679. "porcentaje" or "por" does not match "porc".
            Case "porc", "monto", "importe", "precio", "cantidad", "costo" : Return "numeric(18,4)"
        End Select
        ' Tested only after the prefix labels, so a name whose first piece is a label never
        ' reaches it. StartsWith looks at the whole name, which covers both idauditoria, with no
        ' underscore, and id_color.
        If columna.StartsWith("id") Then Return "integer"
        ' Every other name, such as tipo_persona, partida, email or imagen, becomes varchar(250);
        ' longer text makes an insert or update fail.
        Return "varchar(250)"
    End Function

End Class
