Imports System.Configuration
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

''' <summary>
''' The tests open Main_Gerencial_Ventas under a chosen session credential and check settings,
''' permission-driven items and the tabs each button opens.
''' </summary>
Public Class Gerencial_VentasTests

    ''' <summary>Opened from Main_Inicio as the program does, with the session credential given.</summary>
    Private Shared Function Abrir(Optional credencial As General.eCredencial = General.eCredencial.Publica) As Main_Gerencial_Ventas
        ' Iniciar runs on every call, so a later Abrir with another credential replaces the one
        ' from the previous call.
        Iniciar(credencial)
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.Show()
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnGerencial_Ventas.PerformClick()
        Bombear()
        Return Application.OpenForms.OfType(Of Main_Gerencial_Ventas).Last()
    End Function

    ''' <summary>
    ''' These nine items follow the user's permissions: all Always with full access, all Never for a
    ''' user with no groups.
    ''' </summary>
    Private Shared Function Controlados(f As Main_Gerencial_Ventas) As BarItem()
        Return {f.btnAnalisisVenta2, f.btnVentaVendedor2, f.btnRankingproductos2, f.btnRankingCliente2, f.btnMovimientoCaja,
                f.btnAnalisisMovimiento, f.btnAnalisisStock, f.btnStockFecha, f.btnCostoVentas}
    End Function

    <Fact>
    Public Sub Abrir_carga_empresa_libros_parametros_y_menu_de_modulos()
        PrepararApertura()
        Dim f = Abrir()
        ProbarApertura(f, "GERENCIAL VENTAS")
        BusinessIntelligenceTests.ProbarLibrosParametrosYModulos(f.ApplicationMenu1)
        Assert.True(Controlados(f).All(Function(b) b.Visibility = BarItemVisibility.Always))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub La_credencial_TorbeRio_IA_activa_el_asiento_automatico_de_anulados()
        Dim f = Abrir(General.eCredencial.TorbeRio_IA)
        Assert.Equal("S", Ajuste("flag_asiento_auto_anulado"))
        Cerrar(f)
        ' The same flag goes back to "N" when the window is reopened under PRUEBAS, so only
        ' TorbeRio_IA turns it on.
        f = Abrir(General.eCredencial.PRUEBAS) ' BI's credential does not count here
        Assert.Equal("N", Ajuste("flag_asiento_auto_anulado"))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Sin_permisos_oculta_los_reportes()
        ComoUsuarioSinGrupos(
            Sub()
            Dim f = Abrir()
            Assert.True(Controlados(f).All(Function(b) b.Visibility = BarItemVisibility.Never))
            Assert.True({f.btnSeguimientoTRF, f.btnCambioClave, f.btnActualización}.All(Function(b) b.Visibility = BarItemVisibility.Always))
            ' Without groups, ApplicationMenu1 gets no item links at all.
            Assert.Empty(f.ApplicationMenu1.ItemLinks)
            Cerrar(f)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_la_empresa()
        Segunda_Empresa()
        Dim f = Abrir()
        ' A tab is opened before the switch so CambiaDeEmpresa has something to see closed.
        f.btnAnalisisVenta2.PerformClick()
        ' The check receives the company number, 1 or 2; n - 1 indexes the expected address,
        ' giving "Jr. Dos 200" for company 2.
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnCostoVentas, "CostoVentas", Sub(n) Assert.Equal({"Av. Principal 100", "Jr. Dos 200"}(n - 1), Ajuste("direccion_empresa")))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla_con_sus_valores()
        Dim f = Abrir()
        ' One tab by Tag: a second click brings the first one forward.
        UnaPestanaPorTag(f, New Dictionary(Of BarItem, String()) From {
            {f.btnAnalisisVenta2, {"AnalisisVentas", "AnalisisVentas"}}, {f.btnVentaVendedor2, {"VentasVendedor", "VentasVendedor"}},
            {f.btnRankingCliente2, {"RankingClientes", "RankingClientes"}}, {f.btnMovimientoCaja, {"Con_Movimiento_Cuenta_Banco", "Con_Movimiento_Cuenta_Banco"}},
            {f.btnAnalisisMovimiento, {"AnalisisMovimientos", "AnalisisMovimientos"}}, {f.btnAnalisisStock, {"AnalisisStock", "AnalisisStock"}},
            {f.btnStockFecha, {"StockFecha", "StockFechaCosto"}}})
        ' The tab opened from this window carries the Gerencial module id rather than the one
        ' Distribucion uses.
        Assert.Equal(CInt(General.eModulo.Gerencial), f.MdiChildren.OfType(Of Mantenimientos.Win.AnalisisVentas).Single().Idmodulo)
        Dim stock = f.MdiChildren.OfType(Of Mantenimientos.Win.StockFecha).Single()
        ' btnStockFecha opens StockFecha with Costos set and the valued title, tagged
        ' StockFechaCosto in the map above.
        Assert.True(stock.Costos)
        Assert.Equal("Stock a la fecha Valorizado", stock.Text)
        Assert.False(f.MdiChildren.OfType(Of Mantenimientos.Win.Con_Movimiento_Cuenta_Banco).Single().Flag_pos)
        ' A new tab on every click.
        For Each p In {(f.btnRankingproductos2, "RankingProductosComercial"), (f.btnCostoVentas, "CostoVentas"), (f.btnSeguimientoTRF, "SeguimientoTransferencias")}
            p.Item1.PerformClick()
            p.Item1.PerformClick()
            Assert.Equal(2, Abiertas(f, p.Item2))
        Next
        Assert.Equal(CInt(General.eModulo.Gerencial), f.MdiChildren.OfType(Of Mantenimientos.Win.RankingProductosComercial).Last().Idmodulo)
        BotonesDeUtilidades(f, f.btnCambioClave, f.btnActualización)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Gerencial_Ventas)()
    End Sub

End Class
