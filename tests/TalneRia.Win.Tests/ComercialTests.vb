Imports System.Configuration
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports TalneRia.Win

''' <summary>
''' Tests of Main_Comercial; most open it from the start window and check values that rely on
''' company 1 as seeded.
''' </summary>
Public Class ComercialTests

    ''' <summary>Main_Comercial opened from Main_Inicio, as the program does.</summary>
    Private Shared Function Abrir() As Main_Comercial
        Return AbrirDesdeInicio(Of Main_Comercial)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnComercial)
    End Function

    ''' <summary>Each ribbon item | the screen it opens ("" none) | the values set on it ("*": the code the database gives).</summary>
    Private Const Pantallas As String = "
        btnVentasEfectivo|VentasEfectivo ; btnRegistroVentas|Tran_Documento_Venta|flag_registroVentas=True|Codigo_documento= ; btnClienes|Clientes
        btnLiquidacionVentas|LiquidacionesTalratro|Codigo_documento=001|Titulo=LIQUIDACIÓN DE VENTAS|Tag=ventas ; btnliquidacionComodato|LiquidacionesTalratro|Codigo_documento=comodato|Titulo=LIQUIDACIÓN DE COMODATO|Tag=comodato ; btnFormaPago|FormaPagoComercial
        btnVendedores|Vendedores ; btnSerieDocumento|SerieDocumento ; btnTipoCambio|TipoCambio
        btnGuiasRemision|GuiaRemision ; btnFactura|Tran_Documento_Venta|Codigo_documento=001','067|Tag=Tran_Documento_Venta001 ; btnBoleta|Tran_Documento_Venta|Codigo_documento=002','068|Tag=Tran_Documento_Venta002
        btnNotaCredito|Tran_Documento_Venta|Codigo_documento=003','069|Tag=Tran_Documento_Venta003 ; btnNotaDebito|Tran_Documento_Venta|Codigo_documento=004','070|Tag=Tran_Documento_Venta004 ; btnListaPrecios|ListaPrecio|idmodulo=26
        btnTipoPrecio|TipoPrecio ; btnLiquidarConsignaciones|LiquidiacionConsignaciones ; btnParametros|ParametrosComercialVentaEdit
        btnCajaRegistradora|CajaRegistradora ; btnCajas|Cajas ; btnConsignaciones|consignaciones
        btnCanales|Canales ; btnNotaVenta|Tran_Documento_Venta|Codigo_documento=*|Tag=Tran_Documento_Venta* ; btnAnalisisVentas|AnalisisVentas|idmodulo=26
        btnVentasVendedor|VentasVendedor ; btnRankingProducto|RankingProductosComercial ; btnRankingCliente|RankingClientes
        btnPuntosVencidos|PuntosVencidos ; btnAnalisisPuntos|analisisPuntos ; btnLiquidacionRipley|LiquidacionRipley
        btnProductos|Man_Producto|Idmodulo=26|ManProductos=True ; btnImportarPedidos|PedidosRipleyProceso ; btnPedidos|Pedidos
        btnEvaluacionClientes|EvalucionClientesPuntos ; btnTipoTarjetas|TipoTarjeta ; btnTarjetaPuntos|TarjetaPuntos
        btnFormaPagoComercial|ManFormaPago ; btnLetras|Tran_Documento_Letra_X_Cobrar ; btnConbilizarVentas|ContabilizarVentas
        btnAprobacionPedidos|BandejaAprobacionPedidos ; btnFacturarPedidos|FacturarPedidos ; btnGuiasContraPedido|GuiasPedidos
        btnImportarVentas|importarVentas ; btnPercepciones|Percepciones ; btnAnalisisPedido|AnalisisPedido
        btnFacturarGuias|FacturarGuias ; btnParametrosPuntos|ParametrosPuntos ; btnVales|ValesConsumo
        btnValesMotivo|ValesConsumoMotivo ; btnCostoVentas|CostoVentas ; btnAnalisisDistribucionComercial|AnalisisDistribucionComercial|idmodulo=26
        btnGiftCard|GiftCard ; btnDescuentosPreferenciales|DescuentoPreferenciales ; btnLiquidaciones|Liquidaciones
        btnValeAutomatico|ValesConsumoAutomaticos ; btnReposicionesLocal|ReposicionesLocal ; btnContabilizarVentasCredito|ContabilizarVentasCredito
        btnReporteDAOT|ReporteDAOT ; btnIGTransaccion|ReposicionesLocalCuota ; btnIGMeta|IndicadorGerencial
        btnPromocionCruzada|PromocionesCruzadas ; btnListaClientesPC|ListaClientesPC ; btnTipoNC|TipoNotaCredito|idmodulo=26
        btnConsignacion|ConsignacionParametros ; btnTipoPromocion|TipoPromocion ; btnMotorPromociones|MotorPromociones
        btnNotasCredito|Procs_Notas_Credito ; btnIncidenteTicket|Man_Incidente_Ticket|Idmodulo=26 ; btnRPTVentaMayorista|AnalisisMayorista
        btnPedidoAgencia|Agencias ; btnZonas|Man_Zona_Comercial ; btnAreas|Man_Area_Comercial
        btnModulos|Man_Modulo_Comercial ; btnBandejaCierreCaja|BandejaCierreCaja|idmodulo=26 ; btnCambioClave|CambioClave
        btnBuscarActualizacion| ; btnGenerarDocMasivos|GeneraDocMasivos ; btnSucursales|Sucursales|idModulo=26
        btnLiquiConsignacion|LiquidacionConsignacion ; RtpMotorPromocion|MotorPromocionesReporte ; btnPersonaCampaniaRs|RsCampania
        btnPersonaRs|RsPersona ; btnFacturarMasivos|FacturarGuiasMasiva ; btnIGRptEncuesta|AnalisisEncuesta
        btnControlMuestras|ControlMuestrasEdit ; RtpMotorVentas|MotorPromocionesReporteVentas2 ; RptConcesionario|ListaVentasC|idmodulo=26
        MotorDescuentosManuales|MotorPromocionesReporteVentasManuales ; btnRPTVentaMayoristaPed|AnalisisMayoristaPed ; btnMillasBenefit|MillasBenefit
        GCCorporativo|GCCorporativo ; btnConsignacionComercial|TransferenciasConsignacionComercial ; btnPromedioSerie|PromedioSerie|Tag=Promedio Series|Text=Promedio Series
        btnPedidosComerciales|PedidosComercial ; btnBA|PlanLista ; RptTarjetas|TarjetaAPReporte
        btnDashboard|DashboardBA ; btnFormasPago|VentasFormasPago ; btnPedidosOnline|PedidosOnline
        btnFacturarPedidosLinio|FacturarPedidosLinio ; btnVisorNC|HD_Visor_NC|Tag=Visor NC|Text=Visor NC ; btnTransferencias|ReposicionesTransferencias
        btnAnalisisTRF|analisisTRF ; btnMaestroRutas|Man_MaestroRutas ; btnParametrosSurtido|MaestroRepo
        btnParametrosReposicion|Transferencias_Parametro ; btnParametrosMaximos|Man_ParametroMax ; btnAnalisisSurtido|AnalisisSurtido
        btnAnalisisVentasRA|ReposicionesAnalisisVentas ; btnAnalisisTiendaLinea|Man_ParametroTiendaLinea ; btnCalculoSOQ|Man_Reposiciones_SOQ
        btnDevolucionCD|DevolucionCD ; btnPedidosECEnviadosDinet|PedidosECEnviadosDinet ; btnAnalisisDist|AnalisisDistribucionPorOC
        btnAsignacionGR|ReporteImportaciones ; btnDetalleImportaciones|ReporteImportacionesGeneral ; btnGCorporativasComercial|GuiaRemisionCorporativo
        btnImpresionMasivaComercial|ImpresionMasivaDocumentos|Codigo_documento=005 ; btnImpresionEtiquetasComercial|ImpresionEtiquetas ; btnDetalleProductosComercial|DetalleCodigos
        btnAnalisisCompras_Comercial|AnalisisCompra ; btnRPL_Comercial|RPL ; btnPromociones|
        BarButtonItem1| ; BarButtonItem2| ; btnRPLM|
        btnCotizaciones| ; btnZona| ; btnRuta|
        btnModulo|"

    <Fact>
    Public Sub Abrir_carga_la_empresa_los_libros_el_tipo_de_cambio_la_lista_y_los_parametros()
        ' A second company is added so the company list has two rows, ids 1 and 2.
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Iniciar()
        ' Both exchange-rate settings are cleared first, so the 3.75 and 3.78 checked below can
        ' only have been filled in by opening the window.
        ConfigurationManager.AppSettings.Set("tipo_cambio_pos", Nothing)
        ConfigurationManager.AppSettings.Set("tipo_cambio_venta", Nothing)
        Dim f = Abrir()
        ' No alert may appear while the window loads.
        Assert.Empty(Alertas())
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        ' The combo's data source is compared as an ordered array, so the companies must be listed
        ' 1 then 2.
        Assert.Equal({1, 2}, CType(f.cbEmpresa.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idempresa"))).ToArray())
        Assert.Equal(1, CInt(f.comboEmpresa.EditValue))
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal("COMERCIAL", f.BarStaticItem1.Caption)
        ' Each key maps to the value the window must leave under that name for company 1; flags
        ' are plain strings, so "N" and "S" must match exactly.
        Dim esperados As New Dictionary(Of String, String) From {
            {"idempresa", "1"}, {"codigo_empresa", "1"}, {"direccion_empresa", "Av. Principal 100"}, {"telefono_empresa", "01-4000000"},
            {"cabecera_reporte_empresa", "EMPRESA PRINCIPAL S.A."}, {"ruc_empresa", "20100000001"}, {"RucEmisor", "20100000001"},
            {"RazonSocialEmisor", "EMPRESA PRINCIPAL"}, {"NombreComercialEmisor", "EMPRESA PRINCIPAL"}, {"IsFacElectronica", "0"}, {"idtipo_sucursal", "0"},
            {"codigo_libro_compensacion", "05"}, {"codigo_libro_compra", "08"}, {"codigo_libro_honorario", "04"}, {"codigo_libro_egreso", "01"},
            {"codigo_libro_venta", "14"}, {"codigo_libro_ingreso", "02"}, {"codigo_libro_transferencia", "03"}, {"codigo_libro_letra_x_pagar", "06"},
            {"codigo_libro_anulado", "07"}, {"flag_asiento_auto_anulado", "N"}, {"flag_precio_editable", "N"}, {"flag_descuento_editable", "S"},
            {"codigo_moneda", "01"}, {"flag_pago_puntos", "N"}, {"motivo_anulacion", "ERROR EN EL DOCUMENTO"}}
        For Each e In esperados
            ' Assert.True with a message is used so that a failure names the key and shows the
            ' actual value.
            Assert.True(e.Value = Ajuste(e.Key), e.Key & ": " & Ajuste(e.Key))
        Next
        Assert.Equal(3.75D, CDec(Ajuste("tipo_cambio_pos")))
        Assert.Equal(3.78D, CDec(Ajuste("tipo_cambio_venta")))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub El_certificado_de_la_empresa_se_escribe_una_vez_y_las_carpetas_existen()
        ' A random file name keeps this certificate from colliding with any file already in the
        ' folder.
        Dim nombre = "prueba_" & Guid.NewGuid().ToString("N") & ".pfx"
        ' The certificate is stored as the bytes 1, 2, 3 so the written file can be compared byte
        ' for byte.
        Ejecutar("UPDATE empresas SET certificado_nombre = @p0, certificado_pfx = @p1 WHERE idempresa = 1", nombre, New Byte() {1, 2, 3})
        Try
            Dim f = Abrir()
            ' The setting holds the full path where the window wrote the certificate; it must end
            ' with the stored name.
            Dim archivo = Ajuste("CERTIFICADO")
            Assert.EndsWith(nombre, archivo)
            Assert.Equal(New Byte() {1, 2, 3}, IO.File.ReadAllBytes(archivo))
            ' Each folder setting must name a directory that exists once the window has opened.
            For Each carpeta In {"SPMLog", "XML", "PDF", "ZIP", "PDFTOPRINT", "PROCESADO", "CERTIFICADOPATH"}
                Assert.True(IO.Directory.Exists(Ajuste(carpeta)), carpeta)
            Next
            Cerrar(f)
            ' The stored bytes are changed to {9} and the window is opened again; the file still
            ' holding 1, 2, 3 shows that an existing certificate file is not rewritten.
            Ejecutar("UPDATE empresas SET certificado_pfx = @p0 WHERE idempresa = 1", New Byte() {9})
            Cerrar(Abrir())
            Assert.Equal(New Byte() {1, 2, 3}, IO.File.ReadAllBytes(archivo))
            IO.File.Delete(archivo)
        Finally
            ' Both columns are cleared even when an assertion fails, so later tests see company 1
            ' without a certificate.
            Ejecutar("UPDATE empresas SET certificado_nombre = NULL, certificado_pfx = NULL WHERE idempresa = 1")
        End Try
    End Sub

    <Fact>
    Public Sub Los_permisos_y_la_credencial_deciden_los_botones()
        Iniciar()
        ' The session switches to usuario_id 99 so the window applies that user's permissions;
        ' Finally puts 1 back.
        ConfigurationManager.AppSettings.Set("usuario_id", "99")
        Try
            Dim f = Abrir()
            Assert.Equal(BarItemVisibility.Never, f.btnFactura.Visibility)
            Assert.Equal(BarItemVisibility.Never, f.btnTipoCambio.Visibility)
            Assert.Equal(BarItemVisibility.Always, f.btnBA.Visibility)
            ' Credit-sales posting and the indicators page are hidden here, but the second half
            ' shows them under SYNEVANCorp once user 1 is restored.
            Assert.Equal(BarItemVisibility.Never, f.btnContabilizarVentasCredito.Visibility)
            Assert.False(f.FichaIndicadores.Visible)
            Cerrar(f)
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", "1")
        End Try
        ' This time the window is opened by hand and taken with Last from OpenForms, without a
        ' Bombear call between the click and the lookup.
        Iniciar(General.eCredencial.SYNEVANCorp)
        Try
            Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.Show()
            Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnComercial.PerformClick()
            Dim g = Application.OpenForms.OfType(Of Main_Comercial).Last()
            Assert.Equal(BarItemVisibility.Always, g.btnFactura.Visibility)
            For Each b In {g.btnContabilizarVentasCredito, g.btnConbilizarVentas, g.btnReporteDAOT, g.btnListaClientesPC}
                Assert.Equal(BarItemVisibility.Always, b.Visibility)
            Next
            Assert.True(g.FichaIndicadores.Visible)
            Cerrar(g)
        Finally
            ' Iniciar runs again with no argument so that later tests do not run under
            ' SYNEVANCorp.
            Iniciar()
        End Try
    End Sub

    <Fact>
    Public Sub Sin_tipo_de_cambio_de_hoy_pide_uno_y_lo_guarda()
        ' Today's rate for currency '02' is removed so that opening the window has to ask for one.
        Ejecutar("DELETE FROM tipo_cambio WHERE codigo_moneda = '02' AND fecha = current_date")
        Dim pedidos = 0
        ' The Tick handler acts on the TipoCambioEdit dialog while Abrir is still running,
        ' entering 3.5 and 3.6.
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                Dim d = Application.OpenForms.OfType(Of Mantenimientos.Win.TipoCambioEdit).FirstOrDefault(Function(x) x.Visible)
                If d Is Nothing Then Exit Sub
                pedidos += 1
                d.nudComercial.Value = 3.5D
                d.nudVenta.Value = 3.6D
                ' It accepts only when the dialog proposes today's date and currency 02; any other
                ' request is cancelled, so an unexpected dialog raises the count but saves
                ' nothing.
                If d.dtpFecha.Value.Date = Date.Today AndAlso d.txtMoneda.Text = "02" Then d.btnAceptar.PerformClick() Else d.btnCancelar.PerformClick()
            End Sub
        reloj.Start()
        Try
            Dim f = Abrir()
            ' Exactly one request is expected: a higher count means the dialog appeared again or
            ' stayed visible across ticks.
            Assert.Equal(1, pedidos)
            ' Reading the row back through Tipo_Cambio_BL proves that the dialog's values reached
            ' the database.
            Dim fila = Tipo_Cambio_BL.Obtener("02", Date.Today)
            Assert.Equal(3.5D, fila.Tipo_Cambio_Comercial)
            Assert.Equal(3.6D, fila.TC_Venta)
            Cerrar(f)
        Finally
            reloj.Stop()
            ' Today's rate is saved as 3.75/3.78 even on failure, which matches the values the
            ' opening test expects.
            Tipo_Cambio_BL.Grabar("02", Date.Today, 3.75D, 3.78D)
        End Try
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_salvo_la_que_no_cierra_y_recarga_la_sucursal()
        Segunda_Empresa()
        Dim f = Abrir()
        ' Two tabs, Clientes and Cajas, are opened, and ventana_no_cierra names Cajas as the one
        ' that must survive the switch.
        f.btnClienes.PerformClick()
        f.btnCajas.PerformClick()
        f.ventana_no_cierra = "Cajas"
        ' Branch 1 is marked for electronic invoicing with type 2, so the reload after switching
        ' must show IsFacElectronica 1 and idtipo_sucursal 2.
        Ejecutar("UPDATE m_sucursales SET flag_factura_electronica = '1', tipo_sucursal = 2 WHERE idsucursal = 1")
        Try
            ' Changing the combo's value is what triggers the company switch; Bombear follows
            ' before anything is checked.
            f.comboEmpresa.EditValue = 2
            Bombear()
            ' Only Cajas may remain among the visible MDI children; Clientes must have closed.
            Assert.Equal({"Cajas"}, f.MdiChildren.Where(Function(c) c.Visible).Select(Function(c) c.Name).ToArray())
            Assert.StartsWith("EMPRESA DOS", f.Text) ' the open tab adds " - [Cajas]"
            ' Each small array is a key followed by its expected value, read as e(0) and e(1).
            For Each e In {({"idempresa", "2"}), ({"codigo_empresa", "2"}), ({"direccion_empresa", "Jr. Dos 200"}), ({"ruc_empresa", "20200000002"}),
                           ({"RucEmisor", "20200000002"}), ({"RazonSocialEmisor", "EMPRESA DOS"}), ({"IsFacElectronica", "1"}), ({"idtipo_sucursal", "2"})}
                Assert.True(e(1) = Ajuste(e(0)), e(0) & ": " & Ajuste(e(0)))
            Next
            ' Switching back to 1, with no Bombear call, must already restore the first company's
            ' title and RUC.
            f.comboEmpresa.EditValue = 1
            Assert.StartsWith("EMPRESA PRINCIPAL", f.Text)
            Assert.Equal("20100000001", Ajuste("ruc_empresa"))
        Finally
            ' The branch is reset even on failure, because the opening test expects
            ' IsFacElectronica 0 and idtipo_sucursal 0.
            Ejecutar("UPDATE m_sucursales SET flag_factura_electronica = '0', tipo_sucursal = 0 WHERE idsucursal = 1")
        End Try
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_visible_abre_su_pantalla_con_sus_valores()
        Iniciar()
        ' When no document has flag_notaventa 'S', one is inserted as '012' and its id is kept in
        ' mia for removal; if one already exists, mia stays Nothing and nothing is deleted.
        Dim mia = If(Escalar("SELECT iddocumentos FROM documentos WHERE flag_notaventa = 'S'") Is Nothing,
                     Escalar("INSERT INTO documentos (codigo_documento, documento, flag_notaventa) VALUES ('012', 'NOTA DE VENTA', 'S') RETURNING iddocumentos"), Nothing)
        ' codigoNota replaces every '*' in the table, so btnNotaVenta expects this code and a Tag
        ' that ends with it.
        Dim codigoNota = Documento_BL.Obtener_Codigo_Documento("flag_notaventa")
        ' Pantallas is split on ';' and line breaks, each trimmed entry is split on '|' into name,
        ' screen and Property=value parts, and blanks are dropped;
        ' "btnListaPrecios|ListaPrecio|idmodulo=26" becomes key btnListaPrecios with one value,
        ' and a repeated name would make ToDictionary throw.
        Dim tabla = Pantallas.Split({";"c, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(x) x.Trim().Split("|"c)).
            Where(Function(x) x(0) <> "").ToDictionary(Function(x) x(0))
        Dim dialogos As New List(Of Form)
        ' Every 50 ms the timer closes and records any visible Pantalla that has no MDI parent, so
        ' screens shown on their own are counted without stopping the loop.
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick,
            Sub()
                For Each d In Application.OpenForms.OfType(Of Mantenimientos.Win.Pantalla).Where(Function(x) x.Visible AndAlso x.MdiParent Is Nothing).ToList()
                    dialogos.Add(d)
                    d.Close()
                Next
            End Sub
        Try
            Dim f = Abrir()
            reloj.Start()
            Dim vistos = 0
            ' Only items a user can reach are clicked: visible pages, visible groups and items not
            ' set to Never; tabla(item.Name) throws for any reachable item missing from Pantallas.
            For Each item In f.RibbonControl.Pages.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPage).Where(Function(p) p.Visible).
                SelectMany(Function(p) p.Groups.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPageGroup)).Where(Function(g) g.Visible).
                SelectMany(Function(g) g.ItemLinks.Cast(Of BarItem)).Where(Function(i) i.Visibility <> BarItemVisibility.Never).ToList()
                Dim esperado = tabla(item.Name)
                ' The snapshots of children, caught dialogs and open forms let this step tell
                ' exactly what the click added.
                Dim hijos = f.MdiChildren
                Dim modales = dialogos.Count
                Dim formas = Application.OpenForms.Count
                item.PerformClick()
                Bombear(60)
                ' The new screens are the MDI children added by the click plus the dialogs the
                ' timer closed since then.
                Dim nuevas = f.MdiChildren.Except(hijos).Concat(dialogos.Skip(modales)).ToList()
                ' An empty screen column means the click must open nothing, and the total of open
                ' forms is checked as well.
                If esperado(1) = "" Then
                    Assert.True(nuevas.Count = 0 AndAlso formas = Application.OpenForms.Count, item.Name)
                    Continue For
                End If
                ' Exactly one screen must appear, and its type name must match, so a click that
                ' opens two screens fails.
                Assert.True(nuevas.Count = 1 AndAlso nuevas(0).GetType().Name = esperado(1), item.Name & ": " & String.Join(",", nuevas.Select(Function(n) n.GetType().Name)))
                Dim pantalla = nuevas(0)
                ' When the timer caught no dialog, the screen must be a visible tab of this
                ' window.
                If dialogos.Count = modales Then Assert.True(pantalla.Visible AndAlso pantalla.MdiParent Is f, item.Name)
                For Each valor In esperado.Skip(2).Select(Function(v) v.Split({"="c}, 2))
                    ' Each named property is read by late binding and compared as a string, with
                    ' '*' replaced by codigoNota; a value such as 001','067 is compared literally.
                    Dim real = CStr(CallByName(pantalla, valor(0), CallType.Get))
                    Assert.True(valor(1).Replace("*", codigoNota) = real, item.Name & "." & valor(0) & ": " & real)
                Next
                vistos += 1
            Next
            ' More than 100 buttons must have been checked, so a filter that skipped most of the
            ' ribbon would still fail.
            Assert.True(vistos > 100, vistos.ToString())
            reloj.Stop()
            Cerrar(f)
        Finally
            reloj.Stop()
            ' Only the document row that this test inserted is deleted.
            If mia IsNot Nothing Then Ejecutar("DELETE FROM documentos WHERE iddocumentos = @p0", mia)
        End Try
    End Sub

    <Fact>
    Public Sub Un_error_que_nadie_atrapa_guarda_una_incidencia_con_captura()
        Dim f = Abrir()
        ' The AppDomain's private UnhandledException delegate is read by reflection to find the
        ' one handler whose target is this window.
        Dim campo = GetType(AppDomain).GetField("UnhandledException", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim manejador = CType(campo.GetValue(AppDomain.CurrentDomain), UnhandledExceptionEventHandler).GetInvocationList().Single(Function(d) d.Target Is f)
        Dim mensaje = "Fallo de prueba " & Guid.NewGuid().ToString("N")
        Try
            ' Throwing and catching gives the exception a stack trace, so target_site becomes this
            ' test method.
            Throw New InvalidOperationException(mensaje)
        Catch ex As Exception
            ' The handler is called directly with IsTerminating True instead of letting the
            ' exception escape the test.
            manejador.DynamicInvoke(AppDomain.CurrentDomain, New UnhandledExceptionEventArgs(ex, True))
        End Try
        ' The GUID in the message finds this one incident, and Single fails if none or several
        ' were saved.
        Dim fila = BaseDatos.Consultar("SELECT * FROM sys_incidencias WHERE message = @p0", mensaje).Rows.Cast(Of DataRow).Single()
        ' 26 is the same module id that the Comercial screens receive as idmodulo in Pantallas.
        Assert.Equal(26, CInt(fila("idmodulo")))
        Assert.Equal("1", fila("codigo_usuario"))
        Assert.Equal(Net.Dns.GetHostName(), fila("maquina"))
        Assert.False(String.IsNullOrEmpty(CStr(fila("ip"))))
        Assert.Equal("Un_error_que_nadie_atrapa_guarda_una_incidencia_con_captura", fila("target_site"))
        ' Only the first four bytes of the captured image are compared, not its full content.
        Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, CType(fila("imagen"), Byte()).Take(4).ToArray())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_No_la_deja_y_Si_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_el_aviso_lleva_el_error()
        SinBaseDeDatosAvisa(Of Main_Comercial)()
    End Sub

End Class
