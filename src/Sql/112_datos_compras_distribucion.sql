-- First-install rows that the loads of Main_Compras and Main_Distribucion read: the inventory
-- parameters of the default company (Compras copies its period lock into AppSettings) and the
-- nine accounting books that Distribucion looks up by name. A row another module already seeded stays.
INSERT INTO inventarios_parametros (idempresa, flag_salidasinstock, flag_bloquear_periodo, flag_bloquear_periodo_mescurso, dia_bloqueo_periodo_mescurso)
SELECT 1, 'N', 'N', 'N', 0 WHERE NOT EXISTS (SELECT 1 FROM inventarios_parametros WHERE idempresa = 1);
INSERT INTO libro_contable (codigo_libro, libro)
SELECT v.codigo_libro, v.libro FROM (VALUES ('05', 'COMPENSACIONES'), ('08', 'REGISTRO DE COMPRAS'), ('04', 'REGISTRO DE HONORARIOS'),
 ('01', 'CAJA Y BANCOS - EGRESOS'), ('14', 'REGISTRO DE VENTAS'), ('02', 'CAJA Y BANCOS - INGRESOS'), ('03', 'CAJA Y BANCOS - TRANSFERENCIAS'),
 ('06', 'LETRAS POR PAGAR'), ('07', 'DOCUMENTOS ANULADOS')) AS v (codigo_libro, libro)
WHERE NOT EXISTS (SELECT 1 FROM libro_contable l WHERE l.libro = v.libro);
