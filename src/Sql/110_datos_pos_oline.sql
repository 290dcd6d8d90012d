-- First-install rows that Main_Pos_Oline's load reads: the price list of App.config's idlista, the
-- branch's cash register, today's exchange rate and this month's IGV rate, the accounting books,
-- the company's and the branch's sales parameters, the POS payment methods and the sale-note document.
INSERT INTO lista_precios_cabecera (idlista, lista, codigo_moneda, flag_precio_editable, flag_descuento_editable) VALUES (1, 'LISTA GENERAL', '01', 'N', 'N') ON CONFLICT DO NOTHING;
INSERT INTO m_cuenta_banco (idm_cuenta_banco, codigo_banco, cuenta_banco, idsucursal, flag_pos, serie_documento, serie_impresora, observacion_documentos, puerto_impresion, flag_touch_panel) VALUES (1, '01', 'CAJA 1', 1, 'S', '001', '', 'GRACIAS POR SU COMPRA', 'LPT1', 'N') ON CONFLICT DO NOTHING;
SELECT setval('m_cuenta_banco_idm_cuenta_banco_seq', (SELECT max(idm_cuenta_banco) FROM m_cuenta_banco));
INSERT INTO tipo_cambio (codigo_moneda, fecha, tipo_cambio_comercial, tc_venta) VALUES ('02', current_date, 3.7500, 3.7800) ON CONFLICT DO NOTHING;
INSERT INTO m_tasa_igv (anio, mes, tasa_igv) VALUES (extract(year FROM current_date), extract(month FROM current_date), 18.0000) ON CONFLICT DO NOTHING;
INSERT INTO libro_contable (idlibro_contable, codigo_libro, libro) VALUES
 (1, '09', 'COMPENSACIONES'), (2, '08', 'REGISTRO DE COMPRAS'), (3, '04', 'REGISTRO DE HONORARIOS'),
 (4, '01', 'CAJA Y BANCOS - EGRESOS'), (5, '14', 'REGISTRO DE VENTAS'), (6, '02', 'CAJA Y BANCOS - INGRESOS'),
 (7, '03', 'CAJA Y BANCOS - TRANSFERENCIAS'), (8, '11', 'LETRAS POR PAGAR'), (9, '99', 'DOCUMENTOS ANULADOS') ON CONFLICT DO NOTHING;
INSERT INTO sys_parametros_comercial (idsys_parametros_comercial, idempresa, flag_tiene_pos, flag_tiene_ticket, flag_numerador_caja) VALUES (1, 1, 'S', 'S', 'N') ON CONFLICT DO NOTHING;
INSERT INTO comercial_parametros (idcomercial_parametros, idsucursal, motivo_anulacion, flag_gift_card, flag_venta_credito, flag_fast_food, flag_restaurant, flag_pago_puntos) VALUES (1, 1, 'ANULACION DE LA OPERACION', 'N', 'N', 'N', 'N', 'N') ON CONFLICT DO NOTHING;
INSERT INTO m_forma_pagoventa (idm_forma_pagoventa, codigo_forma_pagoventa, forma_pagoventa, flag_gift_card, flag_tarjeta_credito) VALUES
 (1, '01', 'EFECTIVO', 'N', 'N'), (2, '02', 'GIFT CARD', 'S', 'N') ON CONFLICT DO NOTHING;
INSERT INTO documentos (iddocumentos, codigo_documento, documento, flag_notaventa) VALUES (1, '012', 'NOTA DE VENTA', 'S') ON CONFLICT DO NOTHING;
SELECT setval('m_forma_pagoventa_idm_forma_pagoventa_seq', (SELECT max(idm_forma_pagoventa) FROM m_forma_pagoventa));
