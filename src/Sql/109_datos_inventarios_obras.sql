-- First-install rows that Main_Inventarios_obras' load reads: the four automatic accounting books
-- (looked up by name) and the default company's inventory parameters.
INSERT INTO libro_contable (idlibro_contable, codigo_libro, libro) VALUES
 (1, '05', 'COMPENSACIONES'), (2, '08', 'REGISTRO DE COMPRAS'), (3, '04', 'REGISTRO DE HONORARIOS'), (4, '01', 'CAJA Y BANCOS - EGRESOS')
ON CONFLICT DO NOTHING;
SELECT setval('libro_contable_idlibro_contable_seq', (SELECT max(idlibro_contable) FROM libro_contable));
INSERT INTO inventarios_parametros (idinventarios_parametros, idempresa, flag_salidasinstock, flag_bloquear_periodo, flag_bloquear_periodo_mescurso, dia_bloqueo_periodo_mescurso)
VALUES (1, 1, 'N', 'N', 'N', 0)
ON CONFLICT DO NOTHING;
SELECT setval('inventarios_parametros_idinventarios_parametros_seq', (SELECT max(idinventarios_parametros) FROM inventarios_parametros));
