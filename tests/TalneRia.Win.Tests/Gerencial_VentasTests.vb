Imports System.Configuration
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

Public Class Gerencial_VentasTests

    ''' <summary>Opened from Main_Inicio as the program does, with the session credential given.</summary>
    Private Shared Function Abrir(Optional credencial As General.eCredencial = General.eCredencial.Publica) As Main_Gerencial_Ventas
        Iniciar(credencial)
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.Show()
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnGerencial_Ventas.PerformClick()
        Bombear()
        Return Application.OpenForms.OfType(Of Main_Gerencial_Ventas).Last()
    End Function

    Private Shared Function Controlados(f As Main_Gerencial_Ventas) As BarItem()
        Return {f.btnAnalisisVenta2, f.btnVentaVendedor2, f.btnRankingproductos2, f.btnRankingCliente2, f.btnMovimientoCaja,
                f.btnAnalisisMovimiento, f.btnAnalisisStock, f.btnStockFecha, f.btnCostoVentas}
    End Function

    <Fact>
    Public Sub Abrir_carga_empresa_libros_parametros_y_menu_de_modulos()
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Dim f = Abrir()
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal({1, 2}, CType(f.cbEmpresa.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idempresa"))).ToArray())
        Assert.Equal("1", Ajuste("idempresa"))
        Assert.Equal("1", Ajuste("codigo_empresa"))
        Assert.Equal("Av. Principal 100", Ajuste("direccion_empresa"))
        Assert.Equal("01-4000000", Ajuste("telefono_empresa"))
        Assert.Equal("EMPRESA PRINCIPAL S.A.", Ajuste("cabecera_reporte_empresa"))
        Assert.Equal("20100000001", Ajuste("ruc_empresa"))
        For Each l In BusinessIntelligenceTests.Libros
            Assert.Equal(CStr(Escalar("SELECT codigo_libro FROM libro_contable WHERE libro = @p0", l.Value)), Ajuste(l.Key))
        Next
        Assert.Equal("N", Ajuste("flag_asiento_auto_anulado"))
        For Each clave In {"flag_tiene_pos", "flag_tiene_ticket", "flag_numerador_caja"}
            Assert.Equal(CStr(Escalar("SELECT " & clave & " FROM sys_parametros_comercial WHERE idempresa = 1")), Ajuste(clave))
        Next
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal("GERENCIAL VENTAS", f.BarStaticItem1.Caption)
        Assert.Equal(BusinessIntelligenceTests.Modulos, f.ApplicationMenu1.ItemLinks.Cast(Of BarItem).Select(Function(b) b.Caption).ToArray())
        Assert.True(Controlados(f).All(Function(b) b.Visibility = BarItemVisibility.Always))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub La_credencial_TorbeRio_IA_activa_el_asiento_automatico_de_anulados()
        Dim f = Abrir(General.eCredencial.TorbeRio_IA)
        Assert.Equal("S", Ajuste("flag_asiento_auto_anulado"))
        Cerrar(f)
        f = Abrir(General.eCredencial.PRUEBAS) ' BI's credential does not count here
        Assert.Equal("N", Ajuste("flag_asiento_auto_anulado"))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Sin_permisos_oculta_los_reportes()
        Iniciar()
        ConfigurationManager.AppSettings.Set("usuario_id", "99")
        Try
            Dim f = Abrir()
            Assert.True(Controlados(f).All(Function(b) b.Visibility = BarItemVisibility.Never))
            Assert.True({f.btnSeguimientoTRF, f.btnCambioClave, f.btnActualización}.All(Function(b) b.Visibility = BarItemVisibility.Always))
            Assert.Empty(f.ApplicationMenu1.ItemLinks)
            Cerrar(f)
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", "1")
        End Try
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_la_empresa()
        Segunda_Empresa()
        Dim f = Abrir()
        f.btnAnalisisVenta2.PerformClick()
        f.btnCostoVentas.PerformClick()
        Assert.Equal(2, f.MdiChildren.Count(Function(c) c.Visible))
        f.comboEmpresa.EditValue = 2
        Bombear()
        Assert.Empty(f.MdiChildren.Where(Function(c) c.Visible))
        Assert.Equal("EMPRESA DOS", f.Text)
        Assert.Equal("2", Ajuste("idempresa"))
        Assert.Equal("2", Ajuste("codigo_empresa"))
        f.comboEmpresa.EditValue = 1
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal("1", Ajuste("idempresa"))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla_con_sus_valores()
        Dim f = Abrir()
        ' One tab by Tag: a second click brings the first one forward.
        Dim unicas = {(f.btnAnalisisVenta2, "AnalisisVentas", "AnalisisVentas"), (f.btnVentaVendedor2, "VentasVendedor", "VentasVendedor"),
                      (f.btnRankingCliente2, "RankingClientes", "RankingClientes"), (f.btnMovimientoCaja, "Con_Movimiento_Cuenta_Banco", "Con_Movimiento_Cuenta_Banco"),
                      (f.btnAnalisisMovimiento, "AnalisisMovimientos", "AnalisisMovimientos"), (f.btnAnalisisStock, "AnalisisStock", "AnalisisStock"),
                      (f.btnStockFecha, "StockFecha", "StockFechaCosto")}
        For Each p In unicas
            p.Item1.PerformClick()
            p.Item1.PerformClick()
            Assert.Equal(1, Abiertas(f, p.Item2))
            Assert.Equal(p.Item3, CStr(f.MdiChildren.First(Function(c) c.GetType().Name = p.Item2).Tag))
        Next
        Assert.Equal(CInt(General.eModulo.Gerencial), f.MdiChildren.OfType(Of Mantenimientos.Win.AnalisisVentas).Single().Idmodulo)
        Dim stock = f.MdiChildren.OfType(Of Mantenimientos.Win.StockFecha).Single()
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
        ProbarCierre(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        ProbarSinBaseDeDatos(Function() New Main_Gerencial_Ventas)
    End Sub

End Class
