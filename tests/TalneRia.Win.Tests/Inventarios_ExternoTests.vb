Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

Public Class Inventarios_ExternoTests

    Private Shared Function Abrir() As Main_Inventarios_Externo
        ' The window is reached by clicking btnInventarios_Externo on Main_Inicio, through the
        ' shared AbrirDesdeInicio helper.
        Return AbrirDesdeInicio(Of Main_Inventarios_Externo)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnInventarios_Externo)
    End Function

    ''' <summary>The items a user can click: visible items of the visible groups of the visible pages.</summary>
    Friend Shared Function Visibles(ribbon As RibbonControl) As List(Of BarItem)
        ' Unlike the Visibles in InventariosTests, any visibility other than Never counts here, so
        ' OnlyInCustomizing items are included, and duplicates are not removed.
        ' Inventarios_obrasTests reuses this function.
        Return ribbon.Pages.Where(Function(p) p.Visible).SelectMany(Function(p) p.Groups.Where(Function(g) g.Visible)).
            SelectMany(Function(g) g.ItemLinks).Where(Function(i) i.Visibility <> BarItemVisibility.Never).ToList()
    End Function

    ''' <summary>The default company as the load leaves it: title, the user's two companies in the combo, its AppSettings.</summary>
    Friend Shared Sub Empresa_principal_cargada(f As Form, empresas As DataTable)
        ' The company checks are shared with Inventarios_obrasTests, so both windows must leave
        ' the same title, company list and company settings after loading.
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal({1, 2}, empresas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idempresa"))).ToArray())
        Assert.Equal("1", Ajuste("codigo_empresa"))
        Assert.Equal("1", Ajuste("idempresa"))
        Assert.Equal("Av. Principal 100", Ajuste("direccion_empresa"))
        Assert.Equal("01-4000000", Ajuste("telefono_empresa"))
        Assert.Equal("EMPRESA PRINCIPAL S.A.", Ajuste("cabecera_reporte_empresa"))
        Assert.Equal("20100000001", Ajuste("ruc_empresa"))
    End Sub

    <Fact>
    Public Sub Abrir_pone_el_nombre_de_la_empresa_y_sus_datos()
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Dim f = Abrir()
        Empresa_principal_cargada(f, f.cbEmpresa.DataSource)
        ' Company 1 leaves Agente_retencion unset. The company-change test sets the flag on
        ' company 2 and expects "S" after switching.
        Assert.Null(Ajuste("Agente_retencion"))
        ' The expected id is the smallest compras_parametros id read from the database, turned
        ' into text for the comparison.
        Assert.Equal(CStr(Escalar("SELECT min(idcompras_parametros) FROM compras_parametros")), Ajuste("pc_idcompras_parametros"))
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        Assert.Equal("INVENTARIOS EXTERNO", f.BarStaticItem1.Caption)
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_en_el_externo_cierra_las_pestanas_y_cambia_los_datos()
        Segunda_Empresa()
        Ejecutar("UPDATE empresas SET flag_agente_retencion = 'S' WHERE idempresa = 2")
        Dim f = Abrir()
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnGuiasRemision, "GuiaRemision",
            Sub(n)
                Assert.Equal({"Av. Principal 100", "Jr. Dos 200"}(n - 1), Ajuste("direccion_empresa"))
                ' n - 1 indexes the pairs: n = 1 expects Nothing and the white colour, while n = 2
                ' expects "S" and Color.FromArgb(-65536).
                Assert.Equal({Nothing, "S"}(n - 1), Ajuste("Agente_retencion"))
                Assert.Equal({Color.White, Color.FromArgb(-65536)}(n - 1), f.comboEmpresa.Edit.Appearance.BackColor)
                If n = 2 Then Assert.Equal("20200000002", Ajuste("ruc_empresa"))
            End Sub)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Las_guias_y_los_botones_de_stock_movimiento_e_impresion_siguen_cada_uno_su_programa()
        Iniciar()
        ' Only the Consulta access rows are removed for each set of programs, and that alone is
        ' expected to hide the set's buttons.
        Dim acceso = CInt(Definiciones.eTipoAcceso.Consulta)
        Dim guias = {CInt(General.ePrograma.VentMGuiaRemision)}
        Dim otros = {CInt(General.ePrograma.ENTRADA_OC), CInt(General.ePrograma.STOCK_X_FECHA), CInt(General.ePrograma.IMPRESION_MASIVA)}
        ' Without one set of rights, only its buttons hide: first the guides', then the others'.
        For Each sin In {guias, otros}
            ' Each pass deletes one set's rows. The Finally block reinserts them for group 1, and
            ' unnest gives one row per program id.
            Ejecutar("DELETE FROM erp_acceso WHERE idprograma = ANY(@p0) AND idtipoacceso = @p1", sin, acceso)
            Try
                Dim f = Abrir()
                Dim deGuias = {f.btnGuiasXTrf, f.btnGuiasRemision, f.btnParteMovInternos}, deOtros = {f.btnEntradaOC, f.btnStockFecha, f.btnImpresionMasiva}
                ' "sin Is guias" compares array references, choosing which of the two button sets
                ' must be Never on this pass.
                Assert.All(deGuias, Sub(b) Assert.Equal(If(sin Is guias, BarItemVisibility.Never, BarItemVisibility.Always), b.Visibility))
                Assert.All(deOtros, Sub(b) Assert.Equal(If(sin Is otros, BarItemVisibility.Never, BarItemVisibility.Always), b.Visibility))
                Cerrar(f)
            Finally
                Ejecutar("INSERT INTO erp_acceso (idgrupo, idprograma, idtipoacceso) SELECT 1, unnest(@p0), @p1 ON CONFLICT DO NOTHING", sin, acceso)
            End Try
        Next
    End Sub

    <Fact>
    Public Sub Cada_boton_abre_su_pantalla_del_modulo_externo()
        Dim f = Abrir()
        ' Each button maps to a predicate on the screen it opens. CType(p, Object) reads members
        ' such as Idmodulo and flag_impreso by late binding. Idmodulo is expected to be 5008 for
        ' this module.
        Dim pantallas As New Dictionary(Of BarItem, Func(Of Form, Boolean)) From {
            {f.btnParteMovInternos, Function(p) TypeOf p Is Mantenimientos.Win.ParteMovInternos AndAlso CType(p, Object).Idmodulo = 5008 AndAlso Not CType(p, Object).BotonOC},
            {f.btnGuiasRemision, Function(p) TypeOf p Is Mantenimientos.Win.GuiaRemision AndAlso CType(p, Object).Idmodulo = 5008 AndAlso Not CType(p, Object).flag_impreso},
            {f.btnEntradaOC, Function(p) TypeOf p Is Mantenimientos.Win.ProductosOC AndAlso CType(p, Object).Idmodulo = 5008},
            {f.btnRecepcionDespacho, Function(p) TypeOf p Is Mantenimientos.Win.RecepcionDespachos AndAlso CType(p, Object).Idmodulo = 5008},
            {f.btnGuiasXTrf, Function(p) TypeOf p Is Mantenimientos.Win.GuiasXTrf},
            {f.btnStockFecha, Function(p) TypeOf p Is Mantenimientos.Win.StockFecha},
            {f.btnImpresionMasiva, Function(p) TypeOf p Is Mantenimientos.Win.GuiaRemision AndAlso CType(p, Object).flag_impreso AndAlso
                                      CType(p, Object).Idmodulo = 5008 AndAlso p.Text = "Guias Pendientes Impresión" AndAlso p.Tag = "Guias Pendientes Impresión"}}
        ' The clickable items must be exactly these seven buttons. Both sides are ordered by name
        ' so that ribbon order does not matter.
        Assert.Equal(pantallas.Keys.OrderBy(Function(b) b.Name), Visibles(f.RibbonControl).OrderBy(Function(b) b.Name))
        For Each p In pantallas
            Dim antes = f.MdiChildren.ToList()
            p.Key.PerformClick()
            ' Only MDI children added by this click are checked, and there must be exactly one,
            ' visible and matching the predicate.
            Dim nuevas = f.MdiChildren.Except(antes).ToList()
            Assert.True(nuevas.Count = 1 AndAlso nuevas(0).Visible AndAlso p.Value(nuevas(0)), p.Key.Name)
        Next
        ' Modelos (no group links it) keeps one tab, found by its Tag.
        f.btnModelos.PerformClick()
        f.btnModelos.PerformClick()
        ' Abiertas counts the open tabs for the ModelosVehiculos key after two clicks, and the
        ' count must be one.
        Assert.Equal(1, Abiertas(f, "ModelosVehiculos"))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio_desde_externo()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_el_externo_avisa_y_queda()
        SinBaseDeDatosAvisa(Of Main_Inventarios_Externo)()
    End Sub

End Class
