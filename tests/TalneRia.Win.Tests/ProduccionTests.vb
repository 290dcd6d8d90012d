Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

Public Class ProduccionTests

    Private Shared Function Abrir() As Main_Produccion
        Return AbrirDesdeInicio(Of Main_Produccion)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnProduccion)
    End Function

    <Fact>
    Public Sub Abrir_lista_todas_las_empresas_y_muestra_el_usuario_de_la_tabla()
        Segunda_Empresa()
        Ejecutar("DELETE FROM empresa_usuarios WHERE idempresa = 2") ' not the user's: Produccion lists it anyway
        Try
            Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "OTRO NOMBRE"
            Dim f = Abrir()
            Assert.Equal("EMPRESA PRINCIPAL", f.Text)
            Assert.Equal({1, 2}, Empresas(f.cbEmpresa))
            Assert.Equal(1, f.comboEmpresa.EditValue)
            Assert.Equal("ADMINISTRADOR", f.gNombreUsuario.Caption)
            DatosDeEmpresa(f.comboEmpresa)(1)
            Assert.Empty(Alertas())
            Cerrar(f)
        Finally
            Segunda_Empresa()
        End Try
    End Sub

    <Fact>
    Public Sub Los_permisos_de_lectura_ocultan_los_botones()
        SinAcceso(General.ePrograma.OXP_Fases, Definiciones.eTipoAcceso.Leer,
            Sub()
                Dim f = Abrir()
                Dim vistos = Visibles(f.RibbonControl)
                Assert.DoesNotContain(f.btnFase, vistos)
                Assert.Equal(17, vistos.Count) ' every other item linked in the ribbon
                Cerrar(f)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_los_datos()
        Segunda_Empresa() ' before the load: the combo lists it
        Dim f = Abrir()
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnMarcas, "Man_Marca", DatosDeEmpresa(f.comboEmpresa))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla()
        Dim f = Abrir()
        ' One tab per Tag: a second click focuses the open one.
        UnaPestanaPorTag(f, New Dictionary(Of BarItem, String()) From {
            {f.btnOT, {"ProductosProceso", "ProductosProceso"}}, {f.btnFase, {"Man_fase", "mand_fase"}},
            {f.btnResponsables, {"Man_Responsable", "man_responsable"}}, {f.btnOD, {"OrdenDesarrollo", "OrdenDesarrollo"}}})
        UnaPestanaPorClic(f, New Dictionary(Of BarItem, String) From {
            {f.btnPresupuestadoEjecutado, "PresupuestadoEjecutado_Textil"}, {f.btnMarcas, "Man_Marca"}, {f.btnAuditores, "Man_Auditores"},
            {f.btnColeccion, "Man_Colecciones"}, {f.btnHistoricoOP, "Historial_OP"}, {f.btnRptOD, "Orden_Desarrollo_Reporte"},
            {f.btnRptOP, "Ordenes_Produccion"}, {f.btnPatronistas, "Man_Patronistas"}, {f.btnAnalisisODs, "AnalisisOD"}})
        Assert.Equal("CambioClave", Dialogo(f.btnClave))
        Assert.Equal("Reporte_Colecciones", Dialogo(f.btnReporteColecciones))
        Assert.Equal("Caracteristicas", Dialogo(f.btnCaracteristicas))
        Dim antes = f.MdiChildren.Length
        Assert.Equal("", Dialogo(f.btntalleres)) ' empty handler
        Assert.Equal("", Dialogo(f.btnBuscarActualizacion)) ' outside a ClickOnce install, nothing
        Assert.Equal(antes, f.MdiChildren.Length)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_vuelve_a_Main_Inicio_y_repasa_los_permisos()
        Dim f = Abrir()
        SinAcceso(General.ePrograma.OXP_Marcas, Definiciones.eTipoAcceso.Leer,
            Sub()
                Assert.Equal(BarItemVisibility.Always, f.btnMarcas.Visibility)
                CierraConPregunta(f)
                Assert.Equal(BarItemVisibility.Never, f.btnMarcas.Visibility) ' FormClosed runs valida_usuario again
            End Sub)
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Produccion)()
    End Sub

End Class

''' <summary>What the tests of the windows Produccion, Flota, Asistencia and Documento share.</summary>
Friend Module VentanaDeModulo

    ''' <summary>The ids of the companies in the window's combo.</summary>
    Function Empresas(combo As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit) As Integer()
        Return CType(combo.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idempresa"))).ToArray()
    End Function

    ''' <summary>The items shown: linked in a visible group of a visible page, and not hidden.</summary>
    Function Visibles(ribbon As Ribbon.RibbonControl) As List(Of BarItem)
        Return ribbon.Pages.Cast(Of Ribbon.RibbonPage).Where(Function(p) p.Visible).SelectMany(Function(p) p.Groups.Cast(Of Ribbon.RibbonPageGroup)).
            Where(Function(g) g.Visible).SelectMany(Function(g) g.ItemLinks.Cast(Of BarItem)).Where(Function(b) b.Visibility = BarItemVisibility.Always).ToList()
    End Function

    ''' <summary>Checks the company values that Empresa() writes, and the combo's colour, for the company 1 or 2.</summary>
    Function DatosDeEmpresa(combo As BarEditItem) As Action(Of Integer)
        Return Sub(n)
                   Assert.Equal({"Av. Principal 100", "Jr. Dos 200"}(n - 1), Ajuste("direccion_empresa"))
                   Assert.Equal({"01-4000000", "01-2000000"}(n - 1), Ajuste("telefono_empresa"))
                   Assert.Equal({"EMPRESA PRINCIPAL S.A.", "EMPRESA DOS S.A.C."}(n - 1), Ajuste("cabecera_reporte_empresa"))
                   Assert.Equal({"20100000001", "20200000002"}(n - 1), Ajuste("ruc_empresa"))
                   Assert.Equal({Color.White, Color.FromArgb(-65536)}(n - 1), combo.Edit.Appearance.BackColor)
               End Sub
    End Function

    ''' <summary>Each item opens its screen once, as a tab carrying that Tag, however often it is clicked.</summary>
    Sub UnaPestanaPorTag(f As Form, botones As Dictionary(Of BarItem, String()))
        For Each p In botones
            p.Key.PerformClick()
            p.Key.PerformClick()
            Assert.Equal(1, Abiertas(f, p.Value(0)))
            Assert.Equal(p.Value(1), f.MdiChildren.Single(Function(c) c.GetType().Name = p.Value(0)).Tag)
        Next
    End Sub

    ''' <summary>Each item opens its screen as a new tab.</summary>
    Sub UnaPestanaPorClic(f As Form, botones As Dictionary(Of BarItem, String))
        For Each p In botones
            p.Key.PerformClick()
            Assert.Equal(1, Abiertas(f, p.Value))
        Next
    End Sub

    ''' <summary>Clicks the item, closes the modal window it opens and gives back that window's name ("" when none opened).</summary>
    Function Dialogo(boton As BarItem) As String
        Dim nombre = ""
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                If d Is Nothing Then Exit Sub
                reloj.Stop()
                nombre = d.Name
                d.Close()
            End Sub
        reloj.Start()
        boton.PerformClick()
        Bombear()
        reloj.Stop()
        Return nombre
    End Function

    ''' <summary>Takes one access of the user's group away for the length of the action.</summary>
    Sub SinAcceso(programa As General.ePrograma, acceso As Definiciones.eTipoAcceso, accion As Action)
        Ejecutar("DELETE FROM erp_acceso WHERE idgrupo = 1 AND idprograma = @p0 AND idtipoacceso = @p1", CInt(programa), CInt(acceso))
        Try
            accion()
        Finally
            Ejecutar("INSERT INTO erp_acceso (idgrupo, idprograma, idtipoacceso) VALUES (1, @p0, @p1) ON CONFLICT DO NOTHING", CInt(programa), CInt(acceso))
        End Try
    End Sub

End Module
