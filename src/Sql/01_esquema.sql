-- Base schema: the tables the business layer reads and those the upgrade's CAMPOS pass alters,
-- as a first install has them. A table that the TABLAS pass also creates has the same definition
-- in Actualizar_BD_BL.
CREATE TABLE IF NOT EXISTS empresas (idempresa serial PRIMARY KEY, empresa varchar(250), ruc varchar(20), direccion varchar(250), telefono varchar(250), cabecera_reporte varchar(250), idcolor integer DEFAULT 0, flag_default char(1) DEFAULT 'N', flag_agente_retencion char(1), flag_agente_percepcion char(1), risunat varchar(250), certificado_nombre varchar(250), certificado_clave varchar(250), certificado_pfx bytea, direccion_fiscal1 varchar(250), direccion_fiscal2 varchar(250), idsucursal_fiscal integer, idsucursal_cd integer);
CREATE TABLE IF NOT EXISTS m_sucursales (idsucursal serial PRIMARY KEY, sucursal varchar(250), flag_doc_asincrono char(1) DEFAULT 'N', idempresa integer, tipo_sucursal integer DEFAULT 0, flag_factura_electronica char(1), flag_filtro_marca char(1), codigo_marca varchar(20), version_sistema varchar(250));
CREATE TABLE IF NOT EXISTS sys_usuarios (idusuario serial PRIMARY KEY, usuario varchar(250), nombre varchar(250));
CREATE TABLE IF NOT EXISTS empresa_usuarios (idempresa integer, idusuario integer, PRIMARY KEY (idempresa, idusuario));
CREATE TABLE IF NOT EXISTS erp_programas (idprograma serial PRIMARY KEY, programa varchar(250), modulo varchar(250));
CREATE TABLE IF NOT EXISTS erp_grupos (idgrupo serial PRIMARY KEY, grupo varchar(250));
CREATE TABLE IF NOT EXISTS erp_grupo_usuario (idgrupo integer, idusuario integer, PRIMARY KEY (idgrupo, idusuario));
CREATE TABLE IF NOT EXISTS erp_acceso (idgrupo integer, idprograma integer, idtipoacceso integer, PRIMARY KEY (idgrupo, idprograma, idtipoacceso));
CREATE TABLE IF NOT EXISTS m_estados (idestado integer PRIMARY KEY, descripcion varchar(250));
CREATE TABLE IF NOT EXISTS m_cuenta_banco (idm_cuenta_banco serial PRIMARY KEY, codigo_banco varchar(20), cuenta_banco varchar(250), idsucursal integer, flag_pos char(1), serie_documento varchar(250), serie_impresora varchar(250), observacion_documentos varchar(250), puerto_impresion varchar(250), flag_touch_panel char(1));
CREATE TABLE IF NOT EXISTS comercial_parametros (idcomercial_parametros serial PRIMARY KEY, idsucursal integer, motivo_anulacion varchar(250), flag_gift_card char(1), flag_venta_credito char(1), flag_fast_food char(1), flag_restaurant char(1), codigo_auxiliar integer DEFAULT 0, flag_pago_puntos char(1));
CREATE TABLE IF NOT EXISTS lista_precios_cabecera (idlista serial PRIMARY KEY, lista varchar(250), codigo_moneda varchar(20), flag_precio_editable char(1), flag_descuento_editable char(1));
CREATE TABLE IF NOT EXISTS inventarios_parametros (idinventarios_parametros serial PRIMARY KEY, idempresa integer, flag_salidasinstock char(1), flag_bloquear_periodo char(1), fecha_bloqueo_periodo timestamp, flag_bloquear_periodo_mescurso char(1), dia_bloqueo_periodo_mescurso integer);
CREATE TABLE IF NOT EXISTS sys_parametros_comercial (idsys_parametros_comercial serial PRIMARY KEY, idempresa integer, flag_tiene_pos char(1), flag_tiene_ticket char(1), flag_numerador_caja char(1));
CREATE TABLE IF NOT EXISTS sys_incidencias (idsys_incidencias serial PRIMARY KEY, fecha timestamp DEFAULT now(), idmodulo integer, codigo_usuario varchar(20), ip varchar(250), maquina varchar(250), message text, inner_exception text, target_site varchar(250), stack_trace text, telefono_usuario varchar(250), data text, email varchar(250), imagen bytea);
CREATE TABLE IF NOT EXISTS puntos_parametros (idpuntos_parametros serial PRIMARY KEY, idempresa integer, nombre_tarjeta varchar(250));
CREATE TABLE IF NOT EXISTS puntos_sucursales (idpuntos_sucursales serial PRIMARY KEY, idempresa integer, idsucursal integer);
CREATE TABLE IF NOT EXISTS promocion_campania (idpromocion_campania serial PRIMARY KEY, campania varchar(250), fecha_inicio timestamp, fecha_fin timestamp);
CREATE TABLE IF NOT EXISTS promocion_liquidaciones (idpromocion_liquidaciones serial PRIMARY KEY, liquidacion varchar(250), fecha_inicio timestamp, fecha_fin timestamp);
CREATE TABLE IF NOT EXISTS promocion_liquidaciones_marca (idpromocion_liquidaciones_marca serial PRIMARY KEY, idpromocion_liquidaciones integer, codigo_marca varchar(20));
CREATE TABLE IF NOT EXISTS promocion_vale_automatico (idpromocion_vale_automatico serial PRIMARY KEY, idsucursal integer, idmotivo integer, restricciones varchar(250), importe numeric(18,4), fecha_inicio timestamp, fecha_fin timestamp);
CREATE TABLE IF NOT EXISTS promocion_vale_automatico_marca (idpromocion_vale_automatico_marca serial PRIMARY KEY, idpromocion_vale_automatico integer, codigo_marca varchar(20), codigo_categoria varchar(20), codigo_temporada varchar(20));
CREATE TABLE IF NOT EXISTS sys_usuarios_modulos (idusuario integer, idmodulo integer, PRIMARY KEY (idusuario, idmodulo));
CREATE TABLE IF NOT EXISTS tipo_cambio (codigo_moneda varchar(20), fecha date, tipo_cambio_comercial numeric(18,4) DEFAULT 0, tc_venta numeric(18,4) DEFAULT 0, PRIMARY KEY (codigo_moneda, fecha));
CREATE TABLE IF NOT EXISTS m_tasa_igv (anio integer, mes integer, tasa_igv numeric(18,4), PRIMARY KEY (anio, mes));
CREATE TABLE IF NOT EXISTS promocion_cruzada (idpromocion_cruzada serial PRIMARY KEY, idsucursal integer, fecha_inicio timestamp, fecha_fin timestamp);
CREATE TABLE IF NOT EXISTS colas_confirmadas (clave varchar(250) PRIMARY KEY, fecha timestamp DEFAULT now());
CREATE TABLE IF NOT EXISTS compras_parametros (idcompras_parametros serial PRIMARY KEY);
