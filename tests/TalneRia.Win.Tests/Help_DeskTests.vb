Imports System.Configuration
Imports System.Reflection
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

''' <summary>
''' The tests open Main_Help_Desk and check its company color, permissions, tabs, and the incidence
''' row written for an unhandled error.
''' </summary>
Public Class Help_DeskTests

    Private Shared Function Abrir() As Main_Help_Desk
        Return AbrirDesdeInicio(Of Main_Help_Desk)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnHelp_Desk)
    End Function

    <Fact>
    Public Sub Abrir_carga_la_empresa_y_su_color()
        PrepararApertura()
        Dim f = Abrir()
        ProbarApertura(f, "HELP DESK")
        Assert.Equal(Color.White, f.comboEmpresa.Edit.Appearance.BackColor)
        Assert.True({f.btnBuscarVentas, f.btnClientesHD, f.btnNCPendientes, f.btnValesConsumo, f.btnSucursales, f.btnUsuariosHD, f.btnAlmacen, f.btnPrivilegiosAlmacen}.All(Function(b) b.Visibility = BarItemVisibility.Always))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Sin_permisos_oculta_los_botones_controlados()
        ComoUsuarioSinGrupos(
            Sub()
            Dim f = Abrir()
            Assert.True({f.btnBuscarVentas, f.btnClientesHD, f.btnNCPendientes, f.btnValesConsumo, f.btnSucursales, f.btnUsuariosHD, f.btnAlmacen, f.btnPrivilegiosAlmacen}.All(Function(b) b.Visibility = BarItemVisibility.Never))
            Assert.True({f.btnNC, f.btnVisorTxTDinet, f.btnCambioClave, f.btnActualizarHD}.All(Function(b) b.Visibility = BarItemVisibility.Always))
            Assert.Equal("EMPRESA PRINCIPAL", f.Text) ' no companies of its own: the full list
            Cerrar(f)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_datos_y_color()
        Segunda_Empresa()
        ' Company 2 is made a retention agent before opening, so switching to it must show "S"
        ' under agente_retencion.
        Ejecutar("UPDATE empresas SET flag_agente_retencion = 'S' WHERE idempresa = 2")
        Dim f = Abrir()
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnBuscarVentas, "BuscarDocumentosVentas",
            Sub(n)
                Assert.Equal({"Av. Principal 100", "Jr. Dos 200"}(n - 1), Ajuste("direccion_empresa"))
                ' The combo color follows the company: white for company 1, a different color for
                ' company 2.
                Assert.Equal({Color.White, Color.FromArgb(-65536)}(n - 1), f.comboEmpresa.Edit.Appearance.BackColor)
                ' For company 1 only the address and color are checked; the RUC and retention flag
                ' are checked only after switching to company 2.
                If n = 1 Then Exit Sub
                Assert.Equal("20200000002", Ajuste("ruc_empresa"))
                Assert.Equal("S", Ajuste("agente_retencion"))
            End Sub)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla_con_sus_valores()
        Dim f = Abrir()
        ' Each tuple holds the button, the tab's type name, its expected Tag and its expected
        ' Text; Clientes expects a Nothing Tag.
        Dim pestanas = {
            (f.btnBuscarVentas, "BuscarDocumentosVentas", "Doc. Ventas", "BuscarDocumentosVentas"),
            (f.btnNC, "HD_Visor_NC", "Visor NC", "Visor NC"),
            (f.btnNCPendientes, "HD_NC_Pendientes_Fusion", "NC Pendientes", "HD_NC_Pendientes_Fusion"),
            (f.btnValesConsumo, "ValesConsumo", "Vales Consumo", "ValesConsumo"),
            (f.btnSucursales, "Sucursales", "Sucursales", "Sucursales"),
            (f.btnUsuariosHD, "Usuario_Lista", "Usuarios", "Usuario_Lista"),
            (f.btnAlmacen, "Man_Almacen", "Almacenes", "Man_Almacen"),
            (f.btnPrivilegiosAlmacen, "PrivilegiosAlmacen", "Privilegios de Almacenes", "PrivilegiosAlmacen"),
            (f.btnVisorTxTDinet, "HD_Visor_TxT_Dinet", "Visor TxT Dinet", "Visor TxT Dinet"),
            (f.btnClientesHD, "Clientes", Nothing, "Clientes")}
        For Each p In pestanas
            p.Item1.PerformClick()
            p.Item1.PerformClick()
            Assert.Equal(2, Abiertas(f, p.Item2)) ' a new tab on every click
            ' Last takes the tab from the second click, whose Tag and Text are then checked.
            Dim hija = f.MdiChildren.Last(Function(c) c.GetType().Name = p.Item2)
            ' CStr of a Nothing Tag stays Nothing, which matches the Nothing expected for
            ' Clientes.
            Assert.Equal(p.Item3, CStr(hija.Tag))
            Assert.Equal(p.Item4, hija.Text)
        Next
        ' Sucursales and Clientes opened here carry the HelpDesk module id.
        Assert.Equal(CInt(General.eModulo.HelpDesk), CType(f.MdiChildren.Last(Function(c) TypeOf c Is Mantenimientos.Win.Sucursales), Mantenimientos.Win.Sucursales).Idmodulo)
        Assert.Equal(CInt(General.eModulo.HelpDesk), CType(f.MdiChildren.Last(Function(c) TypeOf c Is Mantenimientos.Win.Clientes), Mantenimientos.Win.Clientes).Idmodulo)
        BotonesDeUtilidades(f, f.btnCambioClave, f.btnActualizarHD)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Un_error_no_atendido_guarda_una_incidencia()
        Dim f = Abrir()
        Dim antes = CLng(Escalar("SELECT count(*) FROM sys_incidencias"))
        ' The handler field is found by its delegate type rather than by name, and the first field
        ' of that type is taken.
        Dim campo = GetType(AppDomain).GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).First(Function(c) c.FieldType Is GetType(UnhandledExceptionEventHandler))
        Dim manejadores = CType(campo.GetValue(AppDomain.CurrentDomain), UnhandledExceptionEventHandler).GetInvocationList()
        Dim error_ As Exception = Nothing
        Try
            Throw New InvalidOperationException("Falla de prueba en Help Desk")
        Catch ex As Exception
            error_ = ex
        End Try
        ' Only handlers whose Target is this window are invoked, so handlers of other open windows
        ' add no rows.
        For Each m In manejadores.Where(Function(d) d.Target Is f) ' the window's own handler, as the runtime calls it
            m.DynamicInvoke(AppDomain.CurrentDomain, New UnhandledExceptionEventArgs(error_, True))
        Next
        ' Exactly one new incidence row must appear, so the window's handler runs exactly once.
        Assert.Equal(antes + 1, CLng(Escalar("SELECT count(*) FROM sys_incidencias")))
        ' The newest row is taken by descending idsys_incidencias, which assumes ids grow with
        ' each insert.
        Dim fila = SoluPos.BusinessLogic.BaseDatos.Consultar("SELECT * FROM sys_incidencias ORDER BY idsys_incidencias DESC LIMIT 1").Rows(0)
        Assert.Equal("1", fila("codigo_usuario"))
        Assert.Equal(Net.Dns.GetHostName(), fila("maquina"))
        Assert.Equal("Falla de prueba en Help Desk", fila("message"))
        ' The stored target_site is the name of the method that threw, which is this test itself.
        Assert.Equal("Un_error_no_atendido_guarda_una_incidencia", fila("target_site"))
        Assert.Contains("Help_DeskTests", CStr(fila("stack_trace")))
        Assert.False(String.IsNullOrEmpty(CStr(fila("ip"))))
        Assert.Equal(CInt(General.eModulo.HelpDesk), fila("idmodulo"))
        Using imagen = Image.FromStream(New IO.MemoryStream(CType(fila("imagen"), Byte())))
            Assert.Equal(SystemInformation.VirtualScreen.Size, imagen.Size) ' the whole screen
        End Using
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Help_Desk)()
    End Sub

End Class

''' <summary>Checks that the BI, sales-management and help-desk windows share (their code is alike).</summary>
Friend Module PruebaVentanasGerenciales

    ''' <summary>A control of the window (Friend, so not reached late-bound from here).</summary>
    Private Function Miembro(f As Object, nombre As String) As Object
        ' If no property of that name exists, GetProperty returns Nothing and GetValue then
        ' throws, so a misspelled control name fails the test.
        Return f.GetType().GetProperty(nombre, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f)
    End Function

    ''' <summary>A second company and the user's name as the sign-in leaves it, before a window opens.</summary>
    Public Sub PrepararApertura()
        ' Both steps must run before the window opens, because ProbarApertura expects two combo
        ' rows and this user name.
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
    End Sub

    ''' <summary>Title, combo rows, status bar and the company values that the window writes on open.</summary>
    Public Sub ProbarApertura(f As Object, estado As String)
        ' f is typed Object, so Text here and Caption below are resolved by late binding on the
        ' values Miembro returns.
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal({1, 2}, CType(Miembro(f, "cbEmpresa").DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idempresa"))).ToArray())
        ' Each pair is a setting name and the value company 1 must leave in it when the window
        ' opens.
        For Each a In {("idempresa", "1"), ("codigo_empresa", "1"), ("direccion_empresa", "Av. Principal 100"), ("telefono_empresa", "01-4000000"),
                       ("cabecera_reporte_empresa", "EMPRESA PRINCIPAL S.A."), ("ruc_empresa", "20100000001")}
            Assert.Equal(a.Item2, Ajuste(a.Item1))
        Next
        Assert.Equal("USUARIO DE PRUEBA", Miembro(f, "gNombreUsuario").Caption)
        Assert.Equal(estado, Miembro(f, "BarStaticItem1").Caption)
    End Sub

    ''' <summary>The window opened by a user with no group and no company of its own (the full list).</summary>
    Public Sub ComoUsuarioSinGrupos(accion As Action)
        ' Iniciar runs first, then user 99 (no groups, no companies) is set; Finally restores "1"
        ' even if the action fails.
        Iniciar()
        ConfigurationManager.AppSettings.Set("usuario_id", "99")
        Try
            accion()
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", "1")
        End Try
    End Sub

    ''' <summary>Cambio de Clave opens its dialog (closed here once shown); Buscar Actualización opens nothing outside ClickOnce.</summary>
    Public Sub BotonesDeUtilidades(f As Form, cambioClave As BarItem, actualizacion As BarItem)
        Assert.Equal("CambioClave", Dialogo(cambioClave))
        ' Open forms are counted before the update button is clicked; an equal count afterwards
        ' means it opened nothing.
        Dim antes = Application.OpenForms.Count
        actualizacion.PerformClick()
        Assert.Equal(antes, Application.OpenForms.Count)
    End Sub

End Module
