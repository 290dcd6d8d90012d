-- First-install rows that Main_Pos_Oline's load reads: the branch's cash register, the company's
-- sales parameters, the POS payment methods and the sale-note document (the price list, exchange
-- rate, accounting books and branch parameters are in 107, the IGV rates in 111).
INSERT INTO m_cuenta_banco (idm_cuenta_banco, codigo_banco, cuenta_banco, idsucursal, flag_pos, serie_documento, serie_impresora, observacion_documentos, puerto_impresion, flag_touch_panel) VALUES (1, '01', 'CAJA 1', 1, 'S', '001', '', 'GRACIAS POR SU COMPRA', 'LPT1', 'N') ON CONFLICT DO NOTHING;
SELECT setval('m_cuenta_banco_idm_cuenta_banco_seq', (SELECT max(idm_cuenta_banco) FROM m_cuenta_banco));
INSERT INTO sys_parametros_comercial (idsys_parametros_comercial, idempresa, flag_tiene_pos, flag_tiene_ticket, flag_numerador_caja) VALUES (1, 1, 'S', 'S', 'N') ON CONFLICT DO NOTHING;
INSERT INTO m_forma_pagoventa (idm_forma_pagoventa, codigo_forma_pagoventa, forma_pagoventa, flag_gift_card, flag_tarjeta_credito) VALUES
 (1, '01', 'EFECTIVO', 'N', 'N'), (2, '02', 'GIFT CARD', 'S', 'N') ON CONFLICT DO NOTHING;
INSERT INTO documentos (iddocumentos, codigo_documento, documento, flag_notaventa) VALUES (1, '012', 'NOTA DE VENTA', 'S') ON CONFLICT DO NOTHING;
SELECT setval('m_forma_pagoventa_idm_forma_pagoventa_seq', (SELECT max(idm_forma_pagoventa) FROM m_forma_pagoventa));
