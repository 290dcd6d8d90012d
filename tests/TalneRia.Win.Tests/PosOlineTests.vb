Imports System.Configuration
Imports System.Reflection
Imports DevExpress.XtraBars
Imports Mantenimientos.Win
Imports RabbitMQ.Client
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

''' <summary>
''' xUnit creates a new instance for every test, so the constructor and Dispose run around each one.
''' The MQ flag and the INI file therefore start the same way in every test.
''' </summary>
Public Class PosOlineTests
    Implements IDisposable

    ''' <summary>The local store, as the window's file calls name it.</summary>
    Private Const Almacen As String = "C:\Torberio-Data\SQLCompact_Torberio.sdf"

    Public Sub New()
        ' The tests drive the background sweep themselves; the window's own thread skips it meanwhile.
        General.MQ_EstadoBarridoColasLocales = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deleting the INI file (File.Delete does not fail when the file is missing) leaves the
        ' next test with no BOTONES_PRODUCCION setting.
        General.MQ_EstadoBarridoColasLocales = False
        Ini(Nothing)
    End Sub

    Private Shared Function Abrir() As Main_Pos_Oline
        Return AbrirDesdeInicio(Of Main_Pos_Oline)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnPos_Oline)
    End Function

    ''' <summary>Writes BOTONES_PRODUCCION in the INI file that General.RutaIni names (Nothing: no file).</summary>
    Private Shared Sub Ini(valor As String)
        ' The file holds only the [Configuracion] section with that one key. Passing Nothing
        ' removes the file, which is the "no setting" case tested below.
        If valor Is Nothing Then IO.File.Delete(General.RutaIni) Else IO.File.WriteAllText(General.RutaIni, "[Configuracion]" & vbCrLf & "BOTONES_PRODUCCION=" & valor & vbCrLf)
    End Sub

    ''' <summary>When a window titled so shows (modal ones too), runs the action on it: once, or on each one until the timer is stopped.</summary>
    Private Shared Function AlAbrirse(titulo As String, accion As Action(Of Form), Optional cadaVez As Boolean = False) As Timer
        Dim reloj As New Timer With {.Interval = 100}
        ' vistas remembers the windows already handled. In repeating mode, a window that is still
        ' open is not acted on again, and only a newly shown one with the same title triggers the
        ' action.
        Dim vistas As New HashSet(Of Form)
        AddHandler reloj.Tick,
            Sub()
                Dim v = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.Text = titulo AndAlso Not vistas.Contains(x))
                If v Is Nothing Then Exit Sub
                ' In single mode the timer stops before the action runs. An action that clicks a
                ' button and opens another modal loop would otherwise let further ticks re-enter
                ' this handler.
                If Not cadaVez Then reloj.Stop()
                vistas.Add(v)
                accion(v)
            End Sub
        reloj.Start()
        ' The timer is returned so a caller can stop a repeating watcher once the window under
        ' test has finished loading.
        Return reloj
    End Function

    ''' <summary>Fills the inputs of the dialog so titled (name, value, ...) and accepts it.</summary>
    Private Shared Sub Llenar(titulo As String, ParamArray valores() As String)
        AlAbrirse(titulo,
            Sub(v)
                ' valores alternates control name and text; for example, ("FlagOrigen", "S") sets
                ' the control FlagOrigen to "S". The search covers nested controls and takes the
                ' first match, and the dialog must be a DialogoValores for the accept click.
                For i = 0 To valores.Length - 1 Step 2
                    v.Controls.Find(valores(i), True)(0).Text = valores(i + 1)
                Next
                CType(v, DialogoValores).btnAceptar.PerformClick()
            End Sub)
    End Sub

    Private Shared Function Hilo(f As Main_Pos_Oline) As Threading.Thread
        ' The window's background thread is kept in the private instance field h1, so it is read
        ' by reflection to check whether it is alive.
        Return CType(GetType(Main_Pos_Oline).GetField("h1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Threading.Thread)
    End Function

    ''' <summary>Runs one statement on the local store (made first when missing).</summary>
    Private Shared Function Local(sql As String, ParamArray valores() As Object) As DataTable
        Return SoluPos.BusinessLogic.Reposiciones_BL.Local(sql, valores)
    End Function

    <Fact>
    Public Sub Abrir_carga_los_ajustes_de_la_sucursal_y_arranca_el_hilo()
        ' The payment method has flag_tarjeta_credito 'S' and image bytes {1, 2, 3}. The check on
        ' 90.jpg below expects exactly those bytes written under TARJETASPATH.
        Ejecutar("INSERT INTO m_forma_pagoventa (idm_forma_pagoventa, codigo_forma_pagoventa, forma_pagoventa, flag_gift_card, flag_tarjeta_credito, imagen) VALUES (90, '90', 'VISA', 'N', 'S', @p0) ON CONFLICT DO NOTHING", New Byte() {1, 2, 3})
        ' Removing every access row of VENTARAPIDA is what makes btnVentaRapida Never below.
        Ejecutar("DELETE FROM erp_acceso WHERE idprograma = @p0", CInt(General.ePrograma.VENTARAPIDA))
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA" ' as the session's sign-in leaves it
        Dim f As Main_Pos_Oline
        Try
            f = Abrir()
        Finally
            ' The rows are restored right after opening, by copying each group and access type
            ' that VENDEDOR has. The button stays hidden for the assertions because the window has
            ' already read the access rows while loading.
            Ejecutar("INSERT INTO erp_acceso (idgrupo, idprograma, idtipoacceso) SELECT idgrupo, @p0, idtipoacceso FROM erp_acceso WHERE idprograma = @p1 ON CONFLICT DO NOTHING",
                     CInt(General.ePrograma.VENTARAPIDA), CInt(General.ePrograma.VENDEDOR))
        End Try
        Assert.Empty(Alertas())
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal(BarItemVisibility.Never, f.btnVentaRapida.Visibility)
        Assert.Equal(BarItemVisibility.Always, f.btnMovimientoCaja.Visibility)
        Dim esperados As New Dictionary(Of String, String) From {
            {"idempresa", "1"}, {"codigo_empresa", "1"}, {"ruc_empresa", "20100000001"}, {"ruc_pos", "20100000001"}, {"razon_social_pos", "EMPRESA PRINCIPAL"},
            {"codigo_libro_venta", "14"}, {"codigo_libro_anulado", "07"}, {"flag_asiento_auto_anulado", "N"}, {"idtipo_sucursal", "0"}, {"sucursal_concesionario", "False"},
            {"codigo_gift_card_pos", "02"}, {"codigo_notaventa", "012"}, {"codigo_moneda", "01"}, {"flag_precio_editable", "N"},
            {"codigo_banco", "01"}, {"cuenta_banco", "CAJA 1"}, {"serie_documento", "001"}, {"puerto_impresion_pos", "LPT1"}, {"flag_touch_panel", "False"},
            {"flag_tiene_pos", "S"}, {"motivo_anulacion_pos", "ERROR EN EL DOCUMENTO"}, {"flag_promocion_cruzada", "False"}}
        ' All expected settings are checked in one assertion by building a dictionary of the
        ' actual values under the same keys.
        Assert.Equal(esperados, esperados.ToDictionary(Function(p) p.Key, Function(p) Ajuste(p.Key)))
        Assert.Equal(3.75D, Decimal.Parse(Ajuste("tipo_cambio_pos")))
        Assert.Equal(18D, Decimal.Parse(Ajuste("igv")))
        Assert.Equal({1, 2, 3}, IO.File.ReadAllBytes(Ajuste("TARJETASPATH") + "\\" + "90.jpg").Select(Function(b) CInt(b)))
        Assert.True(Hilo(f).IsAlive)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub El_INI_muestra_los_botones_de_produccion_solo_con_ACTIVAR()
        ' Three cases: ACTIVAR shows the three production buttons, DESACTIVAR hides them, and a
        ' missing file (Nothing deletes it) also hides them.
        For Each caso In {("ACTIVAR", BarItemVisibility.Always), ("DESACTIVAR", BarItemVisibility.Never), (CStr(Nothing), BarItemVisibility.Never)}
            Ini(caso.Item1)
            Dim f = Abrir()
            Assert.Equal({caso.Item2, caso.Item2, caso.Item2}, {f.btnListaVentas.Visibility, f.btnGiftCard.Visibility, f.btnNotaCredito.Visibility})
            Cerrar(f)
        Next
    End Sub

    <Fact>
    Public Sub La_caja_segun_cuantas_tenga_la_sucursal()
        ' Moving the accounts of branch 1 to branch 2 leaves branch 1 with no cash register.
        ' Opening then gives the "No ha inicializado" alert and opens the register maintenance
        ' screen.
        Ejecutar("UPDATE m_cuenta_banco SET idsucursal = 2 WHERE idsucursal = 1")
        Try
            Dim f = Abrir()
            Assert.Contains("No ha inicializado ninguna Caja", Alertas())
            ' Inicio's company selection raises EditValueChanged, so the company's loaders run twice.
            Dim mantenimientos = Application.OpenForms.OfType(Of Man_Caja_Registradora)().Where(Function(x) x.Visible).ToList()
            Assert.Equal(2, mantenimientos.Count)
            mantenimientos.ForEach(Sub(m) m.Close())
            Cerrar(f)

            ' The accounts go back to branch 1 and a second one is added, so the branch has two
            ' and the chooser Man_Caja_Registradora_CB appears.
            Ejecutar("UPDATE m_cuenta_banco SET idsucursal = 1 WHERE idsucursal = 2")
            Ejecutar("INSERT INTO m_cuenta_banco (codigo_banco, cuenta_banco, idsucursal, flag_pos, serie_documento, observacion_documentos, puerto_impresion, flag_touch_panel) VALUES ('02', 'CAJA 2', 1, 'S', '002', 'CAJA DOS', 'COM2', 'S')")
            Dim elegidas = 0
            ' The watcher repeats because the chooser shows twice, once per run of the company
            ' loaders. Each time, index 1 is picked and expected to be CAJA 2.
            Dim reloj = AlAbrirse("Man_Caja_Registradora_CB",
                Sub(v)
                    Dim cb = CType(v, Man_Caja_Registradora_CB)
                    elegidas += 1
                    cb.cboCaja.SelectedIndex = 1
                    cb.btnAceptar.PerformClick()
                End Sub, True)
            f = Abrir()
            reloj.Stop()
            Assert.Equal(2, elegidas)
            ' These are the values of the CAJA 2 row: serie_impresora_pos is "" because the insert
            ' leaves it unset, and flag_touch_panel 'S' is read as "True".
            Assert.Equal({"02", "CAJA 2", "002", "", "CAJA DOS", "COM2", "True"},
                         {"codigo_banco", "cuenta_banco", "serie_documento", "serie_impresora_pos", "observacion_documentos", "puerto_impresion_pos", "flag_touch_panel"}.Select(Function(k) Ajuste(k)))
            Cerrar(f)
        Finally
            ' Cleanup also runs when an assertion fails before the first restore, so it repeats
            ' that move back to branch 1.
            Ejecutar("DELETE FROM m_cuenta_banco WHERE cuenta_banco = 'CAJA 2'")
            Ejecutar("UPDATE m_cuenta_banco SET idsucursal = 1 WHERE idsucursal = 2")
        End Try
    End Sub

    <Fact>
    Public Sub Las_colas_sin_confirmar_se_reenvian_y_las_confirmadas_se_marcan()
        Const cola As String = "Q-PRUEBA-POS"
        Local("DELETE FROM colas")
        ' Both rows are unconfirmed locally. The server-side key below is queue-IDORDER-group, so
        ' "Q-PRUEBA-POS-15-A" covers only row 15.
        Local("INSERT INTO colas (queue, IDORDER, ""group"", txt, validado) VALUES (@p0, '15', 'A', 'uno', 'NO'), (@p0, '16', 'B', 'dos', 'NO')", cola)
        Ejecutar("INSERT INTO colas_confirmadas (clave) VALUES (@p0) ON CONFLICT DO NOTHING", cola & "-15-A")
        Dim fabrica As New ConnectionFactory With {.Uri = New Uri(General.ConexionMQ)}
        Using con = fabrica.CreateConnection(), canal = con.CreateModel()
            ' The queue is declared durable, not exclusive and not auto-deleted, and it is purged
            ' so any message read comes only from this pass.
            canal.QueueDeclare(cola, True, False, False, Nothing)
            canal.QueuePurge(cola)
            Dim f = Abrir()
            ' The constructor set MQ_EstadoBarridoColasLocales, so the window's thread skips the
            ' sweep and this call is the only pass that sends.
            f.ValidarColas()
            Dim mensaje = canal.BasicGet(cola, True)
            Assert.Equal("dos", Text.Encoding.UTF8.GetString(mensaje.Body.ToArray()))
            ' The resent message carries txt as its body and "IDORDER,group" in the orden_grupo
            ' header. The null read that follows shows that row 15 was not sent.
            Assert.Equal("16,B", Text.Encoding.UTF8.GetString(CType(mensaje.BasicProperties.Headers("orden_grupo"), Byte())))
            Assert.Null(canal.BasicGet(cola, True))
            ' Row 15, found among the confirmations, is marked OK, while row 16, which was resent,
            ' stays NO.
            Assert.Equal({"15:OK", "16:NO"}, Local("SELECT IDORDER || ':' || validado FROM colas ORDER BY IDORDER").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            canal.QueueDelete(cola)
            Cerrar(f)
        End Using
    End Sub

    <Fact>
    Public Sub Sin_Refresh_Data_abierto_avisa_cuando_el_INI_dice_DESACTIVAR()
        Dim f = Abrir()
        Dim aviso As String = Nothing
        ' The watcher is armed once and stays armed through the ACTIVAR call. Only the DESACTIVAR
        ' call is expected to show the "APLICACION CERRADA" window, whose title is recorded and
        ' answered with OK.
        AlAbrirse("APLICACION CERRADA",
            Sub(v)
                aviso = v.Text
                Responder(v.Text, "OK")
            End Sub)
        Ini("ACTIVAR")
        f.ValidarRefreshData()
        Bombear()
        Assert.Null(aviso)
        Ini("DESACTIVAR")
        f.ValidarRefreshData()
        Assert.Equal("APLICACION CERRADA", aviso)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Un_error_al_leer_la_base_local_no_para_el_hilo()
        ' A local store that is no database: the pass fails, and the thread waits for the next one.
        IO.File.WriteAllText(Almacen, New String("x"c, 1024))
        ' Clearing the flag here lets the window's own thread run the sweep against the corrupt
        ' file. The two-second wait gives it time to fail one pass before the thread is checked.
        General.MQ_EstadoBarridoColasLocales = False
        Dim f = Abrir()
        Threading.Thread.Sleep(2000)
        Assert.True(Hilo(f).IsAlive)
        Cerrar(f)
        ' The corrupt file is removed so the next use of Local creates a fresh store.
        IO.File.Delete(Almacen)
    End Sub

    <Fact>
    Public Sub Actualizar_la_base_local_renombra_la_anterior_y_descarga_la_nueva()
        Iniciar()
        ' The file served: a store holding one row "NUEVA"; the one in place is empty.
        Local("DELETE FROM colas")
        Local("INSERT INTO colas (queue, IDORDER, ""group"", txt) VALUES ('Q', '1', 'A', 'NUEVA')")
        ' The served file is a copy of the store taken while it held the row "NUEVA". The store is
        ' then emptied, and antes keeps its bytes so the backup can be compared with them.
        Dim nueva = IO.Path.GetTempFileName()
        IO.File.Copy(Almacen, nueva, True)
        Local("DELETE FROM colas")
        Dim antes = IO.File.ReadAllBytes(Almacen)
        Dim direccion = Ajuste("UrlAlmacenLocal")
        ' UrlAlmacenLocal points at the temp copy through a file URI, so the download reads it
        ' from disk. The old value is put back in Finally.
        ConfigurationManager.AppSettings.Set("UrlAlmacenLocal", New Uri(nueva).AbsoluteUri)
        Try
            Dim f = Abrir()
            Responder("Actualizacion de Base de Datos Local", "Sí")
            f.btnActualizarSqlCompact.PerformClick()
            ' Exactly one backup must exist in the working directory, named with a date and a
            ' six-digit time, holding the old bytes. The store must now hold the served row.
            Dim copia = Assert.Single(IO.Directory.GetFiles(".", "SQLCompact_Torberio_*.sdf"))
            Assert.Matches("SQLCompact_Torberio_\d{4}-\d{2}-\d{2}_\d{6}\.sdf$", copia)
            Assert.Equal(antes, IO.File.ReadAllBytes(copia))
            Assert.Equal({"NUEVA"}, Local("SELECT txt FROM colas").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            Cerrar(f)
        Finally
            ConfigurationManager.AppSettings.Set("UrlAlmacenLocal", direccion)
            For Each archivo In IO.Directory.GetFiles(".", "SQLCompact_Torberio_*.sdf").Append(nueva)
                IO.File.Delete(archivo)
            Next
            Local("DELETE FROM colas")
        End Try
    End Sub

    <Fact>
    Public Sub La_nota_de_credito_pasa_por_sus_dialogos_de_origen_local_y_de_otro_local()
        ' ACTIVAR makes btnNotaCredito visible.
        Ini("ACTIVAR")
        Dim f = Abrir()
        ' Each case gives the origin flag, the expected origin text, the third dialog's title and
        ' that dialog's three control names, which differ between the local and remote dialogs.
        For Each caso In {("S", "LOCAL", "FacturaBoletaNotaCreditoLocal", "serie_documento", "Documento", "Idtransaccion"),
                          ("N", "OTRO LOCAL", "FacturaBoletaNotaCreditoRemoto", "Numero_Serie", "Numero_Documento", "idtransaccion")}
            Dim nc As VentaRapidaNuevaNCLocal = Nothing
            ' The fillers for the three chained dialogs and the final watcher are all armed before
            ' the click, because PerformClick blocks while each modal is open.
            Llenar("FacturaBoleta", "flag_docManual", "N", "Codigo_Documento", "001")
            Llenar("LocalOrigen", "FlagOrigen", caso.Item1)
            Llenar(caso.Item3, caso.Item4, "F001", caso.Item5, "123", caso.Item6, "77", "tipo_doc_ref", "07")
            AlAbrirse("VentaRapidaNuevaNCLocal",
                Sub(v)
                    nc = CType(v, VentaRapidaNuevaNCLocal)
                    v.Close()
                End Sub)
            f.btnNotaCredito.PerformClick()
            ' The values typed into the dialogs must reach the final form unchanged, together with
            ' the origin that FlagOrigen chose ("S" gives LOCAL, "N" gives OTRO LOCAL).
            Assert.Equal({"F001", "123", "001", "N", "77", "07", caso.Item1, caso.Item2, "001"},
                         {nc.serie_Ref, nc.Documento_Ref, nc.Codigo_Documento_Ref, nc.Flag_DocManual_Ref, CStr(nc.Idtransaccion), nc.tipo_doc_Ref, nc.Flag_Origen_NC, nc.Origen_NC, nc.Codigo_Doc})
        Next
        ' Cancelling the first dialog ends the chain.
        AlAbrirse("FacturaBoleta", Sub(v) CType(v, FacturaBoleta).btnCancelar.PerformClick())
        ' Only the FacturaBoleta watcher is armed, and cancelling there must leave no LocalOrigen
        ' open.
        f.btnNotaCredito.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of LocalOrigen))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_recarga_sus_ajustes()
        Segunda_Empresa()
        Dim f = Abrir()
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnMovimientoCaja, "Con_Movimiento_Cuenta_Banco",
            Sub(n)
                ' n = 1 expects ruc_pos of the first company and n = 2 that of the second, and
                ' after the switch the company's other settings are checked too.
                Assert.Equal({"20100000001", "20200000002"}(n - 1), Ajuste("ruc_pos"))
                If n = 2 Then Assert.Equal({"20200000002", "EMPRESA DOS", "Jr. Dos 200"}, {"ruc_empresa", "razon_social_pos", "direccion_empresa"}.Select(Function(k) Ajuste(k)))
            End Sub)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_visible_abre_su_pantalla()
        Dim f = Abrir()
        ' Each entry maps a button name to its screen type and expected Idmodulo. A module of -1
        ' skips the module check, while 0 is checked as 0.
        Dim pestanas As New Dictionary(Of String, (Pantalla As String, Modulo As Integer)) From {
            {"btnMovimientoCaja", ("Con_Movimiento_Cuenta_Banco", 30)}, {"btnCierreCaja", ("BandejaCierreCaja", 30)}, {"btnDevolucionDinero", ("DevolucionDinero", 30)},
            {"btnAnalisisVenta", ("AnalisisVentas", 30)}, {"btnVentaVenderes", ("VentasVendedor", 30)}, {"btnVentasVendedorRDCDetalle", ("VentasVendedorRDCDetalle", 30)},
            {"btnRankingProducto", ("RankingProductosComercial", 30)}, {"btnRankingCliente", ("RankingClientes", 30)}, {"btnAvanceMeta", ("AvanceMeta", 30)},
            {"btnProductosVendidos1", ("ProductosVendidos", 30)}, {"btnParteEntrada", ("ParteEntrada", 30)}, {"btnGuiasRemision", ("GuiaRemision", 30)},
            {"btnParteSalida", ("ParteSalida", 30)}, {"btnAnalisisMovimiento", ("AnalisisMovimientos", 30)}, {"btnAnalisisStock", ("AnalisisStock", 30)},
            {"btnStockFecha", ("StockFecha", 30)}, {"btnStockDocumentos", ("Stock", 30)}, {"btnKardexProducto", ("KardexProducto", 30)}, {"btnEntreTiendas", ("TransferenciasTiendas", -1)},
            {"btnSeguimientoTRF", ("SeguimientoTransferencias", -1)}, {"btnRecalcularStock", ("Recalcularkardex", 0)}, {"btnTomaInventario", ("Inventario", 30)},
            {"btnInventarioInicial", ("SaldosIniciales", 30)}, {"btnTipoCambio", ("TipoCambio", 30)}, {"btnVendedores", ("Vendedores", 30)},
            {"btnFormaPago", ("ManFormaPago", -1)}, {"btnRegAsistencia", ("RegAsistencia", -1)}, {"btnincidentes", ("Man_Incidente_Ticket", 30)},
            {"btnClienes", ("Clientes", 30)}, {"btnProveedores", ("Man_Proveedor", 30)}}
        ' These visible buttons do not open a single MDI tab and are checked one by one further
        ' down.
        Dim especiales = {"btnVentaRapida", "btnRecepcionDespachos", "btnAperturaInventario", "btnActualización", "btnActualizarSqlCompact"}
        Dim visibles = f.Ribbon.Pages.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPage).Where(Function(p) p.Visible).
            SelectMany(Function(p) p.Groups.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPageGroup)().Where(Function(g) g.Visible)).
            SelectMany(Function(g) g.ItemLinks.Cast(Of BarItem)().Where(Function(i) i.Visibility <> BarItemVisibility.Never)).ToList()
        ' Names are compared after sorting, so the visible set must be exactly the mapped buttons
        ' plus the special ones.
        Assert.Equal(pestanas.Keys.Concat(especiales).OrderBy(Function(n) n), visibles.Select(Function(i) i.Name).OrderBy(Function(n) n))
        For Each boton In visibles.Where(Function(i) pestanas.ContainsKey(i.Name))
            Dim esperado = pestanas(boton.Name)
            boton.PerformClick()
            ' Single fails if a click leaves two visible tabs of that type or none.
            Dim tab = Assert.Single(f.MdiChildren.Where(Function(c) c.Visible AndAlso c.GetType().Name = esperado.Pantalla))
            ' The screens are of different types, so Idmodulo is read late-bound by name.
            If esperado.Modulo >= 0 Then Assert.Equal(esperado.Modulo, CInt(CallByName(tab, "Idmodulo", CallType.Get)))
        Next
        Assert.True(CType(f.MdiChildren.First(Function(c) TypeOf c Is Con_Movimiento_Cuenta_Banco), Con_Movimiento_Cuenta_Banco).Flag_pos)
        ' btnListaVentas is not among the visible items checked above, yet clicking it still opens
        ' ListaVentas, and the second click adds no tab.
        f.btnListaVentas.PerformClick() ' a second click focuses the open list
        f.btnListaVentas.PerformClick()
        Assert.Equal(1, Abiertas(f, "ListaVentas"))

        f.btnVentaRapida.PerformClick()
        ' VentaRapidaRetail opens as a top-level window with no MDI parent, and its payment table
        ' holds every row of m_forma_pagoventa.
        Dim venta = Assert.Single(Application.OpenForms.OfType(Of VentaRapidaRetail)().Where(Function(x) x.Visible AndAlso x.MdiParent Is Nothing))
        Assert.Equal(CLng(Escalar("SELECT count(*) FROM m_forma_pagoventa")), CLng(venta.TBFormaPagoVenta.Rows.Count))
        Assert.NotNull(venta.TBTarjeta)
        venta.Close()
        AlAbrirse("TipoDespacho",
            Sub(v)
                Dim d = CType(v, TipoDespacho)
                ' Choosing MERMA in the chooser leads to the RecepcionDespachosMerma tab.
                d.cboTipo.SelectedItem = "MERMA"
                d.btnAceptar.PerformClick()
            End Sub)
        f.btnRecepcionDespachos.PerformClick()
        Assert.Equal(1, Abiertas(f, "RecepcionDespachosMerma"))
        Dim apertura = False
        AlAbrirse("AperturarSaldosIniciales",
            Sub(v)
                apertura = True
                v.Close()
            End Sub)
        f.btnAperturaInventario.PerformClick()
        Assert.True(apertura)
        ' Deleting the store before the click gives the "no local store" case for
        ' btnActualizarSqlCompact.
        IO.File.Delete(Almacen)
        Dim antes = Application.OpenForms.Count
        f.btnActualización.PerformClick() ' Buscar Actualización: outside a ClickOnce install, nothing
        f.btnActualizarSqlCompact.PerformClick() ' with no local store, nothing
        ' An unchanged window count shows neither click opened anything.
        Assert.Equal(antes, Application.OpenForms.Count)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_para_el_hilo_y_vuelve_a_Main_Inicio()
        Dim f = Abrir()
        Dim h1 = Hilo(f)
        ' Answering No to "Salir" cancels the close: the window stays visible and its thread keeps
        ' running.
        Responder("Salir", "No")
        f.Close()
        Assert.True(f.Visible)
        Assert.True(h1.IsAlive)
        Cerrar(f)
        ' After a real close the window is disposed, the thread has ended and Main_Inicio is shown
        ' again.
        Assert.True(f.IsDisposed)
        Assert.False(h1.IsAlive)
        Assert.True(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.Visible)
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Pos_Oline)()
    End Sub

End Class
