Imports System.Configuration
Imports DevExpress.XtraBars
Imports Mantenimientos.Win
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

''' <summary>
''' Each test drives Main_Operaciones the way a user reaches it, through Main_Inicio's button. It
''' then checks what the window loaded and which ribbon items it shows, and that each item opens its
''' screen.
''' </summary>
Public Class OperacionesTests

    ''' <summary>Main_Operaciones opened from Main_Inicio, as the program does.</summary>
    Private Shared Function Abrir() As Main_Operaciones
        Return AbrirDesdeInicio(Of Main_Operaciones)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnOperaciones)
    End Function

    ''' <summary>The items the user sees: those of the visible groups of the visible pages that are not hidden.</summary>
    Private Shared Function Visibles(f As Main_Operaciones) As List(Of BarItem)
        ' An item counts only when its page and its group are both visible and the item itself is
        ' not set to Never. An item with Visibility Always that sits in a hidden group is
        ' therefore left out, and so is an item linked in no group at all (see btnClienes below).
        Return f.RibbonControl.Pages.Cast(Of Ribbon.RibbonPage).Where(Function(p) p.Visible).
            SelectMany(Function(p) p.Groups.Cast(Of Ribbon.RibbonPageGroup)).Where(Function(g) g.Visible).
            SelectMany(Function(g) g.ItemLinks.Cast(Of BarItem)).Where(Function(i) i.Visibility <> BarItemVisibility.Never).ToList()
    End Function

    ''' <summary>Closes the modal window so titled once it shows (a dialog with no buttons of its own).</summary>
    Private Shared Sub CerrarModal(titulo As String)
        ' The click that shows the dialog does not return until the dialog closes, so the closing
        ' has to come from ticks armed before the click. Polling every 100 ms keeps going until a
        ' visible window with exactly that title exists.
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                Dim v = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.Text = titulo)
                If v Is Nothing Then Exit Sub
                ' The timer stops before Close, so a later tick never acts on the same window a
                ' second time. If no such window ever shows, the timer keeps ticking.
                reloj.Stop()
                v.Close()
            End Sub
        reloj.Start()
    End Sub

    <Fact>
    Public Sub Abrir_carga_la_empresa_el_igv_y_los_parametros()
        Dim f = Abrir()
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal(BarItemVisibility.Always, f.btnIncidentes.Visibility)
        Assert.Equal("1", Ajuste("idempresa"))
        Assert.Equal("1", Ajuste("codigo_empresa"))
        Assert.Equal("Av. Principal 100", Ajuste("direccion_empresa"))
        Assert.Equal("01-4000000", Ajuste("telefono_empresa"))
        Assert.Equal("EMPRESA PRINCIPAL S.A.", Ajuste("cabecera_reporte_empresa"))
        Assert.Equal("20100000001", Ajuste("ruc_empresa"))
        ' The stored igv may use a comma as the decimal separator. Replacing it lets the invariant
        ' parse accept either form, so "18,00" becomes "18.00", which is 18.
        Assert.Equal(18D, Decimal.Parse(Ajuste("igv").Replace(",", "."), Globalization.CultureInfo.InvariantCulture))
        For Each clave In {"flag_tiene_pos", "flag_tiene_ticket", "flag_numerador_caja"}
            ' Each flag is compared with its own column in the company 1 row, so the expected
            ' value comes from the database instead of being written into the test.
            Assert.Equal(Escalar("SELECT " & clave & " FROM sys_parametros_comercial WHERE idempresa = 1"), Ajuste(clave))
        Next
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Sin_permiso_de_Incidentes_el_boton_se_oculta()
        Iniciar()
        ' The delete has no group filter, while the restore in Finally puts the row back only for
        ' group 1. ON CONFLICT DO NOTHING keeps the restore from failing if the row is already
        ' there.
        Ejecutar("DELETE FROM erp_acceso WHERE idprograma = @p0 AND idtipoacceso = @p1", CInt(General.ePrograma.Incidentes), CInt(Definiciones.eTipoAcceso.Consulta))
        Try
            Dim f = Abrir()
            Assert.Equal(BarItemVisibility.Never, f.btnIncidentes.Visibility)
            ' Both the property and the computed visible set are checked, so the button must drop
            ' out of what the user sees as well as report Never.
            Assert.DoesNotContain(f.btnIncidentes, Visibles(f))
            Cerrar(f)
        Finally
            Ejecutar("INSERT INTO erp_acceso (idgrupo, idprograma, idtipoacceso) VALUES (1, @p0, @p1) ON CONFLICT DO NOTHING", CInt(General.ePrograma.Incidentes), CInt(Definiciones.eTipoAcceso.Consulta))
        End Try
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_los_datos()
        Iniciar()
        Segunda_Empresa()
        Dim f = Abrir()
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnTipoIncidencias, "Man_Incidentes",
            Sub(n)
                ' n is 1 or 2, and index n - 1 picks the expected address: for example, n = 2
                ' expects "Jr. Dos 200".
                Assert.Equal({"Av. Principal 100", "Jr. Dos 200"}(n - 1), Ajuste("direccion_empresa"))
                If n = 2 Then Assert.Equal("20200000002", Ajuste("ruc_empresa"))
            End Sub)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_visible_abre_su_pantalla()
        Dim f = Abrir()
        Dim pestanas As New Dictionary(Of BarItem, String) From {
            {f.btnIncidentes, "Man_Incidente_Ticket"}, {f.btnReporteGastos, "AnalisisGastos"}, {f.btnTipoIncidencias, "Man_Incidentes"},
            {f.btnTipoLocalizacion, "Man_Tipo_Localizacion"}, {f.btnLocalizacion, "Man_Localizacion"}, {f.btnConceptosGastos, "Man_Conceptos_Gastos"}}
        ' The visible set must be exactly the six tab buttons plus btnParametros. Both sides are
        ' sorted by Name, so ordering differences do not matter.
        Assert.Equal(pestanas.Keys.Concat({f.btnParametros}).OrderBy(Function(i) i.Name), Visibles(f).OrderBy(Function(i) i.Name))
        For Each p In pestanas
            p.Key.PerformClick()
            Assert.Equal(1, Abiertas(f, p.Value))
        Next
        f.btnReporteGastos.PerformClick() ' the open report gets the focus
        ' The second click on the report must not add another AnalisisGastos tab; the count stays
        ' at 1.
        Assert.Equal(1, Abiertas(f, "AnalisisGastos"))
        Dim ticket = f.MdiChildren.OfType(Of Man_Incidente_Ticket).Single()
        Assert.Equal("1", ticket.From_Operaciones_Documento)
        Assert.Equal(5004, ticket.Idmodulo)
        Assert.Equal(5004, f.MdiChildren.OfType(Of Man_Conceptos_Gastos).Single().Idmodulo)

        ' The window count is taken before the modal opens, and CerrarModal is armed before the
        ' click because PerformClick blocks. An equal count afterwards shows the dialog closed and
        ' left nothing behind.
        Dim ventanas = Application.OpenForms.Count
        CerrarModal("Man_ParametrosEdit")
        f.btnParametros.PerformClick() ' modal: returns once the dialog closes
        Assert.Equal(ventanas, Application.OpenForms.Count)
        Assert.Empty(f.MdiChildren.OfType(Of Man_ParametrosEdit))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Un_boton_fuera_de_los_grupos_abre_su_pantalla()
        Dim f = Abrir()
        ' btnClienes is linked in no visible group, yet its click handler still opens Clientes
        ' with the Ventas module.
        Assert.DoesNotContain(f.btnClienes, Visibles(f))
        f.btnClienes.PerformClick()
        Assert.Equal(1, Abiertas(f, "Clientes"))
        Assert.Equal(CInt(General.eModulo.Ventas), f.MdiChildren.OfType(Of Clientes).Single().Idmodulo)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Operaciones)()
    End Sub

End Class
