-- First-install rows that Main_Operaciones' load reads: the IGV rate of each month (18 %; the
-- default company's commercial parameters are in 110).
INSERT INTO m_tasa_igv (anio, mes, tasa_igv)
SELECT a, m, 18 FROM generate_series(2011, 2040) a, generate_series(1, 12) m
ON CONFLICT DO NOTHING;
