-- Seed data a first start needs: one company flagged default, its branch, and the App.config user
-- (usuario_id 1) in a group that may use every program in every way.
INSERT INTO empresas (idempresa, empresa, ruc, direccion, telefono, cabecera_reporte, idcolor, flag_default)
VALUES (1, 'EMPRESA PRINCIPAL', '20100000001', 'Av. Principal 100', '01-4000000', 'EMPRESA PRINCIPAL S.A.', 0, 'S')
ON CONFLICT DO NOTHING;
INSERT INTO m_sucursales (idsucursal, sucursal, flag_doc_asincrono) VALUES (1, 'PRINCIPAL', 'N') ON CONFLICT DO NOTHING;
INSERT INTO sys_usuarios (idusuario, usuario, nombre) VALUES (1, 'admin', 'ADMINISTRADOR') ON CONFLICT DO NOTHING;
INSERT INTO empresa_usuarios (idempresa, idusuario) VALUES (1, 1) ON CONFLICT DO NOTHING;
SELECT setval('empresas_idempresa_seq', (SELECT max(idempresa) FROM empresas));
SELECT setval('m_sucursales_idsucursal_seq', (SELECT max(idsucursal) FROM m_sucursales));
SELECT setval('sys_usuarios_idusuario_seq', (SELECT max(idusuario) FROM sys_usuarios));
-- The programs of General.ePrograma, with their enum values as ids; programs that the access
-- rebuild registers later take ids from 1000 on.
INSERT INTO erp_programas (idprograma, programa, modulo) VALUES
 (1, 'Estados', 'Administrador'), (2, 'Erp_Grupo', 'Administrador'), (3, 'Erp_Acceso', 'Administrador'), (4, 'Man_Parametro', 'Administrador'),
 (5, 'BI_AnalisisPedidos', 'Comercial'), (6, 'BI_AnalisisPuntos', 'Comercial'), (7, 'BI_ConbinarVentas', 'Comercial'), (8, 'BI_EvaluacionClientes', 'Comercial'),
 (9, 'BI_PuntosVencidos', 'Comercial'), (10, 'BI_RankingCliente', 'Comercial'), (11, 'BI_RankingProducto', 'Comercial'), (12, 'BI_VentasAnalisisVentas', 'Comercial'),
 (13, 'BI_VentasEfectivo', 'Comercial'), (14, 'BI_VentasVendedor', 'Comercial'), (15, 'Intergrado_Ripley_Parametros', 'Comercial'), (16, 'Mantenimiento_FidelizacionBenefit_FormasPago', 'Comercial'),
 (17, 'POS_ClienteDescuentoPreferencial', 'Comercial'), (18, 'POS_ImportarPedidos_Clientes', 'Comercial'), (19, 'POS_LiquidarConsignacionPV', 'Comercial'), (20, 'POS_NuevaConsignacionPV', 'Comercial'),
 (21, 'POS_NuevaVentaCorporativo', 'Comercial'), (22, 'POS_NuevoPedido', 'Comercial'), (23, 'POS_Parametros_Puntos', 'Comercial'), (24, 'POS_ParametrosNuevoCaja', 'Comercial'),
 (25, 'POS_ParametrosNuevoCanal', 'Comercial'), (26, 'POS_ParametrosNuevoCliente', 'Comercial'), (27, 'POS_ParametrosNuevoEstacionTrabajo', 'Comercial'), (28, 'POS_ParametrosNuevoFormaPagoComercial', 'Comercial'),
 (29, 'POS_ParametrosNuevoSerieDocumento', 'Comercial'), (30, 'POS_ParametrosNuevoSucursal', 'Comercial'), (31, 'POS_ParametrosNuevoTipoCambio', 'Comercial'), (32, 'POS_ParametrosNuevoVendedor', 'Comercial'),
 (33, 'POS_PedidosAprobacion', 'Comercial'), (34, 'POS_ProductosNuevoProducto', 'Comercial'), (35, 'POS_ProductosPreciosLista', 'Comercial'), (36, 'POS_ProductosPreciosListaTipoPrecio', 'Comercial'),
 (37, 'POS_Puntos_Tarjetas', 'Comercial'), (38, 'POS_Puntos_TipoTarjetas', 'Comercial'), (39, 'POS_VentasCerrarCaja', 'Comercial'), (40, 'POS_VentasFacturarPedidos', 'Comercial'),
 (41, 'POS_VentasNuevaBoleta', 'Comercial'), (42, 'POS_VentasNuevaCotizacion', 'Comercial'), (43, 'POS_VentasNuevaFactura', 'Comercial'), (44, 'POS_VentasNuevaGiftCardComercial', 'Comercial'),
 (45, 'POS_VentasNuevaGuiaRemision', 'Comercial'), (46, 'POS_VentasNuevaGuiaRemisionContraPedido', 'Comercial'), (47, 'POS_VentasNuevaLetra', 'Comercial'), (48, 'POS_VentasNuevaNotaCredito', 'Comercial'),
 (49, 'POS_VentasNuevaNotaDebito', 'Comercial'), (50, 'POS_VentasNuevaNotaVenta', 'Comercial'), (51, 'POS_VentasNuevaPercepcion', 'Comercial'), (52, 'POS_VentasNuevaVenta', 'Comercial'),
 (53, 'Reporte_CDRVentasMayoritas', 'Comercial'),
 (54, 'ALMACEN', 'Inventarios'), (55, 'ANAISIS_VENTAS', 'Inventarios'), (56, 'ANALISIS_MOVIMIENTO', 'Inventarios'), (57, 'ANALISIS_SEPARACION', 'Inventarios'),
 (58, 'ANALISIS_STOCK', 'Inventarios'), (59, 'ANALISIS_TRANSFERENCIAS', 'Inventarios'), (60, 'ANULACION_MASIVA', 'Inventarios'), (61, 'APERTURA_INVENTARIO_INICIAL', 'Inventarios'),
 (62, 'APROBACION_SOLICITUDES', 'Inventarios'), (63, 'ASIGNACION_RUTA', 'Inventarios'), (64, 'BANDEJA_GUIAS_PARTE', 'Inventarios'), (65, 'BINDCARD', 'Inventarios'),
 (66, 'BINDCARD_COSTOS', 'Inventarios'), (67, 'BUSQUEDA_AVANZADA', 'Inventarios'), (68, 'CALCULO_SOQ', 'Inventarios'), (69, 'CANAL', 'Inventarios'),
 (70, 'CARACTERISTICAS', 'Inventarios'), (71, 'CATALOGO_PRODUCTOS', 'Inventarios'), (72, 'CODIGO_AJUSTE_COSTOS', 'Inventarios'), (73, 'CONSUMO_MAQUINARIA', 'Inventarios'),
 (74, 'CONSUMO_PARTIDAS', 'Inventarios'), (75, 'CORTE_INVENTARIO', 'Inventarios'), (76, 'COSTO_VENTAS', 'Inventarios'), (77, 'CREACION_RECEPCION_PARTE_SALIDA', 'Inventarios'),
 (78, 'CRUCE_SALDOS', 'Inventarios'), (79, 'CUENTAS', 'Inventarios'), (80, 'DETALLE_MOVIMIENTOS', 'Inventarios'), (81, 'DEVOLUCION_CD', 'Inventarios'),
 (82, 'ENTRADA_OC', 'Inventarios'), (83, 'FAMILIA', 'Inventarios'), (84, 'FICHA_TECNICA_TELA', 'Inventarios'), (85, 'FIRMAS', 'Inventarios'),
 (86, 'GENERAR_ANULADOS', 'Inventarios'), (87, 'GENERAR_GUIAS_AUTOMATICAS', 'Inventarios'), (88, 'GUIA_INGRESO', 'Inventarios'), (89, 'GUIA_REMISION', 'Inventarios'),
 (90, 'GUIA_TIENDAS', 'Inventarios'), (91, 'IMPRESION_ETIQUETAS', 'Inventarios'), (92, 'IMPRESION_MASIVA', 'Inventarios'), (93, 'IMPRESORAS', 'Inventarios'),
 (94, 'INTERFAZ_DE_VENTAS', 'Inventarios'), (95, 'INVENTARIO_INICIAL', 'Inventarios'), (96, 'INVENTARIO_UNIDADES', 'Inventarios'), (97, 'INVENTARIO_VALORIZADO', 'Inventarios'),
 (98, 'KARDEX', 'Inventarios'), (99, 'KARDEX_COSTOS', 'Inventarios'), (100, 'LINEA_CONTABLE', 'Inventarios'), (101, 'LIQUIDACION_SEPARACIONES', 'Inventarios'),
 (102, 'MAESTRO_REPO', 'Inventarios'), (103, 'MAQUINARIA', 'Inventarios'), (104, 'MARCA', 'Inventarios'), (105, 'MOVIMIENTOS_NO_VALIDOS', 'Inventarios'),
 (106, 'MOVIMIENTOS_SALDO_CERO', 'Inventarios'), (107, 'ORDEN_COMPRA', 'Inventarios'), (108, 'PARAMETROS', 'Inventarios'), (109, 'PARAMETROS_MAXIMOS', 'Inventarios'),
 (110, 'PARAMETROS_REPOSICION_TIENDALINEA', 'Inventarios'), (111, 'PARTE_ENTRADA', 'Inventarios'), (112, 'PARTE_SALIDA', 'Inventarios'), (113, 'PREPARAR_DESPACHO', 'Inventarios'),
 (114, 'PRIVILEGIO_ALMACEN', 'Inventarios'), (115, 'PROVEEDOR', 'Inventarios'), (116, 'RECALCULAR_STOCKS', 'Inventarios'), (117, 'RECEPCION_DESPACHOS', 'Inventarios'),
 (118, 'RECEPCIONAR_REQUERIMIENTO', 'Inventarios'), (119, 'REPO_CUBICAJE', 'Inventarios'), (120, 'REPO_IMPORTAR', 'Inventarios'), (121, 'REPO_KPIs', 'Inventarios'),
 (122, 'REPO_LISTAR', 'Inventarios'), (123, 'REPO_LOCAL_COLOR', 'Inventarios'), (124, 'REPO_PLANTILLA', 'Inventarios'), (125, 'REPO_PROCESO', 'Inventarios'),
 (126, 'REQUERIMIENTO_TELAS', 'Inventarios'), (127, 'RPL', 'Inventarios'), (128, 'SALIDA_REQ', 'Inventarios'), (129, 'SEPARACIONES', 'Inventarios'),
 (130, 'SFVSSI', 'Inventarios'), (131, 'SFVSSI_PORALMACEN', 'Inventarios'), (132, 'SKU_CLIENTE', 'Inventarios'), (133, 'SOLICITUD', 'Inventarios'),
 (134, 'SOLICITUDES_USUARIO', 'Inventarios'), (135, 'STOCK', 'Inventarios'), (136, 'STOCK_COSTOS', 'Inventarios'), (137, 'STOCK_X_FECHA', 'Inventarios'),
 (138, 'STOCK_X_FECHA_COSTOS', 'Inventarios'), (139, 'TIPO_CAMBIO', 'Inventarios'), (140, 'TIPO_MOV_DOCUMENTO', 'Inventarios'), (141, 'TOMA_INVENTARIO', 'Inventarios'),
 (142, 'TOPES', 'Inventarios'), (143, 'TRABAJADORES', 'Inventarios'), (144, 'TRAMSFERENCIAS_ENV', 'Inventarios'), (145, 'TRANSFERENCIA_ENTRE_ALMACENES', 'Inventarios'),
 (146, 'TRANSFERENCIA_PARAMETROS', 'Inventarios'), (147, 'TRANSFERENCIAS', 'Inventarios'), (148, 'TRANSFERENCIAS_INCONSISTENTES', 'Inventarios'), (149, 'TRANSFERENCIAS_TELAS', 'Inventarios'),
 (150, 'TRANSFORMACIONES', 'Inventarios'), (151, 'TRANSPORTISTA', 'Inventarios'), (152, 'TRFPREDIST_A_APROBAR', 'Inventarios'), (153, 'UNIDAD_MEDIDA', 'Inventarios'),
 (154, 'V_KARDEX_COSTOS', 'Inventarios'), (155, 'VARIACION_COSTOS', 'Inventarios'), (156, 'ZONA', 'Inventarios'),
 (157, 'VentMGuiaRemision', 'Inventarios_Externo'),
 (158, 'CIERRECAJA', 'Pos_Oline'), (159, 'DEVOLUCIONEFECTIVO', 'Pos_Oline'), (160, 'FORMAPAGO', 'Pos_Oline'), (161, 'GIFCARD', 'Pos_Oline'),
 (162, 'LISTADOVENTAS', 'Pos_Oline'), (163, 'LISTAPRECIO', 'Pos_Oline'), (164, 'MOVIMIENTOCAJA', 'Pos_Oline'), (165, 'NOTADECREDITO', 'Pos_Oline'),
 (166, 'PRODUCTO', 'Pos_Oline'), (167, 'REPORTEANALISISVENTA', 'Pos_Oline'), (168, 'REPORTEENTRETIENDAS', 'Pos_Oline'), (169, 'REPORTERANKCLIENTE', 'Pos_Oline'),
 (170, 'REPORTERANKPROD', 'Pos_Oline'), (171, 'REPORTEVENTASVEN', 'Pos_Oline'), (172, 'REPORTEVENTASVEN_DETAV2', 'Pos_Oline'), (173, 'REPORTEVSMETA', 'Pos_Oline'),
 (174, 'SERIEDOCUMENTO', 'Pos_Oline'), (175, 'STOCKDOCUMENTO', 'Pos_Oline'), (176, 'TIPODECAMBIO', 'Pos_Oline'), (177, 'TIPOPRECIO', 'Pos_Oline'),
 (178, 'VENDEDOR', 'Pos_Oline'), (179, 'VENTARAPIDA', 'Pos_Oline'),
 (180, 'Incidentes', 'Operaciones'),
 (181, 'ANALISI_ABC', 'Compras'), (182, 'ANALISIS_COMPRA', 'Compras'), (183, 'ANALISIS_PPTO', 'Compras'), (184, 'APROBACION_MULTIPLE', 'Compras'),
 (185, 'APROBACION_PPTO', 'Compras'), (186, 'APROBACIONES', 'Compras'), (187, 'BANDEJA_ACUERDOS', 'Compras'), (188, 'COMPRAS_X_FAMLIA_PRODUCTO', 'Compras'),
 (189, 'CONCEPTOSIMPOTACIONES', 'Compras'), (190, 'DESAPROBACION_OC', 'Compras'), (191, 'DETALLE_IMPORTACIONES', 'Compras'), (192, 'GRUPO_APROBADOR', 'Compras'),
 (193, 'GRUPOS_APROBACIONES', 'Compras'), (194, 'HISTORIAL_PRECIOS_COMPRA', 'Compras'), (195, 'IMPORTACIONES', 'Compras'), (196, 'IMPORTACIONES_CERRADAS', 'Compras'),
 (197, 'MAN_ALMACEN', 'Compras'), (198, 'MAN_AREA_TRABAJO', 'Compras'), (199, 'MAN_FAMILIA_CUENTA_CONTABLE', 'Compras'), (200, 'MAN_FAMILIA_PRODUCTO', 'Compras'),
 (201, 'MAN_FIRMAS', 'Compras'), (202, 'MAN_LUGAR_ENTREGA', 'Compras'), (203, 'MAN_MARCA_PRODUCTO', 'Compras'), (204, 'MAN_PRODUCTO', 'Compras'),
 (205, 'MAN_PROVEEDOR', 'Compras'), (206, 'MAN_TIPO_MOVIMIENTO', 'Compras'), (207, 'MAN_TIPO_PAGO', 'Compras'), (208, 'MAN_TIPOCAMBIO', 'Compras'),
 (209, 'MAN_UNIDAD_MEDIDA', 'Compras'), (210, 'ORDEN_COMPRA_USUARIO', 'Compras'), (211, 'PACKING_LIST', 'Compras'), (212, 'PROCESAMIENTO_SC_OC', 'Compras'),
 (213, 'RANKING_PRODUCTOS', 'Compras'), (214, 'RANKING_PROVEEDORES', 'Compras'), (215, 'RESUMEN_COMPRAS', 'Compras'), (216, 'SEGUIMIENTO_COMPRAS', 'Compras'),
 (217, 'TENDENCIA_COMPRAS_DOLARES', 'Compras'), (218, 'TRAN_APROBACION_SOLICITUD', 'Compras'), (219, 'TRAN_COMPRA', 'Compras'), (220, 'TRAN_COMPRA_DIRECTA', 'Compras'),
 (221, 'TRAN_PROFORMA', 'Compras'), (222, 'TRAN_RECEPCION_SOLICITUD', 'Compras'), (223, 'TRAN_SOLICITUD', 'Compras'), (224, 'TRAN_SOLICITUD_USUARIO', 'Compras'),
 (225, 'TRAN_STOCK_MRP', 'Compras'),
 (226, 'btnAnalisisLiquidacion', 'Distribucion'), (227, 'btnAnalisisStock', 'Distribucion'), (228, 'btnAnalisisVentas', 'Distribucion'), (229, 'btnBandejaAprobacion', 'Distribucion'),
 (230, 'btnComisiones', 'Distribucion'), (231, 'btnContabilizarVentas', 'Distribucion'), (232, 'btnDevoluciones', 'Distribucion'), (233, 'btnGuiaIngreso', 'Distribucion'),
 (234, 'btnGuiaRemision', 'Distribucion'), (235, 'btnIngresoOC', 'Distribucion'), (236, 'btnLiquidacionCajaDiario', 'Distribucion'), (237, 'btnOrdenCompra', 'Distribucion'),
 (238, 'btnOrdenDistribucion', 'Distribucion'), (239, 'btnParteEntrada', 'Distribucion'), (240, 'btnParteSalida', 'Distribucion'), (241, 'btnRankingCliente', 'Distribucion'),
 (242, 'btnRankingProducto', 'Distribucion'), (243, 'btnRecordCliente', 'Distribucion'), (244, 'btnRecordVendedor', 'Distribucion'), (245, 'btnReporteLiquidacion', 'Distribucion'),
 (246, 'btnStock', 'Distribucion'), (247, 'btnVentasVendedor', 'Distribucion'), (248, 'rbtnAnalisisOC', 'Distribucion'), (249, 'rbtnCheques', 'Distribucion'),
 (250, 'rbtnClientes', 'Distribucion'), (251, 'rbtnComodato', 'Distribucion'), (252, 'rbtnContratos', 'Distribucion'), (253, 'rbtnControlActivos', 'Distribucion'),
 (254, 'rbtnDepositosGarantia', 'Distribucion'), (255, 'rbtnFormaPago', 'Distribucion'), (256, 'rbtnLiquidacionCaja', 'Distribucion'), (257, 'rbtnLiquidacionComodato', 'Distribucion'),
 (258, 'rbtnLiquidacionVentas', 'Distribucion'), (259, 'rbtnListaPrecios', 'Distribucion'), (260, 'rbtnModulos', 'Distribucion'), (261, 'rbtnProductos', 'Distribucion'),
 (262, 'rbtnRegistroVentas', 'Distribucion'), (263, 'rbtnRegularizacion', 'Distribucion'), (264, 'rbtnRutas', 'Distribucion'), (265, 'rbtnTipoCambio', 'Distribucion'),
 (266, 'rbtnTipoPrecio', 'Distribucion'), (267, 'rbtnTransferencia', 'Distribucion'), (268, 'rbtnVendedores', 'Distribucion'), (269, 'rbtnZonas', 'Distribucion'),
 (270, 'OXP_AnalisisOD', 'Produccion'), (271, 'OXP_Auditores', 'Produccion'), (272, 'OXP_Caracteristicas', 'Produccion'), (273, 'OXP_Colecciones', 'Produccion'),
 (274, 'OXP_Fases', 'Produccion'), (275, 'OXP_HistorialOP', 'Produccion'), (276, 'OXP_Marcas', 'Produccion'), (277, 'OXP_ODEjecutada', 'Produccion'),
 (278, 'OXP_OrdenDesarrollo', 'Produccion'), (279, 'OXP_OrdenTrabajo', 'Produccion'), (280, 'OXP_Patronistas', 'Produccion'), (281, 'OXP_Responsables', 'Produccion'),
 (282, 'OXP_RptColeccion', 'Produccion'), (283, 'OXP_RptOrdenDesarrollo', 'Produccion'), (284, 'OXP_RptOrdenProduccion', 'Produccion'), (285, 'OXP_Talleres', 'Produccion'),
 (286, 'Analisis_Asistencia', 'Asistencia'), (287, 'Area', 'Asistencia'), (288, 'AsignarHorarios', 'Asistencia'), (289, 'Cargo', 'Asistencia'),
 (290, 'DatosComplementariosTrabajador', 'Asistencia'), (291, 'Division', 'Asistencia'), (292, 'Gerencia', 'Asistencia'), (293, 'Modalidad', 'Asistencia'),
 (294, 'RegistrarHorarios', 'Asistencia'), (295, 'Registro_Asistencia', 'Asistencia'),
 (296, 'ALMACENES_DOC', 'Documento'), (297, 'AREAS_DOC', 'Documento'), (298, 'DOCUMENTOS', 'Documento'), (299, 'FILAS_DOC', 'Documento'),
 (300, 'TIPOS_DOC', 'Documento'), (301, 'UBICACIONES_DOC', 'Documento'), (302, 'ZONAS_DOC', 'Documento'),
 (303, 'BI_Clientes', 'BusinessIntelligence'), (304, 'BI_Logistica_Movimientos', 'BusinessIntelligence'), (305, 'BI_Profundidad', 'BusinessIntelligence'), (306, 'BI_REPORT_BI_VENTAS_METAS', 'BusinessIntelligence'),
 (307, 'BI_Ventas', 'BusinessIntelligence'),
 (308, 'GC_Analisis_Movimiento', 'Gerencial_Ventas'), (309, 'GC_Analisis_Stock', 'Gerencial_Ventas'), (310, 'GC_Stockfecha', 'Gerencial_Ventas'), (311, 'GV_Analisis_Venta', 'Gerencial_Ventas'),
 (312, 'GV_Caja_movimiento_cuenta', 'Gerencial_Ventas'), (313, 'GV_Costo_Ventas', 'Gerencial_Ventas'), (314, 'GV_Ranking_Clientes', 'Gerencial_Ventas'), (315, 'GV_Ranking_Productos', 'Gerencial_Ventas'),
 (316, 'GV_Ventas_por_Vendedor', 'Gerencial_Ventas'),
 (317, 'Almacenes_HD', 'Help_Desk'), (318, 'BuscarVentas', 'Help_Desk'), (319, 'ClientesHD', 'Help_Desk'), (320, 'NCPendientes_HD', 'Help_Desk'),
 (321, 'Privilegios_Almacenes_HD', 'Help_Desk'), (322, 'SucursalesHD', 'Help_Desk'), (323, 'UsuariosHD', 'Help_Desk'), (324, 'ValesConsumoHD', 'Help_Desk')
ON CONFLICT DO NOTHING;
SELECT setval('erp_programas_idprograma_seq', greatest(999, (SELECT max(idprograma) FROM erp_programas)));
INSERT INTO erp_grupos (idgrupo, grupo) VALUES (1, 'ADMINISTRADORES') ON CONFLICT DO NOTHING;
SELECT setval('erp_grupos_idgrupo_seq', (SELECT max(idgrupo) FROM erp_grupos));
INSERT INTO erp_grupo_usuario (idgrupo, idusuario) VALUES (1, 1) ON CONFLICT DO NOTHING;
-- Every program and every access type (Definiciones.eTipoAcceso) for the group.
INSERT INTO erp_acceso (idgrupo, idprograma, idtipoacceso)
SELECT 1, p.idprograma, t FROM erp_programas p CROSS JOIN generate_series(1, 10) t
ON CONFLICT DO NOTHING;
