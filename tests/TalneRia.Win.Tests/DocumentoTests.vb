Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

''' <summary>
''' The tests open Main_Documento from Main_Inicio and check the ribbon items that the access rows
''' leave visible.
''' </summary>
Public Class DocumentoTests

    Private Shared Function Abrir() As Main_Documento
        Return AbrirDesdeInicio(Of Main_Documento)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnDocumento)
    End Function

    <Fact>
    Public Sub Abrir_toma_el_nombre_de_la_empresa_por_defecto_y_muestra_los_botones_permitidos()
        ' Although a second company is added, the combo's EditValue stays 1, so the window starts
        ' on the first company.
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Dim f = Abrir()
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal(1, f.comboEmpresa.EditValue)
        Assert.Equal("1", Ajuste("idempresa"))
        Assert.Equal("1", Ajuste("codigo_empresa"))
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        ' Reg. Documento starts hidden in the designer: the access shows it.
        Assert.Equal({f.btnRegDocumento, f.btnAlmacen, f.btnZona, f.btnArea, f.btnFila, f.btnUbicacion, f.btnTipo}, Visibles(f.RibbonControl).ToArray())
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Sin_permiso_de_registro_el_boton_no_se_ve()
        ' SinAcceso withdraws the TIPO_REGISTRO access to ZONAS_DOC while the action runs; only
        ' btnZona drops out of the visible list.
        SinAcceso(General.ePrograma.ZONAS_DOC, Definiciones.eTipoAcceso.TIPO_REGISTRO,
            Sub()
                Dim f = Abrir()
                Assert.Equal({f.btnRegDocumento, f.btnAlmacen, f.btnArea, f.btnFila, f.btnUbicacion, f.btnTipo}, Visibles(f.RibbonControl).ToArray())
                Cerrar(f)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_los_datos()
        Segunda_Empresa() ' before the load: the combo lists it
        Dim f = Abrir()
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnAlmacen, "Man_Almacen_Doc")
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla()
        Dim f = Abrir()
        Dim pestanas As New Dictionary(Of BarItem, String) From {
            {f.btnRegDocumento, "RegistroDocumentos"}, {f.btnAlmacen, "Man_Almacen_Doc"}, {f.btnZona, "Man_Zona_Doc"},
            {f.btnArea, "Man_AreaUbicacion_Doc"}, {f.btnFila, "Man_Fila_Doc"}, {f.btnUbicacion, "Man_Ubicacion_Doc"}, {f.btnTipo, "Man_Tipo_Doc"}}
        ' UnaPestanaPorClic clicks each button and checks that a tab of the mapped form type
        ' opens.
        UnaPestanaPorClic(f, pestanas)
        ' The map's keys are compared in order with the visible items, so the map must stay in
        ' ribbon order and list every visible item.
        Assert.Equal(pestanas.Keys, Visibles(f.RibbonControl)) ' every visible item was clicked
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Documento)()
    End Sub

End Class
