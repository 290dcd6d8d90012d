-- First-install rows that the inventory window's load reads: the inventory parameters of the
-- default company and the purchasing parameters (its accounting books are in 107_datos_comercial).
INSERT INTO inventarios_parametros (idempresa, flag_salidasinstock, flag_bloquear_periodo, flag_bloquear_periodo_mescurso, dia_bloqueo_periodo_mescurso)
SELECT 1, 'N', 'N', 'N', 0 WHERE NOT EXISTS (SELECT 1 FROM inventarios_parametros WHERE idempresa = 1);
INSERT INTO compras_parametros (idcompras_parametros) VALUES (1) ON CONFLICT DO NOTHING;
SELECT setval('compras_parametros_idcompras_parametros_seq', (SELECT max(idcompras_parametros) FROM compras_parametros));
