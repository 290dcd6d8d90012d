Imports System.Configuration
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

Public Class BusinessIntelligenceTests

    ''' <summary>The books the window looks up by name, with the key each one fills.</summary>
    Friend Shared ReadOnly Libros As New Dictionary(Of String, String) From {
        {"codigo_libro_compensacion", "COMPENSACIONES"}, {"codigo_libro_compra", "REGISTRO DE COMPRAS"},
        {"codigo_libro_honorario", "REGISTRO DE HONORARIOS"}, {"codigo_libro_egreso", "CAJA Y BANCOS - EGRESOS"},
        {"codigo_libro_venta", "REGISTRO DE VENTAS"}, {"codigo_libro_ingreso", "CAJA Y BANCOS - INGRESOS"},
        {"codigo_libro_transferencia", "CAJA Y BANCOS - TRANSFERENCIAS"}, {"codigo_libro_letra_x_pagar", "LETRAS POR PAGAR"},
        {"codigo_libro_anulado", "DOCUMENTOS ANULADOS"}}

    ''' <summary>The captions of the application menu for the modules seeded for user 1.</summary>
    Friend Shared ReadOnly Modulos As String() = {"Seguridad", "Compras", "Comercial", "Inventarios", "Distribucion", "Pos", "Produccion", "Gerencial", "Control Asistencia", "HelpDesk", "FLOTAS"}

    ''' <summary>Opened from Main_Inicio as the program does, with the session credential given.</summary>
    Private Shared Function Abrir(Optional credencial As General.eCredencial = General.eCredencial.Publica) As Main_BusinessIntelligence
        Iniciar(credencial)
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.Show()
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnBusinessIntelligence.PerformClick()
        Bombear()
        Return Application.OpenForms.OfType(Of Main_BusinessIntelligence).Last()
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
        For Each l In Libros
            Assert.Equal(CStr(Escalar("SELECT codigo_libro FROM libro_contable WHERE libro = @p0", l.Value)), Ajuste(l.Key))
        Next
        Assert.Equal("N", Ajuste("flag_asiento_auto_anulado"))
        For Each clave In {"flag_tiene_pos", "flag_tiene_ticket", "flag_numerador_caja"}
            Assert.Equal(CStr(Escalar("SELECT " & clave & " FROM sys_parametros_comercial WHERE idempresa = 1")), Ajuste(clave))
        Next
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal("GERENCIAL VENTAS", f.BarStaticItem1.Caption)
        Assert.Equal(Modulos, f.ApplicationMenu1.ItemLinks.Cast(Of BarItem).Select(Function(b) b.Caption).ToArray())
        Assert.Equal("btn1", f.ApplicationMenu1.ItemLinks(0).Name)
        Assert.True({f.btnDMVentas, f.btnDMMovimientos, f.btnProfundidad, f.btnDMClientes}.All(Function(b) b.Visibility = BarItemVisibility.Always))
        Assert.True(f.rpRRHH.Visible)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub La_credencial_de_pruebas_activa_el_asiento_automatico_de_anulados()
        Dim f = Abrir(General.eCredencial.PRUEBAS)
        Assert.Equal("S", Ajuste("flag_asiento_auto_anulado"))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Sin_permisos_oculta_los_botones_y_el_grupo_de_RRHH()
        Iniciar()
        ConfigurationManager.AppSettings.Set("usuario_id", "99")
        Try
            Dim f = Abrir()
            Assert.True({f.btnDMVentas, f.btnDMMovimientos, f.btnProfundidad, f.btnDMClientes}.All(Function(b) b.Visibility = BarItemVisibility.Never))
            Assert.False(f.rpRRHH.Visible)
            Assert.True({f.btnProfundidadGrilla, f.btnDMVentasTxD, f.btnDMActualizar, f.btnCambioClave}.All(Function(b) b.Visibility = BarItemVisibility.Always))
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
        f.btnDMVentas.PerformClick()
        Assert.Equal(1, Abiertas(f, "DMVentas"))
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
    Public Sub Cada_boton_abre_su_pantalla()
        Dim f = Abrir()
        Dim pestanas As New Dictionary(Of BarItem, String) From {
            {f.btnDMVentas, "DMVentas"}, {f.btnDMMovimientos, "DMMovimientos"}, {f.btnDMClientes, "DMClientes"},
            {f.btnProfundidadGrilla, "DMProfundidadGV"}, {f.btnDMVentasTxD, "DMVentasTXD"}, {f.btnDMAnalisisXCanal, "DMAnalisisXcanal"},
            {f.btnDMTXDB2B, "DMVentasTXD_B2B"}, {f.btnB2B, "DMTXD_B2B"}, {f.btnProfundidad, "DMProfundidad"},
            {f.btnVentasMetas, "DMVentasMetas"}, {f.btnDMActualizar, "DMVentasEdit"}}
        For Each p In pestanas
            p.Key.PerformClick()
            p.Key.PerformClick()
            Assert.Equal(2, Abiertas(f, p.Value)) ' a new tab on every click
        Next
        BotonesDeUtilidades(f, f.btnCambioClave, f.btnActualización)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        ProbarCierre(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        ProbarSinBaseDeDatos(Function() New Main_BusinessIntelligence)
    End Sub

End Class
