Imports System.Configuration
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

''' <summary>
''' Tests of Main_BusinessIntelligence; each test opens the window through the start window's button
''' and closes it with Cerrar at the end.
''' </summary>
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

    ''' <summary>The nine books, the company parameters and the module menu, as BI and Gerencial_Ventas load them.</summary>
    Friend Shared Sub ProbarLibrosParametrosYModulos(menu As Ribbon.ApplicationMenu)
        ' Each book name is looked up in libro_contable, and its codigo_libro must equal what
        ' Ajuste returns for that book's key, so a renamed book or a changed key fails here.
        For Each l In Libros
            Assert.Equal(CStr(Escalar("SELECT codigo_libro FROM libro_contable WHERE libro = @p0", l.Value)), Ajuste(l.Key))
        Next
        ' Under the default Publica credential the automatic entry for voided documents stays off;
        ' the PRUEBAS test below expects "S" instead.
        Assert.Equal("N", Ajuste("flag_asiento_auto_anulado"))
        ' These three flags are read from company 1's commercial parameters rather than fixed in
        ' the test, so the check follows whatever the seed holds.
        For Each clave In {"flag_tiene_pos", "flag_tiene_ticket", "flag_numerador_caja"}
            Assert.Equal(CStr(Escalar("SELECT " & clave & " FROM sys_parametros_comercial WHERE idempresa = 1")), Ajuste(clave))
        Next
        ' The captions are compared as an ordered array, so a module that is added, removed or
        ' moved in the menu fails the test.
        Assert.Equal(Modulos, menu.ItemLinks.Cast(Of BarItem).Select(Function(b) b.Caption).ToArray())
    End Sub

    ''' <summary>Opened from Main_Inicio as the program does, with the session credential given.</summary>
    Private Shared Function Abrir(Optional credencial As General.eCredencial = General.eCredencial.Publica) As Main_BusinessIntelligence
        ' The credential goes to Iniciar before the start window is shown, so it is already set
        ' when the BI window loads.
        Iniciar(credencial)
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.Show()
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnBusinessIntelligence.PerformClick()
        Bombear()
        ' Last takes the newest instance when more than one Main_BusinessIntelligence is in
        ' OpenForms.
        Return Application.OpenForms.OfType(Of Main_BusinessIntelligence).Last()
    End Function

    <Fact>
    Public Sub Abrir_carga_empresa_libros_parametros_y_menu_de_modulos()
        PrepararApertura()
        Dim f = Abrir()
        ProbarApertura(f, "GERENCIAL VENTAS")
        ProbarLibrosParametrosYModulos(f.ApplicationMenu1)
        ' The first menu link must be the designer item named btn1.
        Assert.Equal("btn1", f.ApplicationMenu1.ItemLinks(0).Name)
        ' With the default user's permissions these four buttons are shown; the no-permission test
        ' expects Never for the same four.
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
        ' The whole body, closing included, runs inside the callback, so the window opens and
        ' closes under that user.
        ComoUsuarioSinGrupos(
            Sub()
            Dim f = Abrir()
            Assert.True({f.btnDMVentas, f.btnDMMovimientos, f.btnProfundidad, f.btnDMClientes}.All(Function(b) b.Visibility = BarItemVisibility.Never))
            Assert.False(f.rpRRHH.Visible)
            ' These four stay visible even without permissions, so their visibility does not
            ' depend on access rows.
            Assert.True({f.btnProfundidadGrilla, f.btnDMVentasTxD, f.btnDMActualizar, f.btnCambioClave}.All(Function(b) b.Visibility = BarItemVisibility.Always))
            ' A user without groups gets no modules at all in the application menu.
            Assert.Empty(f.ApplicationMenu1.ItemLinks)
            Cerrar(f)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_la_empresa()
        Segunda_Empresa()
        Dim f = Abrir()
        ' The callback gets the company number n, 1 or 2, and picks the expected address from a
        ' zero-based array with n - 1: n = 2 takes the second entry.
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnDMVentas, "DMVentas", Sub(n) Assert.Equal({"Av. Principal 100", "Jr. Dos 200"}(n - 1), Ajuste("direccion_empresa")))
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
            ' The second click is what tells opening a fresh screen apart from bringing an open
            ' one forward.
            p.Key.PerformClick()
            p.Key.PerformClick()
            Assert.Equal(2, Abiertas(f, p.Value)) ' a new tab on every click
        Next
        ' The password-change and update buttons are left out of the tab map and checked by
        ' BotonesDeUtilidades instead.
        BotonesDeUtilidades(f, f.btnCambioClave, f.btnActualización)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        ' The same generic check runs for each main window type, here Main_BusinessIntelligence.
        SinBaseDeDatosAvisa(Of Main_BusinessIntelligence)()
    End Sub

End Class
