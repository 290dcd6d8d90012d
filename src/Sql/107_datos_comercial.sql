-- First-install rows that the sales window's load reads: the nine accounting books it looks up by
-- name, today's dollar rate, the price list of the idlista setting and the sales parameters of
-- the default branch.
INSERT INTO libro_contable (codigo_libro, libro)
SELECT v.codigo_libro, v.libro FROM (VALUES ('05', 'COMPENSACIONES'), ('08', 'REGISTRO DE COMPRAS'), ('04', 'REGISTRO DE HONORARIOS'),
 ('01', 'CAJA Y BANCOS - EGRESOS'), ('14', 'REGISTRO DE VENTAS'), ('02', 'CAJA Y BANCOS - INGRESOS'), ('03', 'CAJA Y BANCOS - TRANSFERENCIAS'),
 ('06', 'LETRAS POR PAGAR'), ('07', 'DOCUMENTOS ANULADOS')) AS v (codigo_libro, libro)
WHERE NOT EXISTS (SELECT 1 FROM libro_contable l WHERE l.libro = v.libro);
INSERT INTO tipo_cambio (codigo_moneda, fecha, tipo_cambio_comercial, tc_venta) VALUES ('02', current_date, 3.7500, 3.7800) ON CONFLICT DO NOTHING;
INSERT INTO lista_precios_cabecera (idlista, lista, codigo_moneda, flag_precio_editable, flag_descuento_editable) VALUES (1, 'LISTA GENERAL', '01', 'N', 'S') ON CONFLICT DO NOTHING;
SELECT setval('lista_precios_cabecera_idlista_seq', (SELECT max(idlista) FROM lista_precios_cabecera));
INSERT INTO comercial_parametros (idcomercial_parametros, idsucursal, motivo_anulacion, flag_gift_card, flag_venta_credito, flag_fast_food, flag_restaurant, codigo_auxiliar, flag_pago_puntos)
VALUES (1, 1, 'ERROR EN EL DOCUMENTO', 'N', 'N', 'N', 'N', 0, 'N') ON CONFLICT DO NOTHING;
SELECT setval('comercial_parametros_idcomercial_parametros_seq', (SELECT max(idcomercial_parametros) FROM comercial_parametros));
