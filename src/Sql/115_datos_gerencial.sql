-- First-install rows that the BI, sales-management and help-desk windows load: the nine
-- accounting books looked up by name, the default company's parameters, and the modules of the
-- App.config user (usuario_id 1) for the application menu.
INSERT INTO libro_contable (idlibro_contable, codigo_libro, libro) VALUES
 (1, '01', 'CAJA Y BANCOS - INGRESOS'), (2, '02', 'CAJA Y BANCOS - EGRESOS'), (3, '03', 'CAJA Y BANCOS - TRANSFERENCIAS'),
 (4, '08', 'REGISTRO DE COMPRAS'), (5, '09', 'REGISTRO DE HONORARIOS'), (6, '12', 'COMPENSACIONES'),
 (7, '14', 'REGISTRO DE VENTAS'), (8, '15', 'LETRAS POR PAGAR'), (9, '16', 'DOCUMENTOS ANULADOS')
ON CONFLICT DO NOTHING;
SELECT setval('libro_contable_idlibro_contable_seq', (SELECT max(idlibro_contable) FROM libro_contable));
INSERT INTO sys_parametros_comercial (idsys_parametros_comercial, idempresa, flag_tiene_pos, flag_tiene_ticket, flag_numerador_caja)
VALUES (1, 1, 'S', 'N', 'S') ON CONFLICT DO NOTHING;
SELECT setval('sys_parametros_comercial_idsys_parametros_comercial_seq', (SELECT max(idsys_parametros_comercial) FROM sys_parametros_comercial));
-- The module ids are the values of General.eModulo.
INSERT INTO sys_usuarios_modulos (idusuario, idmodulo) VALUES
 (1, 21), (1, 22), (1, 26), (1, 28), (1, 29), (1, 30), (1, 31), (1, 33), (1, 37), (1, 47), (1, 49)
ON CONFLICT DO NOTHING;
