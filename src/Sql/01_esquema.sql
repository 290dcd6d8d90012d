-- Base schema: the tables the business layer reads and those the upgrade's CAMPOS pass alters,
-- as a first install has them. A table that the TABLAS pass also creates has the same definition
-- in Actualizar_BD_BL.
CREATE TABLE IF NOT EXISTS empresas (idempresa serial PRIMARY KEY, empresa varchar(250), ruc varchar(20), direccion varchar(250), telefono varchar(250), cabecera_reporte varchar(250), idcolor integer DEFAULT 0, flag_default char(1) DEFAULT 'N');
CREATE TABLE IF NOT EXISTS m_sucursales (idsucursal serial PRIMARY KEY, sucursal varchar(250), flag_doc_asincrono char(1) DEFAULT 'N');
CREATE TABLE IF NOT EXISTS sys_usuarios (idusuario serial PRIMARY KEY, usuario varchar(250), nombre varchar(250));
CREATE TABLE IF NOT EXISTS empresa_usuarios (idempresa integer, idusuario integer, PRIMARY KEY (idempresa, idusuario));
CREATE TABLE IF NOT EXISTS erp_programas (idprograma serial PRIMARY KEY, programa varchar(250), modulo varchar(250));
CREATE TABLE IF NOT EXISTS erp_grupos (idgrupo serial PRIMARY KEY, grupo varchar(250));
CREATE TABLE IF NOT EXISTS erp_grupo_usuario (idgrupo integer, idusuario integer, PRIMARY KEY (idgrupo, idusuario));
CREATE TABLE IF NOT EXISTS erp_acceso (idgrupo integer, idprograma integer, idtipoacceso integer, PRIMARY KEY (idgrupo, idprograma, idtipoacceso));
CREATE TABLE IF NOT EXISTS m_estados (idestado integer PRIMARY KEY, descripcion varchar(250));
