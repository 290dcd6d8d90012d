Imports System.Configuration
Imports DevExpress.XtraBars
Imports TalneRia.Win

''' <summary>
''' The tests open Main_Flota from Main_Inicio and check companies, per-company data, permissions
''' and the tabs each button opens.
''' </summary>
Public Class FlotaTests

    Private Shared Function Abrir() As Main_Flota
        Return AbrirDesdeInicio(Of Main_Flota)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnFlota)
    End Function

    <Fact>
    Public Sub Abrir_carga_las_empresas_del_usuario()
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Dim f = Abrir()
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal({1, 2}, Empresas(f.cbEmpresa))
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal("FLOTA VEHICULAR", f.BarStaticItem1.Caption)
        Assert.Equal("1", Ajuste("idempresa"))
        Assert.Equal("1", Ajuste("codigo_empresa"))
        ' DatosDeEmpresa returns a check taking the company number; called with 1 here, and passed
        ' to CambiaDeEmpresa below so it is also run after the switch.
        DatosDeEmpresa(f.comboEmpresa)(1)
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Un_usuario_sin_empresas_ni_permisos_ve_todas_las_empresas_y_todos_los_botones()
        Segunda_Empresa()
        Iniciar()
        ' User 99 has no companies or groups, so every company row must be listed and all 14
        ' ribbon items shown; Finally puts back "1" for the other tests.
        ConfigurationManager.AppSettings.Set("usuario_id", "99")
        Try
            Dim f = Abrir()
            ' count(*) comes back as a 64-bit value, so CLng is used before comparing with the
            ' array length.
            Assert.Equal(CLng(Escalar("SELECT count(*) FROM empresas")), Empresas(f.cbEmpresa).Length)
            Assert.Equal("EMPRESA PRINCIPAL", f.Text)
            Assert.Equal(14, Visibles(f.RibbonControl).Count) ' every item linked in the ribbon
            Cerrar(f)
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", "1")
        End Try
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_los_datos()
        Segunda_Empresa() ' before the load: the combo lists it
        Dim f = Abrir()
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnVehiculo, "UnidadVehicular", DatosDeEmpresa(f.comboEmpresa))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla_una_vez()
        Dim f = Abrir()
        ' Each button maps to the form type name and the Tag its tab must carry; btnMarcas opens
        ' MarcasVehiculo tagged MarcasMaquinaria.
        Dim unicas As New Dictionary(Of BarItem, String()) From {
            {f.btnVehiculo, {"UnidadVehicular", "UnidadVehicular"}}, {f.btnTipoVehiculo, {"TipoVehiculo", "TipoVehiculo"}},
            {f.btnMarcas, {"MarcasVehiculo", "MarcasMaquinaria"}}, {f.btnModelos, {"ModelosVehiculos", "ModelosVehiculos"}},
            {f.btnConductores, {"Conductor", "Conductor"}}}
        UnaPestanaPorTag(f, unicas)
        ' The items with no method, and Buscar Actualización outside a ClickOnce install: nothing opens.
        Dim antes = Application.OpenForms.Count
        ' Every visible item not in the map is clicked; an unchanged OpenForms count after Bombear
        ' means none opened a window.
        For Each b In Visibles(f.RibbonControl).Except(unicas.Keys)
            b.PerformClick()
        Next
        Bombear()
        Assert.Equal(antes, Application.OpenForms.Count)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Flota)()
    End Sub

End Class
