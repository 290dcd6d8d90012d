-- First-install rows that Main_Operaciones' load reads: the IGV rate of each month (18 %) and the
-- default company's commercial parameters.
INSERT INTO m_tasa_igv (anio, mes, tasa_igv)
SELECT a, m, 18 FROM generate_series(2011, 2040) a, generate_series(1, 12) m
ON CONFLICT DO NOTHING;
INSERT INTO sys_parametros_comercial (idsys_parametros_comercial, idempresa, flag_tiene_pos, flag_tiene_ticket, flag_numerador_caja)
VALUES (1, 1, 'S', 'N', 'N')
ON CONFLICT DO NOTHING;
SELECT setval('sys_parametros_comercial_idsys_parametros_comercial_seq', (SELECT max(idsys_parametros_comercial) FROM sys_parametros_comercial));
