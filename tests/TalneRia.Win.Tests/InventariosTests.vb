Imports System.Configuration
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

Public Class InventariosTests

    ''' <summary>Main_Inventarios opened from Main_Inicio under this credential, as the program does.</summary>
    Private Shared Function Abrir(Optional credencial As General.eCredencial = General.eCredencial.Publica) As Main_Inventarios
        ' The credential goes to Iniciar before Main_Inicio is shown, so the inventory window
        ' opened by the click below is built under that credential.
        Iniciar(credencial)
        Dim inicio = Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio
        inicio.Show()
        ' The click on Main_Inicio is what opens Main_Inventarios, the same path the program
        ' takes. Bombear runs before the lookup. Last() takes the most recently opened instance,
        ' so a window left from an earlier test is not returned.
        inicio.btnInventarios.PerformClick()
        Bombear()
        Return Application.OpenForms.OfType(Of Main_Inventarios).Last()
    End Function

    ''' <summary>The items a user sees: visible items of the visible groups of the visible pages.</summary>
    Private Shared Function Visibles(f As Main_Inventarios) As List(Of BarItem)
        ' Pages and groups are filtered by their Visible flag, but items only by Visibility =
        ' Always. An item set to OnlyInCustomizing therefore does not count as seen. Distinct
        ' keeps one entry for an item reached through more than one group.
        Return f.Ribbon.Pages.Cast(Of Ribbon.RibbonPage).Where(Function(p) p.Visible).
            SelectMany(Function(p) p.Groups.Cast(Of Ribbon.RibbonPageGroup)).Where(Function(g) g.Visible).
            SelectMany(Function(g) g.ItemLinks.Cast(Of BarItem)).
            Where(Function(i) i.Visibility = BarItemVisibility.Always).Distinct().ToList()
    End Function

    <Fact>
    Public Sub Abrir_carga_la_empresa_los_libros_y_los_parametros()
        ' Segunda_Empresa runs before the window opens, because the company combo is expected to
        ' list both company 1 and company 2.
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Dim f = Abrir()
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal({1, 2}, CType(f.cbEmpresa.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idempresa"))).ToArray())
        Assert.Equal(1, CInt(f.comboEmpresa.EditValue))
        ' Each expected entry is written as key=value and compared with the key joined to
        ' Ajuste(key). A failing entry then shows which setting was wrong, not only the wrong
        ' value.
        For Each p In {"codigo_empresa=1", "idempresa=1", "grupofaro_empresa=EMPRESA PRINCIPAL", "direccion_empresa=Av. Principal 100",
                       "ruc_empresa=20100000001", "codigo_libro_compensacion=05", "codigo_libro_compra=08", "codigo_libro_honorario=04",
                       "codigo_libro_egreso=01", "flag_salidaSinStock=N", "flag_bloquear_periodo=N", "pc_idcompras_parametros=1"}
            Assert.Equal(p, p.Split("="c)(0) & "=" & Ajuste(p.Split("="c)(0)))
        Next
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal("INVENTARIOS", f.BarStaticItem1.Caption)
        ' The white back colour belongs to the default company. The company-change test expects
        ' another colour once company 2 is chosen.
        Assert.Equal(Color.White, f.comboEmpresa.Edit.Appearance.BackColor)
        Assert.True(f.RibbonPage12.Visible)
        Assert.Empty(Alertas())
        ' Rights granted: the gated buttons show; btnRequerimiento never; import and guía de ingreso only under their credentials.
        Assert.Equal(BarItemVisibility.Always, f.btnStock.Visibility)
        ' btnRequerimiento stays Never even though the rights are in place.
        Assert.Equal(BarItemVisibility.Never, f.btnRequerimiento.Visibility)
        Assert.Equal(BarItemVisibility.Never, f.btnImportacionNathan.Visibility)
        ' Under the public credential btnGuiaIngreso is OnlyInCustomizing rather than Never.
        ' Los_permisos_ocultan_los_botones shows it Always under the INVENTARIOS credential.
        Assert.Equal(BarItemVisibility.OnlyInCustomizing, f.btnGuiaIngreso.Visibility)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Los_permisos_ocultan_los_botones()
        Dim programas = {General.ePrograma.STOCK, General.ePrograma.REQUERIMIENTO_TELAS}
        For Each p In programas
            ' Negating idprograma hides the access rows without deleting them, so an id n becomes
            ' -n. The Finally block passes -n to match those rows and negates them back.
            Ejecutar("UPDATE erp_acceso SET idprograma = -idprograma WHERE idprograma = @p0", CInt(p))
        Next
        Try
            Dim f = Abrir(General.eCredencial.INVENTARIOS)
            Assert.Equal(BarItemVisibility.Never, f.btnStock.Visibility)
            Assert.Equal(BarItemVisibility.Never, f.btnRequerimientoTela.Visibility)
            ' btnAnalisisRQ hides as well, although only STOCK and REQUERIMIENTO_TELAS lost
            ' access. btnStockCostos stays Always, so the costed stock button is not gated by the
            ' STOCK right.
            Assert.Equal(BarItemVisibility.Never, f.btnAnalisisRQ.Visibility)
            Assert.Equal(BarItemVisibility.Always, f.btnStockCostos.Visibility)
            Assert.Equal(BarItemVisibility.Always, f.btnGuiaIngreso.Visibility)
            ' The user-facing list is checked as well as the property, so the Visibles filter must
            ' agree with the Never visibility.
            Assert.DoesNotContain(f.btnStock, Visibles(f))
            Cerrar(f)
        Finally
            For Each p In programas
                Ejecutar("UPDATE erp_acceso SET idprograma = -idprograma WHERE idprograma = @p0", -CInt(p))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub El_usuario_externo_no_ve_Auditoria()
        ' ON CONFLICT DO NOTHING lets these inserts run again when the rows already exist. The
        ' next statement copies every group of user 1 to user 2, so both users share the same
        ' rights.
        Ejecutar("INSERT INTO sys_usuarios (idusuario, usuario, nombre) VALUES (2, 'USUARIO_EXTERNO', 'EXTERNO') ON CONFLICT DO NOTHING")
        Ejecutar("INSERT INTO erp_grupo_usuario (idgrupo, idusuario) SELECT idgrupo, 2 FROM erp_grupo_usuario WHERE idusuario = 1 ON CONFLICT DO NOTHING")
        Ejecutar("INSERT INTO empresa_usuarios (idempresa, idusuario) VALUES (1, 2) ON CONFLICT DO NOTHING")
        Iniciar()
        ' The user id is switched after Iniciar. The Finally block sets it back to "1" even when
        ' an assertion fails, so later tests run as user 1.
        ConfigurationManager.AppSettings.Set("usuario_id", "USUARIO_EXTERNO")
        Try
            Dim f = Abrir()
            Assert.Equal("EMPRESA PRINCIPAL", f.Text)
            ' The company and the Stock right match those of user 1, yet RibbonPage12 is hidden
            ' for this user while the opening test sees it.
            Assert.False(f.RibbonPage12.Visible)
            Assert.Equal(BarItemVisibility.Always, f.btnStock.Visibility)
            Assert.Empty(Alertas())
            Cerrar(f)
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", "1")
        End Try
    End Sub

    <Fact>
    Public Sub Sin_parametros_avisa_proceso_denegado()
        ' Moving company 1's row to idempresa -1 makes the parameter lookup for company 1 find
        ' nothing. The Finally block matches -1 and negates it back to 1.
        Ejecutar("UPDATE inventarios_parametros SET idempresa = -idempresa WHERE idempresa = 1")
        Try
            Dim f = Abrir()
            Dim avisos = Alertas()
            Assert.Contains("Proceso denegado", avisos)
            Assert.Contains("No se encontraron los parametros de configuración para modulo.", avisos)
            Assert.Contains(avisos, Function(a) a.Contains("No hay parámetros de inventarios para la empresa 1"))
            Assert.Equal("05", Ajuste("codigo_libro_compensacion")) ' the load goes on
            Cerrar(f)
        Finally
            Ejecutar("UPDATE inventarios_parametros SET idempresa = -idempresa WHERE idempresa = -1")
        End Try
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_los_datos()
        Segunda_Empresa()
        ' Any row for company 2 is replaced first, so its flag_salidasinstock is known to be 'S',
        ' unlike company 1's 'N'.
        Ejecutar("DELETE FROM inventarios_parametros WHERE idempresa = 2")
        Ejecutar("INSERT INTO inventarios_parametros (idempresa, flag_salidasinstock) VALUES (2, 'S')")
        Dim f = Abrir()
        ' The callback receives n = 1 for company 1 and n = 2 after the switch. n - 1 indexes the
        ' two-element expected arrays, so n = 2 picks "S" and Color.FromArgb(-65536).
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnStock, "Stock",
            Sub(n)
                Assert.Equal({"N", "S"}(n - 1), Ajuste("flag_salidaSinStock"))
                Assert.Equal({Color.White, Color.FromArgb(-65536)}(n - 1), f.comboEmpresa.Edit.Appearance.BackColor)
                ' Company data is checked only after the switch, because company 1's values are
                ' covered by the opening test.
                If n = 1 Then Exit Sub
                For Each p In {"grupofaro_empresa=EMPRESA DOS", "direccion_empresa=Jr. Dos 200", "ruc_empresa=20200000002"}
                    Assert.Equal(p, p.Split("="c)(0) & "=" & Ajuste(p.Split("="c)(0)))
                Next
            End Sub)
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    ''' <summary>Screen each item opens: type, then "!" (modal dialog) or "^" (own window), then Property=value pairs.</summary>
    Private Shared ReadOnly Pantallas As New Dictionary(Of String, String) From {
        {"btnRecalcularStocks", "Recalcularkardex^"}, {"btnEntradaOC", "ProductosOC"}, {"btnParteEntrada", "ParteEntrada|Idmodulo=28|BotonOC=False"},
        {"btnRecepcionarRequerimiento", "Tran_Requerimiento_Kardex_Recepcion"}, {"btnSalidaReq", "ParteSalidaDirecta"},
        {"btnParteSalida", "ParteSalida|Idmodulo=28"}, {"btnRecepcionParteSalida", "ParteSalidaRecepcion"}, {"btnGuiaRemision", "GuiaRemision|Idmodulo=28|GuiaIngreso=False"},
        {"btnGuiaIngreso", "GuiaRemision|Idmodulo=28|GuiaIngreso=True|Tag=GuiaRemisionIngreso"}, {"btnOrdenCompra", "Tran_Orden_Compra|Mini=True"},
        {"btnProveedor", "Man_Proveedor|Idmodulo=28"}, {"btnAlmacenes", "Man_Almacen|Idmodulo=28"}, {"btnMovimientoAlmacenes", "Man_Almacen_Movimiento|Idmodulo=28"},
        {"btnProductos", "Man_Producto|Idmodulo=28|ManProductos=True"}, {"btnMarcas", "Man_Marca"}, {"btnFamilia", "Man_Familia"}, {"btnUnidadMedida", "Man_Unidad_Medida"},
        {"btnStock", "Stock|Tag=ExistenciasCriterios|Text=Stock|Costos=False"}, {"btnAnalisisMovimiento", "AnalisisMovimientos"}, {"btnStockFecha", "StockFecha|Costos=False"},
        {"btnTomaInventario", "Inventario"}, {"btnKardexProducto", "KardexProducto|Costos=False"}, {"btnAperturaInventarioInicial", "AperturarSaldosIniciales!"},
        {"btnInventarioInicial", "SaldosIniciales"}, {"btnConsumoMaquinaria", "ConsumoMaquinaria"}, {"btnSolicitud", "Solicitudes|Idmodulo=28|Filtrar_usuario=False"},
        {"btnAnalisisStock", "AnalisisStock"}, {"btnAprobacionSolicitudes", "bandejaAprobacionSC"}, {"btnBandejaAprobacion", "bandejaAprobacionOC"},
        {"btnParametros", "ParametrosInventariosEdit!"}, {"btnTopes", "Topes"}, {"btnTransportista", "Transportistas"}, {"btnSeparaciones", "Separaciones"},
        {"btnAnalisisSeparaciones", "AnalisisSeparaciones"}, {"btnCuentas", "FamiliaCuentas"}, {"btnLiquidacionSeparaciones", "LiquidiacionSeparaciones"},
        {"btnGuiasAutomaticas", "GuiasAutomaticas!|padre=Me"}, {"btnStockFechaCostos", "StockFecha|Costos=True|Tag=StockFechaCosto|Text=Stock a la fecha Valorizado"},
        {"btnStockCostos", "Stock|Costos=True|Tag=ExistenciasCriteriosCosto|Text=Stock Valorizado"},
        {"btnKardexProductoCostos", "KardexProducto|Costos=True|Tag=KardexProductoCosto|Text=Kardex por Producto Valorizado"},
        {"btnCaracteristicas", "Caracteristicas!"}, {"btnImpresionMasiva", "ImpresionMasivaDocumentos!|Codigo_documento=005"}, {"btnPrepararDespacho", "PrepararDespacho"},
        {"btnFichaTecnicaTelas", "FichaTecnicaTelas"}, {"btnBindCard", "BindCard|Costos=False"}, {"btnCambioClave", "CambioClave!"}, {"btnImpresoras", "Impresoras"},
        {"btnImpresionEtiquetas", "ImpresionEtiquetas"}, {"btnFirmas", "Firmas"}, {"btnBusquedaAvanzada", "BusquedaAvanzada"}, {"btnTrabajadores", "Man_Trabajador"},
        {"btnTransformaciones", "Transformaciones"}, {"btnSkuClientes", "SkuClientes"}, {"btnRecepcionDespachos", "RecepcionDespachos|Idmodulo=28"},
        {"btnMaquinaria", "Maquinarias"}, {"btnSolicitudesUsuario", "Solicitudes|Filtrar_usuario=True|Tag=SolicitudesPorUsuario|Idmodulo=28"},
        {"btnConsumoPartidas", "AnalisisPartidas"}, {"btnDetalleMovimientos", "Movimientos"}, {"btnTipoCambio", "TipoCambio"},
        {"btnBindCardCostos", "BindCard|Costos=True|Tag=BindCardValorizado|Text=Bind Card Valorizado"},
        {"btnInventarioUnidades", "Rpt_Sunat_12_Inventario_Permanente_Unidad_Fisica_Edit^"}, {"btnInventarioValorizado", "Rpt_Sunat_13_Inventario_Permanente_Valorizado_Edit^"},
        {"btnKardexAlmacen", "KardexAlmacen"}, {"btnLineaContable", "LineaContable"}, {"btnCostoVenta", "CostoVentas"}, {"btnSFvsSI", "SaldoFinalVsSaldoInicial"},
        {"btnMovNoValidos", "MovimientosNoValorizados"}, {"btnSFVsSIPorAlmacen", "SaldoFinalVsSaldoInicialPorAlmcen"}, {"btnMovimientosSaldoCero", "MovimientosConSaldoCero"},
        {"btnVariacionCostoUnit", "VariacionCostoUnitario"}, {"btnCodigoAjusteCosto", "CodigosAjusteCosto"}, {"btnTransferenciasInconsistentes", "TransferenciasInconsistentes"},
        {"btnReposicionesLocal", "ReposicionesLocal"}, {"btnReposicionesLocalColor", "ReposicionesLocalColor"}, {"btnReposicionesCubicajeLocal", "ReposicionesCubicajeLocal"},
        {"btnReposicionesPlantillaCurvas", "ReposicionesPlantillaCurvas"}, {"btnImportar_Parametros", "ReposicionesImportarParametros"}, {"btnParametroMax", "Man_ParametroMax"},
        {"btnTransferencias", "ReposicionesTransferencias"}, {"btnListarParametros", "ReposicionesParametros"}, {"btnRPL", "RPL"}, {"btnCruceSaldos", "CruceSaldosDinet"},
        {"btnGuiaCorporativas", "GuiaRemisionCorporativo"}, {"btnAnalisisTRF", "analisisTRF"}, {"btnTransferenciaAlmacenes", "AuditoriaTransferencias"},
        {"btnNivelStockTienda", "NivelesStockTienda"}, {"btnTRFPredistPorAprobar", "ReposicionesBandejaPredistribuida"}, {"btnAnalisisRQ", "AnalisisRQ"},
        {"btnInterfaces", "Man_Interfaces"}, {"btnRequerimientoTela", "Tran_Requerimiento_Kardex_TRF|IdModulo=28"}, {"btnTransferenciasTelas", "ReposicionesTransferenciasTelas"},
        {"btnZona", "Man_Zona"}, {"btnTransferenciasSuministros", "ReposicionesTransferenciasSuministros"}, {"btnCorteInventario", "CorteInventario"},
        {"btnPrivilegiosAlmacenes", "PrivilegiosAlmacen|Idmodulo=28"}, {"btnKpis", "DespachoDistribucion"}, {"btnCanal", "Man_Canal"},
        {"btnParametroTiendaLinea", "Man_ParametroTiendaLinea"}, {"btnCalculoSOQ", "Man_Reposiciones_SOQ"}, {"btnAnalisisVentas", "ReposicionesAnalisisVentas"},
        {"btnMaestroRutas", "Man_MaestroRutas!"}, {"btnMaestroRepo", "MaestroRepo"}, {"btnTrfParametros", "Transferencias_Parametro!"}, {"btnAnlisisSurtido", "AnalisisSurtido"},
        {"btnDevolucionCD", "DevolucionCD"}, {"btnSeparacionStock", "SeparacionStock"}, {"btnControlAbastecimientos", "ControlAbastecimientos"},
        {"btnConfigConsignaciones", "ConfiguracionConsignaciones"}, {"btnRPLM", "RPL_Mayorista|IdEmpresa=1"}, {"btnKPIs2", "DespachoDistribucion_Mensual"},
        {"btnDevCd", "TransferenciaCD"}, {"btnObsolescencia", "Obsolescencia"}, {"btnDetalleProductos", "DetalleCodigos"}, {"btnAuditoriaSaldo", "AuditoriaCosto"},
        {"btnAnalisisDetallado", "AnalisisTRFDetallado"}, {"btnKardexVsAsiento", "KardexVsAsientos"}, {"btnFamiliaSUNAT", "Man_Familia_SUNAT"},
        {"btnPedidosECEnviadosDinet", "PedidosECEnviadosDinet"},
        {"btnAnulacionMasiva", ""}, {"btnGenerarAnulados", ""}, {"btnKardexVsVoucherXCuenta", ""}, {"btnActualizacion", ""}}

    <Fact>
    Public Sub Cada_boton_visible_abre_su_pantalla()
        ' Visibles under INVENTARIOS must match the Pantallas table in count. A button shown on
        ' the ribbon without an entry in the table fails here before any click.
        Dim f = Abrir(General.eCredencial.INVENTARIOS)
        Dim botones = Visibles(f)
        Assert.Equal(Pantallas.Count, botones.Count)
        For Each b In botones
            Dim antes = Application.OpenForms.Cast(Of Form).ToList()
            Dim dialogo As Form = Nothing
            ' A modal dialog blocks PerformClick until it closes. This 50 ms timer keeps ticking
            ' inside the dialog's message loop. It records the first visible modal form that was
            ' not open before, stops itself and closes that form, which lets the click return.
            Dim reloj As New Timer With {.Interval = 50}
            AddHandler reloj.Tick, Sub()
                                       Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not antes.Contains(x))
                                       If d Is Nothing Then Exit Sub
                                       reloj.Stop()
                                       dialogo = d
                                       d.Close()
                                   End Sub
            reloj.Start()
            b.PerformClick()
            reloj.Stop()
            ' AlertForm windows are alerts rather than screens, so they are left out. The dialog
            ' is added back because it was closed and no longer appears in OpenForms.
            Dim nuevas = Application.OpenForms.Cast(Of Form).Where(Function(x) Not antes.Contains(x) AndAlso x.Name <> "AlertForm").ToList()
            If dialogo IsNot Nothing Then nuevas.Add(dialogo)
            Dim esperado = Pantallas(b.Name).Split("|"c)
            ' An empty table entry means the click must open nothing at all.
            If esperado(0) = "" Then
                Assert.True(nuevas.Count = 0, b.Name)
                Continue For
            End If
            Assert.True(nuevas.Count = 1, b.Name & ": " & nuevas.Count)
            Dim p = nuevas(0)
            ' The suffix is stripped before comparing with the type name. The last character then
            ' picks the check: "!" must be the closed modal dialog, "^" a visible window with no
            ' MDI parent and no dialog, and anything else a visible MDI child of f.
            Assert.Equal(esperado(0).TrimEnd("!"c, "^"c), p.GetType().Name)
            Select Case esperado(0).Last()
                Case "!"c : Assert.Same(dialogo, p)
                Case "^"c : Assert.True(p.Visible AndAlso p.MdiParent Is Nothing AndAlso dialogo Is Nothing, b.Name)
                Case Else : Assert.True(p.Visible AndAlso p.MdiParent Is f, b.Name)
            End Select
            For Each v In esperado.Skip(1)
                ' Each Property=value pair is read by late binding through CallByName and compared
                ' as text. For example, "Idmodulo=28" passes when CStr of the property gives "28".
                ' A value of "=Me" instead requires the main form itself.
                Dim valor = CallByName(p, v.Split("="c)(0), CallType.Get)
                If v.EndsWith("=Me") Then Assert.Same(f, valor) Else Assert.Equal(v, v.Split("="c)(0) & "=" & CStr(valor))
            Next
            ' Each screen is closed before the next button is clicked, so the next "antes"
            ' snapshot starts without it.
            p.Close()
        Next
        ' The purchase order screen is the one instance.
        f.btnOrdenCompra.PerformClick()
        f.btnOrdenCompra.PerformClick()
        ' Two clicks leave a single Tran_Orden_Compra tab. That tab is the same object Instance()
        ' returns and is the only visible MDI child.
        Assert.Equal(1, Abiertas(f, "Tran_Orden_Compra"))
        Assert.Same(Mantenimientos.Win.Tran_Orden_Compra.Instance(), f.MdiChildren.Single(Function(c) c.Visible))
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub La_importacion_avisa_exito_solo_si_se_acepta()
        ' The SYLELIX credential is the one under which the import button shows. The opening test
        ' sees it Never under the public credential.
        Dim f = Abrir(General.eCredencial.SYLELIX)
        Assert.Equal(BarItemVisibility.Always, f.btnImportacionNathan.Visibility)
        Assert.Contains(f.btnImportacionNathan, Visibles(f))
        ' The answer for the ImportacionTelasSylelix prompt is set before each click. After
        ' Cancelar no alert appears. After Aceptar, the two success alerts appear once Bombear has
        ' run.
        Responder("ImportacionTelasSylelix", "Cancelar")
        f.btnImportacionNathan.PerformClick()
        Assert.Empty(Alertas())
        Responder("ImportacionTelasSylelix", "Aceptar")
        f.btnImportacionNathan.PerformClick()
        Bombear()
        Assert.Contains("Proceso terminado.", Alertas())
        Assert.Contains("Éxito", Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Inventarios)()
    End Sub

End Class
