-- First-install rows that the inventory window's load reads: the four accounting books it looks up
-- by name, the inventory parameters of the default company and the purchasing parameters.
INSERT INTO libro_contable (codigo_libro, libro)
SELECT v.codigo_libro, v.libro FROM (VALUES ('05', 'COMPENSACIONES'), ('08', 'REGISTRO DE COMPRAS'), ('04', 'REGISTRO DE HONORARIOS'), ('01', 'CAJA Y BANCOS - EGRESOS')) AS v (codigo_libro, libro)
WHERE NOT EXISTS (SELECT 1 FROM libro_contable l WHERE l.libro = v.libro);
INSERT INTO inventarios_parametros (idempresa, flag_salidasinstock, flag_bloquear_periodo, flag_bloquear_periodo_mescurso, dia_bloqueo_periodo_mescurso)
SELECT 1, 'N', 'N', 'N', 0 WHERE NOT EXISTS (SELECT 1 FROM inventarios_parametros WHERE idempresa = 1);
INSERT INTO compras_parametros (idcompras_parametros) VALUES (1) ON CONFLICT DO NOTHING;
SELECT setval('compras_parametros_idcompras_parametros_seq', (SELECT max(idcompras_parametros) FROM compras_parametros));
