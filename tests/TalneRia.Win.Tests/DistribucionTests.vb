Imports System.Configuration
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

''' <summary>
''' Each test opens Main_Distribucion through Main_Inicio, then checks the window, the values Ajuste
''' reports, and the rows in the database.
''' </summary>
Public Class DistribucionTests

    ''' <summary>Main_Distribucion opened from Main_Inicio, as the program does.</summary>
    Private Shared Function Abrir() As Main_Distribucion
        ' The window is reached by clicking Main_Inicio's btnDistribucion rather than by
        ' constructing it, so the whole click path the user takes runs before any assertion.
        Return AbrirDesdeInicio(Of Main_Distribucion)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnDistribucion)
    End Function

    ''' <summary>
    ''' Maps each setting key read through Ajuste to the libro name in libro_contable whose
    ''' codigo_libro that key must equal; there are nine entries, which is the count in the first
    ''' test's name.
    ''' </summary>
    Private Shared ReadOnly Libros As New Dictionary(Of String, String) From {
        {"codigo_libro_compensacion", "COMPENSACIONES"}, {"codigo_libro_compra", "REGISTRO DE COMPRAS"},
        {"codigo_libro_honorario", "REGISTRO DE HONORARIOS"}, {"codigo_libro_egreso", "CAJA Y BANCOS - EGRESOS"},
        {"codigo_libro_venta", "REGISTRO DE VENTAS"}, {"codigo_libro_ingreso", "CAJA Y BANCOS - INGRESOS"},
        {"codigo_libro_transferencia", "CAJA Y BANCOS - TRANSFERENCIAS"}, {"codigo_libro_letra_x_pagar", "LETRAS POR PAGAR"},
        {"codigo_libro_anulado", "DOCUMENTOS ANULADOS"}}

    <Fact>
    Public Sub Abrir_carga_la_empresa_y_los_nueve_libros()
        ' The second company is added before opening, so the combo's DataTable ends up with ids 1
        ' and 2, while the title and settings still come from company 1.
        Segunda_Empresa()
        ' The user name is set before the window loads because the status bar caption, checked
        ' further down, takes it at that point.
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Dim f = Abrir()
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        ' The ids are read in row order from the DataTable bound to cbEmpresa, and Assert.Equal
        ' compares them in order, so {2, 1} would fail.
        Assert.Equal({1, 2}, CType(f.cbEmpresa.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idempresa"))).ToArray())
        Assert.Equal({"1", "1", "Av. Principal 100", "01-4000000", "EMPRESA PRINCIPAL S.A.", "20100000001"},
                     {Ajuste("idempresa"), Ajuste("codigo_empresa"), Ajuste("direccion_empresa"), Ajuste("telefono_empresa"), Ajuste("cabecera_reporte_empresa"), Ajuste("ruc_empresa")})
        For Each l In Libros
            ' The code is looked up by book name with @p0 bound to l.Value; if no book with that
            ' name exists, the empty or null result fails on the name before Ajuste is compared.
            Dim codigo = CStr(Escalar("SELECT codigo_libro FROM libro_contable WHERE libro = @p0", l.Value))
            Assert.False(String.IsNullOrEmpty(codigo), l.Value)
            Assert.Equal(codigo, Ajuste(l.Key))
        Next
        ' Under the default session credential the flag for automatic entries of cancelled
        ' documents is "N"; the SolusGestion test checks the "S" case.
        Assert.Equal("N", Ajuste("flag_asiento_auto_anulado"))
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        ' Company 1 leaves the company combo's editor white; Help Desk checks the color that
        ' changes with the company.
        Assert.Equal(Color.White, f.comboEmpresa.Edit.Appearance.BackColor)
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Con_la_credencial_SolusGestion_los_anulados_se_asientan_solos()
        ' The credential must be in place before Main_Inicio's button is clicked, so the window is
        ' opened by hand here instead of through Abrir.
        Iniciar(General.eCredencial.SolusGestion)
        Dim inicio = Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio
        inicio.Show()
        inicio.btnDistribucion.PerformClick()
        ' Bombear runs between the click and the lookup; Last picks the newest Main_Distribucion
        ' if an earlier one is still listed in Application.OpenForms.
        Bombear()
        Dim f = Application.OpenForms.OfType(Of Main_Distribucion).Last()
        Assert.Equal("S", Ajuste("flag_asiento_auto_anulado"))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Los_permisos_ocultan_los_botones()
        Iniciar()
        ' quitar deletes only the General-type access row for one program, so the permissions of
        ' every other program stay as they were.
        Dim quitar = Sub(p As General.ePrograma) Ejecutar("DELETE FROM erp_acceso WHERE idprograma = @p0 AND idtipoacceso = @p1", CInt(p), CInt(Definiciones.eTipoAcceso.General))
        quitar(General.ePrograma.rbtnProductos)
        ' Try/Finally puts the deleted access back even when an assertion fails, so later tests
        ' see the full permissions again.
        Try
            Dim f = Abrir()
            ' Serie Documento asks for the products' program too.
            Assert.Equal(BarItemVisibility.Never, f.btnProductos.Visibility)
            Assert.Equal(BarItemVisibility.Never, f.btnSerieDocumento.Visibility)
            ' Clientes has its own permission, so removing the products' program leaves it
            ' visible.
            Assert.Equal(BarItemVisibility.Always, f.btnClienes.Visibility)
            Assert.Equal(BarItemVisibility.Always, f.btnReporteLiquidacion.Visibility) ' hidden by the designer, shown by the permission
            Cerrar(f)
        Finally
            ' The row is re-inserted for group 1; ON CONFLICT DO NOTHING keeps the insert from
            ' failing if the row already exists.
            Ejecutar("INSERT INTO erp_acceso (idgrupo, idprograma, idtipoacceso) VALUES (1, @p0, @p1) ON CONFLICT DO NOTHING", CInt(General.ePrograma.rbtnProductos), CInt(Definiciones.eTipoAcceso.General))
        End Try
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_la_empresa()
        Segunda_Empresa()
        Dim f = Abrir()
        ' CambiaDeEmpresa gets the window, its company combo, a button, and the name of the form
        ' that button opens as a tab, which the company change must close.
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnClienes, "Clientes")
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_visible_abre_su_pantalla()
        Dim f = Abrir()
        ' Each button maps to the text ComprasTests.Pestana must return after its click: the form
        ' type, then Property=Value pairs with underscores for spaces, then Tag;
        ' btnRankingProducto's entry has no Tag part.
        Dim pestanas As New Dictionary(Of BarItem, String) From {
            {f.btnLiquidacionVentas, "LiquidacionesTalratro Titulo=LIQUIDACIÓN_DE_VENTAS Codigo_documento=001 Tag=LiquidacionesTalratroVentas"},
            {f.btnliquidacionComodato, "LiquidacionesTalratro Titulo=LIQUIDACIÓN_DE_COMODATO Codigo_documento=comodato Tag=LiquidacionesTalratroComodato"},
            {f.btnliquidacionCaja, "LiquidacionCaja Tag=LiquidacionCaja"}, {f.btnCuentaCorriente, "CuentaCorrienteClientes Tag=CuentaCorriente"},
            {f.btnCuentaCorrienteVendedor, "CuentaCorrienteVendedores Tag=CuentaCorrienteVendedores"},
            {f.btnAdelantos, "Tran_Movimiento_Cuenta_Banco_Ingreso Tipo_movimiento=1 Tag=Tran_Movimiento_Cuenta_Banco_Ingreso"},
            {f.btnRegularizacion, "Tran_Movimiento_Cuenta_Banco_Ingreso Tipo_movimiento=2 Tag=Tran_Movimiento_Cuenta_Banco_Ingreso"},
            {f.btnContabilizarVentas, "ContabilizarVentas Tag=ContabilizarVentas"},
            {f.btnTransferencia, "Tran_Transferencia_Banco Transferencia_cheques=False Tag=Tran_Transferencia_Banco"},
            {f.btnCheques, "Tran_Transferencia_Banco Transferencia_cheques=True Tag=Tran_Transferencia_Banco"},
            {f.btnResumenIngreso, "IngresoCajaVendedor Tag=IngresoCajaVendedor"}, {f.btnAnalisisOD, "AnalisisDistribucion Tag=AnalisisDistribucion"},
            {f.btnRegistroVentas, "Tran_Documento_Venta Tag=Tran_Documento_Venta"}, {f.btnComodato, "Comodato Tag=Comodato"},
            {f.btnDepositosGarantia, "DepositosGarantias Tag=DepositosGarantias"},
            {f.btnIngresoOC, "ProductosOC Tag=ProductosOC"}, {f.btnParteEntrada, "ParteEntrada Tag=ParteEntrada"},
            {f.btnGuiaIngreso, "GuiaRemision GuiaIngreso=True Tag=GuiaIngreso"}, {f.btnGuiaRemision, "GuiaRemision GuiaIngreso=False Tag=GuiaRemision"},
            {f.btnParteSalida, "ParteSalida Tag=ParteSalida"},
            {f.btnDevoluciones, "LiquidacionesTalratro Titulo=LIQUIDACIÓN_DE_DEVOLUCIONES Codigo_documento=040 Tag=LiquidacionesTalratro"},
            {f.btnOrdenDistribucion, "OrdenDistribucion Tag=OrdenDistribucion"}, {f.btnAnalisisLiquidacion, "AnalisisLiquidacion Tag=AnalisisLiquidacion"},
            {f.btnAnalisisStock, "AnalisisStockTalratro Tag=AnalisisStockTalratro"}, {f.btnStock, "Stock Tag=ExistenciasCriterios"},
            {f.btnOrdenCompra, "Tran_Orden_Compra Mini=True Tag=Tran_Orden_Compra"}, {f.btnBandejaAprobacion, "bandejaAprobacionOC Tag=bandejaAprobacionOC"},
            {f.btnSerieDocumento, "SerieDocumento Tag=SerieDocumento"}, {f.btnProductos, "Man_Producto ManProductos=True Tag=Man_Producto"},
            {f.btnClienes, "Clientes Tag=Clientes"}, {f.btnListaPrecios, "ListaPrecio Idmodulo=29 Tag=ListaPrecio"},
            {f.btnTipoPrecio, "TipoPrecio Tag=TipoPrecio"}, {f.btnTipoCambio, "TipoCambio Tag=TipoCambio"},
            {f.btnVendedores, "Vendedores Tag=Vendedores"}, {f.btnFormaPago, "ManFormaPago Tag=ManFormaPago"},
            {f.btnZonas, "Zonas Tipo=Z Text=Lista_de_Zonas Tag=Zonas"}, {f.btnRutas, "Zonas Tipo=R Text=Lista_de_Rutas Tag=Rutas"},
            {f.btnModulos, "Zonas Tipo=M Text=Lista_de_Modulos Tag=Modulos"},
            {f.btnAnalisisVentas, "AnalisisVentas Tag=AnalisisVentas"}, {f.btnVentasVendedor, "VentasVendedor Tag=VentasVendedor"},
            {f.btnRankingProducto, "RankingProductosComercial Idmodulo=29"},
            {f.btnRankingCliente, "RankingClientes Idmodulo=29 Tag=RankingClientes"},
            {f.btnLiquidacionCajaDiario, "ResumenLiquidacionCajaDiario Tag=ResumenLiquidacionCajaDiario"},
            {f.btnComisiones, "Comisiones Tag=Comisiones"}, {f.btnRecordVendedor, "RercordVendedores Tag=RercordVendedores"},
            {f.btnRecordCliente, "RercordClientes Tag=RercordClientes"}}
        Dim nada = {f.btnControlActivos, f.btnContratos} ' no handler
        ' Sorted by name, the visible items must be exactly the mapped buttons, the handler-less
        ' ones, and the report and password buttons; a newly visible button without an entry fails
        ' here.
        Assert.Equal(pestanas.Keys.Concat(nada).Concat({f.btnReporteLiquidacion, f.btnCambioClave}).Select(Function(b) b.Name).OrderBy(Function(n) n),
                     ComprasTests.Visibles(f).Select(Function(b) b.Name).OrderBy(Function(n) n))

        For Each p In pestanas
            Assert.Equal(p.Value, ComprasTests.Pestana(f, p.Key, p.Value))
        Next
        ' A click that unchecks the check item opens nothing.
        f.btnRankingProducto.PerformClick()
        Assert.Equal(1, Abiertas(f, "RankingProductosComercial"))
        ' Liquidación de caja opens as a window of its own.
        f.btnReporteLiquidacion.PerformClick()
        Dim reporte = Application.OpenForms.OfType(Of Mantenimientos.Win.ReporteLiquidacionCaja).Single()
        Assert.True(reporte.Visible)
        ' A Nothing MdiParent shows the report is a top-level window, not a tab of f.
        Assert.Null(reporte.MdiParent)
        reporte.Close()
        Assert.Equal("CambioClave", ComprasTests.Dialogo(f.btnCambioClave))
        ' Visible forms are counted before and after clicking the handler-less buttons; an equal
        ' count means none of them showed anything.
        Dim antes = Application.OpenForms.Cast(Of Form).Count(Function(x) x.Visible)
        For Each b In nada
            b.PerformClick()
        Next
        Assert.Equal(antes, Application.OpenForms.Cast(Of Form).Count(Function(x) x.Visible))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub La_orden_de_compra_es_una_sola_y_guarda_sus_ultimos_valores()
        ' Compras opens Tran_Orden_Compra first, so the form that Instance() returns already
        ' exists with Compras as its MDI parent and Filtrar_usuario set.
        Dim compras = AbrirDesdeInicio(Of Main_Compras)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnCompras)
        compras.btnOrdenCompraUsuario.PerformClick()
        Dim orden = Mantenimientos.Win.Tran_Orden_Compra.Instance()
        Assert.Same(compras, orden.MdiParent)
        Dim f = Abrir()
        ' Two clicks from Distribucion still yield the same Instance(), now re-parented: one tab
        ' here, none left in Compras.
        f.btnOrdenCompra.PerformClick()
        f.btnOrdenCompra.PerformClick()
        Assert.Same(orden, Mantenimientos.Win.Tran_Orden_Compra.Instance())
        Assert.Equal(1, Abiertas(f, "Tran_Orden_Compra"))
        Assert.Equal(0, Abiertas(compras, "Tran_Orden_Compra"))
        ' Distribucion sets Mini on the shared instance, but Filtrar_usuario keeps the value
        ' Compras gave it.
        Assert.True(orden.Mini)
        Assert.True(orden.Filtrar_usuario) ' left by Compras
        Cerrar(f)
        ' Closing Distribucion disposes the shared order form because it had become one of its MDI
        ' children.
        Assert.True(orden.IsDisposed)
        Cerrar(compras)
    End Sub

    <Fact>
    Public Sub Un_error_sin_atrapar_guarda_una_incidencia()
        Dim f = Abrir()
        ' The private instance field named UnhandledException holds the AppDomain event's
        ' multicast delegate; GetValue on the current domain returns every subscribed handler.
        Dim campo = GetType(AppDomain).GetField("UnhandledException", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Single requires that exactly one handler belongs to this window; a second subscription
        ' from the same window would fail here.
        Dim suyo = CType(campo.GetValue(AppDomain.CurrentDomain), [Delegate]).GetInvocationList().Single(Function(d) d.Target Is f)
        Dim ex As Exception = Nothing
        ' The exception is thrown and caught so that StackTrace and TargetSite are filled in,
        ' which the stored incidence must reproduce.
        Try
            ' A new Guid makes the message unique, so the query by message finds only this test's
            ' row and Single holds on a database reused across runs.
            Throw New InvalidOperationException("Fallo de prueba " & Guid.NewGuid().ToString())
        Catch e As Exception
            ex = e
        End Try
        ' The handler is invoked with the current domain as sender and IsTerminating True, as the
        ' runtime would call it.
        suyo.DynamicInvoke(AppDomain.CurrentDomain, New UnhandledExceptionEventArgs(ex, True))
        Dim fila = SoluPos.BusinessLogic.BaseDatos.Consultar("SELECT idmodulo, codigo_usuario, maquina, ip, target_site, stack_trace, imagen FROM sys_incidencias WHERE message = @p0", ex.Message).Rows.Cast(Of DataRow).Single()
        Assert.Equal(29, CInt(fila("idmodulo")))
        Assert.Equal("1", fila("codigo_usuario"))
        Assert.Equal(Net.Dns.GetHostName(), fila("maquina"))
        Assert.False(String.IsNullOrEmpty(CStr(fila("ip"))))
        Assert.Equal(ex.TargetSite.Name, fila("target_site"))
        Assert.Equal(ex.StackTrace, fila("stack_trace"))
        ' The stored image bytes must decode to an image the size of
        ' SystemInformation.VirtualScreen, the bounds of all monitors together.
        Using imagen = Image.FromStream(New IO.MemoryStream(CType(fila("imagen"), Byte())))
            Assert.Equal(SystemInformation.VirtualScreen.Size, imagen.Size)
        End Using
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Distribucion)()
    End Sub

End Class
