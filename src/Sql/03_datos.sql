-- Seed data a first start needs: one company flagged default, its branch, and the App.config user
-- (usuario_id 1) in a group that may use every program in every way.
INSERT INTO empresas (idempresa, empresa, ruc, direccion, telefono, cabecera_reporte, idcolor, flag_default)
VALUES (1, 'EMPRESA PRINCIPAL', '20100000001', 'Av. Principal 100', '01-4000000', 'EMPRESA PRINCIPAL S.A.', 0, 'S')
ON CONFLICT DO NOTHING;
INSERT INTO m_sucursales (idsucursal, sucursal, flag_doc_asincrono) VALUES (1, 'PRINCIPAL', 'N') ON CONFLICT DO NOTHING;
INSERT INTO sys_usuarios (idusuario, usuario, nombre) VALUES (1, 'admin', 'ADMINISTRADOR') ON CONFLICT DO NOTHING;
INSERT INTO empresa_usuarios (idempresa, idusuario) VALUES (1, 1) ON CONFLICT DO NOTHING;
SELECT setval('empresas_idempresa_seq', (SELECT max(idempresa) FROM empresas));
SELECT setval('m_sucursales_idsucursal_seq', (SELECT max(idsucursal) FROM m_sucursales));
SELECT setval('sys_usuarios_idusuario_seq', (SELECT max(idusuario) FROM sys_usuarios));
-- The programs of General.ePrograma, with their enum values as ids; programs that the access
-- rebuild registers later take ids from 1000 on.
INSERT INTO erp_programas (idprograma, programa, modulo) VALUES
 (1, 'Estados', 'Administrador'), (2, 'Erp_Grupo', 'Administrador'), (3, 'Erp_Acceso', 'Administrador'), (4, 'Man_Parametro', 'Administrador')
ON CONFLICT DO NOTHING;
SELECT setval('erp_programas_idprograma_seq', greatest(999, (SELECT max(idprograma) FROM erp_programas)));
INSERT INTO erp_grupos (idgrupo, grupo) VALUES (1, 'ADMINISTRADORES') ON CONFLICT DO NOTHING;
SELECT setval('erp_grupos_idgrupo_seq', (SELECT max(idgrupo) FROM erp_grupos));
INSERT INTO erp_grupo_usuario (idgrupo, idusuario) VALUES (1, 1) ON CONFLICT DO NOTHING;
-- Every program and every access type (Definiciones.eTipoAcceso) for the group.
INSERT INTO erp_acceso (idgrupo, idprograma, idtipoacceso)
SELECT 1, p.idprograma, t FROM erp_programas p CROSS JOIN generate_series(1, 1) t
ON CONFLICT DO NOTHING;
