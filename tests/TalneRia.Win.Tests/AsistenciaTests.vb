Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

Public Class AsistenciaTests

    Private Shared Function Abrir() As Main_Asistencia
        Return AbrirDesdeInicio(Of Main_Asistencia)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnAsistencia)
    End Function

    <Fact>
    Public Sub Abrir_toma_el_nombre_de_la_empresa_por_defecto()
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Using g As New Main_Asistencia
            Assert.Equal("GESTIÓN DE PERSONAS", g.Text)
        End Using
        Dim f = Abrir()
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal(1, f.comboEmpresa.EditValue)
        Assert.Equal("1", Ajuste("idempresa"))
        Assert.Equal("1", Ajuste("codigo_empresa"))
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal(13, Visibles(f.RibbonControl).Count) ' every item linked in the ribbon
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Sin_permiso_de_explorar_el_boton_no_se_ve()
        SinAcceso(General.ePrograma.Division, Definiciones.eTipoAcceso.Explorar,
            Sub()
                Dim f = Abrir()
                Dim vistos = Visibles(f.RibbonControl)
                Assert.DoesNotContain(f.btnDivision, vistos)
                Assert.Equal(12, vistos.Count)
                Cerrar(f)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_los_datos()
        Segunda_Empresa() ' before the load: the combo lists it
        Dim f = Abrir()
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnDivision, "MantenimientoDivision")
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla()
        Dim f = Abrir()
        Dim pestanas As New Dictionary(Of BarItem, String) From {
            {f.btnDivision, "MantenimientoDivision"}, {f.btnGerencia, "MantenimientoGerencia"}, {f.btnArea, "MantenimientoArea"},
            {f.btnCargo, "MantenimientoCargo"}, {f.btnModalidad, "MantenimientoModalidad"}, {f.btnAnalisisAsistencia, "RegAsistencias"},
            {f.btnRepMarcaciones, "AnalisisAsistencia"}, {f.btnDatosComplementarios, "DatosComplementariosTrabajador"},
            {f.btnAsignarHorario, "AsignarHorario"}, {f.btnRegistrarHorario, "RegistrarHorario"}}
        UnaPestanaPorClic(f, pestanas)
        Assert.Equal("RegistroAsistencias", Dialogo(f.btnRegAsistencia))
        Assert.Equal("CambioClave", Dialogo(f.btnCambioClave))
        Assert.Equal("", Dialogo(f.btnActualización)) ' outside a ClickOnce install, nothing
        Assert.Equal(pestanas.Count, f.MdiChildren.Length)
        Assert.Equal(pestanas.Count + 3, Visibles(f.RibbonControl).Count) ' every visible item was clicked
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Asistencia)()
    End Sub

End Class
