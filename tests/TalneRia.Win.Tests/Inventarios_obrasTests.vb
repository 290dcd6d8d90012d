Imports DevExpress.XtraBars
Imports TalneRia.Win

Public Class Inventarios_obrasTests

    Private Shared Function Abrir() As Main_Inventarios_obras
        Return AbrirDesdeInicio(Of Main_Inventarios_obras)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnInventarios_obras)
    End Function

    Private Shared Function Libro(nombre As String) As String
        ' Book codes are read by book name, so the expected values come from the database rather
        ' than being written into the test.
        Return CStr(Escalar("SELECT codigo_libro FROM libro_contable WHERE libro = @p0", nombre))
    End Function

    <Fact>
    Public Sub Abrir_carga_la_empresa_los_parametros_y_los_libros()
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Dim f = Abrir()
        Inventarios_ExternoTests.Empresa_principal_cargada(f, f.cbEmpresa.DataSource)
        ' Company 1's flag is read from the database and compared with the value the load stored.
        Assert.Equal(CStr(Escalar("SELECT flag_salidasinstock FROM inventarios_parametros WHERE idempresa = 1")), Ajuste("flag_salidaSinStock"))
        Assert.Equal(Libro("COMPENSACIONES"), Ajuste("codigo_libro_compensacion"))
        Assert.Equal(Libro("REGISTRO DE COMPRAS"), Ajuste("codigo_libro_compra"))
        Assert.Equal(Libro("REGISTRO DE HONORARIOS"), Ajuste("codigo_libro_honorario"))
        Assert.Equal(Libro("CAJA Y BANCOS - EGRESOS"), Ajuste("codigo_libro_egreso"))
        ' This guards against both sides being Nothing, which would make the Libro comparison
        ' above pass without any value.
        Assert.NotNull(Ajuste("codigo_libro_compra"))
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal("INVENTARIOS", f.BarStaticItem1.Caption)
        Assert.Equal(Color.White, f.comboEmpresa.Edit.Appearance.BackColor)
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Sin_parametros_de_inventario_avisa_proceso_denegado()
        Iniciar()
        ' This sets the row to -1 rather than negating it, so the Finally block restores it by
        ' matching -1.
        Ejecutar("UPDATE inventarios_parametros SET idempresa = -1 WHERE idempresa = 1")
        Try
            Dim f = Abrir()
            ' The three alert entries must match exactly and in order, including the empty third
            ' one.
            Assert.Equal({"Proceso denegado", "No se encontraron parametros de configarción para modulo", ""}, Alertas())
            Assert.Equal("Av. Principal 100", Ajuste("direccion_empresa")) ' the load goes on after the alert
            Assert.Equal(Libro("REGISTRO DE COMPRAS"), Ajuste("codigo_libro_compra"))
            Cerrar(f)
        Finally
            Ejecutar("UPDATE inventarios_parametros SET idempresa = 1 WHERE idempresa = -1")
        End Try
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_en_obras_cierra_las_pestanas_y_cambia_la_empresa()
        Segunda_Empresa()
        Dim f = Abrir()
        ' Only the address is checked on each side of the switch: n = 1 expects company 1's
        ' address and n = 2 company 2's.
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnStock, "Stock", Sub(n) Assert.Equal({"Av. Principal 100", "Jr. Dos 200"}(n - 1), Ajuste("direccion_empresa")))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla_en_obras()
        Dim f = Abrir()
        ' Screen type shown by two clicks and how many tabs they leave (Nothing: the item does nothing).
        Dim pantallas As New Dictionary(Of BarItem, Tuple(Of Type, Integer)) From {
            {f.btnEntradaOC, Par(GetType(Mantenimientos.Win.ProductosOC))}, {f.btnParteEntrada, Par(GetType(Mantenimientos.Win.ParteEntrada))},
            {f.btnGuiaIngreso, Par(GetType(Mantenimientos.Win.GuiaRemision))}, {f.btnGuiaRemision, Par(GetType(Mantenimientos.Win.GuiaRemision))},
            {f.btnSalidaReq, Par(GetType(Mantenimientos.Win.ParteSalidaDirecta))}, {f.btnParteSalida, Par(GetType(Mantenimientos.Win.ParteSalida))},
            {f.btnRecepcionarRequerimiento, Par(GetType(Mantenimientos.Win.Tran_Requerimiento_Kardex_Recepcion))},
            {f.btnConsumoMaquinaria, Par(GetType(Mantenimientos.Win.ConsumoMaquinaria))}, {f.btnSolicitud, Par(GetType(Mantenimientos.Win.Solicitudes))},
            {f.btnAprobacionSolicitudes, Par(GetType(Mantenimientos.Win.bandejaAprobacionSC))},
            {f.btnAnalisisMovimiento, Par(GetType(Mantenimientos.Win.AnalisisMovimientos))}, {f.btnAnalisisStock, Par(GetType(Mantenimientos.Win.AnalisisStock))},
            {f.btnStockFecha, Par(GetType(Mantenimientos.Win.StockFecha))}, {f.btnStock, Par(GetType(Mantenimientos.Win.Stock))},
            {f.btnKardexProducto, Par(GetType(Mantenimientos.Win.KardexProducto))}, {f.btnTomaInventario, Par(GetType(Mantenimientos.Win.Inventario))},
            {f.btnInventarioInicial, Par(GetType(Mantenimientos.Win.SaldosIniciales))}, {f.btnRequerimiento, Par(GetType(Mantenimientos.Win.Tran_Requerimiento_Kardex))},
            {f.btnRcepcionParteSalida, Par(GetType(Mantenimientos.Win.ParteSalidaRecepcion))}, {f.btnSeparaciones, Par(GetType(Mantenimientos.Win.Separaciones))},
            {f.btnBandejaAprobacion, Par(GetType(Mantenimientos.Win.bandejaAprobacionOC))}, {f.btnOrdenCompra, Par(GetType(Mantenimientos.Win.Tran_Orden_Compra), 1)},
            {f.btnProveedor, Par(GetType(Mantenimientos.Win.Man_Proveedor))}, {f.BarButtonItem1, Par(GetType(Mantenimientos.Win.Man_Almacen))},
            {f.BarButtonItem2, Par(GetType(Mantenimientos.Win.Man_Almacen_Movimiento))}, {f.btnTopes, Par(GetType(Mantenimientos.Win.Topes), 1)},
            {f.btnTransportista, Par(GetType(Mantenimientos.Win.Transportistas))}, {f.btnProductos, Par(GetType(Mantenimientos.Win.Man_Producto))},
            {f.btnMarcas, Par(GetType(Mantenimientos.Win.Man_Marca))}, {f.btnFamilia, Par(GetType(Mantenimientos.Win.Man_Familia))},
            {f.btnUnidadMedida, Par(GetType(Mantenimientos.Win.Man_Unidad_Medida))},
            {f.btnStockSucursales, Par(Nothing)}, {f.btnBindCard, Par(Nothing)}, {f.btnAperturaInventarioInicial, Par(Nothing)},
            {f.btnGuiasAutomaticas, Par(Nothing)}, {f.btnImpresionMasiva, Par(Nothing)}, {f.btnImpresionEtiquetas, Par(Nothing)},
            {f.btnRecalcularStcoks, Par(Nothing)}}
        ' btnParametros is visible but missing from the table, because it opens a modal dialog
        ' that is checked separately below.
        Assert.Equal(pantallas.Keys.Concat({f.btnParametros}).OrderBy(Function(b) b.Name), Inventarios_ExternoTests.Visibles(f.RibbonControl).OrderBy(Function(b) b.Name))
        For Each p In pantallas
            Dim antes = f.MdiChildren.ToList()
            p.Key.PerformClick()
            ' Each button is clicked twice. Most screens open a new tab per click, leaving 2.
            ' Tran_Orden_Compra and Topes keep a single tab. Par(Nothing) expects no tab.
            p.Key.PerformClick()
            Dim nuevas = f.MdiChildren.Except(antes).Where(Function(c) c.Visible).ToList()
            Assert.True(nuevas.Count = p.Value.Item2 AndAlso nuevas.All(Function(c) c.GetType() Is p.Value.Item1), p.Key.Name)
        Next
        ' Four GuiaRemision tabs remain from btnGuiaIngreso and btnGuiaRemision, two from each.
        ' They are told apart by GuiaIngreso.
        Dim guias = f.MdiChildren.OfType(Of Mantenimientos.Win.GuiaRemision)()
        Assert.Equal(2, guias.Count(Function(g) g.GuiaIngreso))
        Assert.Equal(2, guias.Count(Function(g) Not g.GuiaIngreso))
        ' ParteEntrada opened here must have BotonOC False.
        Assert.All(f.MdiChildren.OfType(Of Mantenimientos.Win.ParteEntrada)(), Sub(p) Assert.False(p.BotonOC))

        ' Parametros opens its editor as a dialog, outside the tabs.
        Dim dialogo As Form = Nothing
        ' A modal dialog blocks PerformClick, so this timer finds the visible
        ' ParametrosInventariosEdit from inside the dialog's loop, checks that it is modal and
        ' closes it.
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   dialogo = Application.OpenForms.OfType(Of Mantenimientos.Win.ParametrosInventariosEdit)().FirstOrDefault(Function(x) x.Visible)
                                   If dialogo Is Nothing Then Exit Sub
                                   reloj.Stop()
                                   Assert.True(dialogo.Modal)
                                   dialogo.Close()
                               End Sub
        reloj.Start()
        f.btnParametros.PerformClick()
        ' The timer sets dialogo before the modal loop ends, so it is filled once PerformClick
        ' returns.
        Assert.NotNull(dialogo)
        Assert.Null(dialogo.MdiParent)
        Cerrar(f)
    End Sub

    Private Shared Function Par(tipo As Type, Optional pestanas As Integer = 2) As Tuple(Of Type, Integer)
        ' A Nothing type always gets 0 tabs whatever pestanas says. For example, Par(Nothing)
        ' gives (Nothing, 0), Par(Topes type, 1) gives (Topes type, 1), and the default gives 2.
        Return Tuple.Create(tipo, If(tipo Is Nothing, 0, pestanas))
    End Function

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio_desde_obras()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_obras_avisa_y_queda()
        SinBaseDeDatosAvisa(Of Main_Inventarios_obras)()
    End Sub

End Class
