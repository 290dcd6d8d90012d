Imports System.Configuration
Imports DevExpress.XtraBars
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

''' <summary>
''' Tests of Main_Compras; the Friend helpers at the end of the class can also be called by other
''' test classes.
''' </summary>
Public Class ComprasTests

    ''' <summary>Main_Compras opened from Main_Inicio, as the program does.</summary>
    Private Shared Function Abrir() As Main_Compras
        Return AbrirDesdeInicio(Of Main_Compras)(Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.btnCompras)
    End Function

    ''' <summary>The inventory parameters of the second company: its period lock.</summary>
    Private Shared Sub Parametros_Segunda_Empresa()
        Segunda_Empresa()
        ' Company 2 is made a retention agent, which the company-switch test reads back as
        ' Agente_retencion "S".
        Ejecutar("UPDATE empresas SET flag_agente_retencion = 'S' WHERE idempresa = 2")
        ' The insert runs only when company 2 has no inventory parameters, so repeated calls keep
        ' a single row, and its values are what Bloqueo must return after switching.
        Ejecutar("INSERT INTO inventarios_parametros (idempresa, flag_bloquear_periodo, fecha_bloqueo_periodo, flag_bloquear_periodo_mescurso, dia_bloqueo_periodo_mescurso) " &
                 "SELECT 2, 'S', '2026-03-31', 'S', 5 WHERE NOT EXISTS (SELECT 1 FROM inventarios_parametros WHERE idempresa = 2)")
    End Sub

    ''' <summary>The period-lock settings, as Compras writes them.</summary>
    Private Shared Function Bloqueo() As String()
        ' The values come back in the order lock flag, lock date as yyyy-MM-dd, current-month flag
        ' and day; CDate throws if the date setting cannot be read as a date.
        Return {Ajuste("flag_bloquear_periodo"), CDate(Ajuste("fecha_bloqueo_periodo")).ToString("yyyy-MM-dd"), Ajuste("flag_bloqueo_periodo_dia"), Ajuste("dia_bloqueo")}
    End Function

    <Fact>
    Public Sub Abrir_carga_la_empresa_y_el_bloqueo_de_periodo()
        Segunda_Empresa()
        Global.TalneRia.Win.My.MySettings.Default.usuario_nombre = "USUARIO DE PRUEBA"
        Dim f = Abrir()
        Assert.Equal("EMPRESA PRINCIPAL", f.Text)
        Assert.Equal({1, 2}, CType(f.cbEmpresa.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idempresa"))).ToArray())
        Assert.Equal({"1", "1", "Av. Principal 100", "01-4000000", "EMPRESA PRINCIPAL S.A.", "20100000001"},
                     {Ajuste("idempresa"), Ajuste("codigo_empresa"), Ajuste("direccion_empresa"), Ajuste("telefono_empresa"), Ajuste("cabecera_reporte_empresa"), Ajuste("ruc_empresa")})
        ' The expected lock is read from company 1's row, with coalesce filling a null date and
        ' the day cast to text, so each column lines up with Bloqueo's strings; Rows(0) throws if
        ' the row is missing.
        Dim fila = Consultar("SELECT flag_bloquear_periodo, coalesce(to_char(fecha_bloqueo_periodo, 'YYYY-MM-DD'), '0001-01-01'), flag_bloquear_periodo_mescurso, dia_bloqueo_periodo_mescurso::text FROM inventarios_parametros WHERE idempresa = 1").Rows(0)
        Assert.Equal(fila.ItemArray.Select(Function(v) CStr(v)).ToArray(), Bloqueo())
        Assert.Equal("USUARIO DE PRUEBA", f.gNombreUsuario.Caption)
        ' Company 1 shows a white combo background, and after the switch the test below expects a
        ' different color for company 2.
        Assert.Equal(Color.White, f.comboEmpresa.Edit.Appearance.BackColor)
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Los_permisos_ocultan_botones_y_grupos()
        Iniciar()
        ' The Acceso rows of both solicitation programs are deleted to remove access, and Finally
        ' reinserts them for group 1, skipping any that already exist.
        Dim programas = {General.ePrograma.TRAN_SOLICITUD, General.ePrograma.TRAN_SOLICITUD_USUARIO}
        For Each p In programas
            Ejecutar("DELETE FROM erp_acceso WHERE idprograma = @p0 AND idtipoacceso = @p1", CInt(p), CInt(Definiciones.eTipoAcceso.Acceso))
        Next
        Try
            Dim f = Abrir()
            Assert.Equal(BarItemVisibility.Never, f.btnSolicitud.Visibility)
            Assert.Equal(BarItemVisibility.Never, f.btnSolicitudesUsuario.Visibility)
            ' With both of its buttons hidden, the whole solicitation group is hidden, while the
            ' Otros group stays visible.
            Assert.False(f.rpgSolicitud.Visible)
            Assert.Equal(BarItemVisibility.Always, f.btnStockMRP.Visibility)
            Assert.True(f.rpgOtros.Visible)
            Assert.Equal(BarItemVisibility.Never, f.btnAnalisisPPTO.Visibility) ' hidden for every user
            Cerrar(f)
        Finally
            For Each p In programas
                Ejecutar("INSERT INTO erp_acceso (idgrupo, idprograma, idtipoacceso) VALUES (1, @p0, @p1) ON CONFLICT DO NOTHING", CInt(p), CInt(Definiciones.eTipoAcceso.Acceso))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Cambiar_de_empresa_cierra_las_pestanas_y_cambia_los_datos()
        Parametros_Segunda_Empresa()
        Dim f = Abrir()
        ' The callback runs once per company: n = 1 checks white and no lock, and n = 2 checks the
        ' RUC, the retention flag and the lock seeded above.
        CambiaDeEmpresa(f, f.comboEmpresa, f.btnAlmacen, "Man_Almacen",
            Sub(n)
                Assert.Equal({"Av. Principal 100", "Jr. Dos 200"}(n - 1), Ajuste("direccion_empresa"))
                Assert.Equal({Color.White, Color.FromArgb(-65536)}(n - 1), f.comboEmpresa.Edit.Appearance.BackColor)
                If n = 1 Then
                    Assert.Equal("N", Ajuste("flag_bloquear_periodo"))
                Else
                    Assert.Equal({"20200000002", "S"}, {Ajuste("ruc_empresa"), Ajuste("Agente_retencion")})
                    Assert.Equal({"S", "2026-03-31", "S", "5"}, Bloqueo())
                End If
            End Sub)
        Assert.Empty(Alertas())
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Una_empresa_sin_parametros_de_inventario_avisa()
        Segunda_Empresa()
        ' Company 2's inventory parameters are removed so that switching to it meets the
        ' missing-parameters case.
        Ejecutar("DELETE FROM inventarios_parametros WHERE idempresa = 2")
        Dim f = Abrir()
        f.comboEmpresa.EditValue = 2
        Bombear()
        Assert.Equal("EMPRESA DOS", f.Text)
        ' The switch still happens, an alert asks the user to call support, and the window stays
        ' open.
        Assert.Contains("Comuniquese con el Departamento de Soporte Tecnico del Sistema", Alertas())
        Assert.True(f.Visible)
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cada_boton_visible_abre_su_pantalla()
        Dim f = Abrir()
        ' Button -> "Screen Property=value ...": the screen opens as a tab with those values.
        Dim pestanas As New Dictionary(Of BarItem, String) From {
            {f.btnSolicitudesUsuario, "Solicitudes Filtrar_usuario=True Tag=SolicitudesPorUsuario Idmodulo=22"},
            {f.btnSolicitud, "Solicitudes Filtrar_usuario=False Idmodulo=22"},
            {f.btnAprobacionSolicitud, "bandejaAprobacionSC"}, {f.btnStockMRP, "StockMRP"},
            {f.btnRecepcionarSolicitud, "SolicitudesRecepcion"}, {f.btnProforma, "Tran_Proforma"},
            {f.btnTranCompraDirecta, "CompraDirecta"},
            {f.btnOrdenCompra, "Tran_Orden_Compra Filtrar_usuario=False"},
            {f.btnOrdenCompraUsuario, "*Tran_Orden_Compra Filtrar_usuario=True"},
            {f.btnImportaciones, "Importaciones"}, {f.btnPackingList, "PackingList"},
            {f.btnAprobacionPPTO, "bandejaAprobacionPPTO"}, {f.btnAprobaciones, "bandejaAprobacionOC"},
            {f.btnAprobacionMultiple, "bandejaAprobacionMultipleOC"}, {f.btnAprobacionMultipleCorp, "bandejaAprobacionMultipleOCCorporativa"},
            {f.btnBandejaAcuerdos, "bandejaAprobacionAC"}, {f.btnDesaprobacionOC, "BandejaDesaprobacionOC"},
            {f.btnAcuerdos, "TranAcuerdoProveedor"},
            {f.btnHistorialPrecios, "HistorialPrecios"}, {f.btntendencianPrecios, "TendenciaPrecios"},
            {f.btnAnalisisCompra, "AnalisisCompra"}, {f.btnRankingProveedores, "RankingProveedor"},
            {f.btnRankingProductos, "RankingProductos"}, {f.btnABC, "ABCCompras"}, {f.btnSeguimiento, "SeguimientoSC"},
            {f.btnComprasPorFamilia, "ComprasPorFamilia"}, {f.btnProcesamientoSCOC, "ProcesamientoSCOC"},
            {f.btnAnalisiDistribucionOC, "AnalisisDistribucionPorOC"}, {f.btnAnalisisDistribucion, "AnalisisDistribucionOC"},
            {f.btnProveedorCuentaBanco, "ProveedorVsCuentaBanco"}, {f.btnImportacionesCerradas, "ReporteImportaciones"},
            {f.btnDetalleImportaciones, "ReporteImportacionesGeneral"},
            {f.btnProveedor, "Man_Proveedor Idmodulo=22"}, {f.btnGruposAprobaciones, "aprobaciones"},
            {f.btnGrupoAprobadores, "GrupoAprobadores"}, {f.btnAlmacen, "Man_Almacen Idmodulo=22"},
            {f.btnMovimiento, "Man_Almacen_Movimiento Idmodulo=22"},
            {f.btnProducto, "Man_Producto ManProductos=True Idmodulo=22"}, {f.btnFamiliaProductos, "Man_Familia Idmodulo=22"},
            {f.btnFamiliaCuentaContable, "FamiliaCuentas"}, {f.btnMarca, "Man_Marca Idmodulo=22"},
            {f.btnUnidadMedida, "Man_Unidad_Medida Idmodulo=22"}, {f.btnAreasTrabajo, "Man_Area_Trabajo Idmodulo=22"},
            {f.btnFormasPago, "ManFormaPago"}, {f.btnLugarEntrega, "LugarEntrega"}, {f.btnFirmas, "Firmas Idmodulo=22"},
            {f.btnTipoCambio, "TipoCambio"}, {f.btnConceptosImportacion, "ConceptosImportaciones"},
            {f.btnCriteriosExportacion, "CriteriosExterior"}, {f.btnTipoEmbarque, "TipoEmbarque"}, {f.btnPuerto, "Puerto"},
            {f.btnFactorImportacionProveedor, "FactorImportacionProveedor"}}
        ' These buttons show a separate modal screen, read by Dialogo, instead of a tab.
        Dim dialogos As New Dictionary(Of BarItem, String) From {
            {f.btnParametros, "ParametrosComprasEdit"}, {f.btnResumenCompras, "ResumenCompras"}, {f.btnCambioClave, "CambioClave"}}
        Dim nada = {f.btnBA, f.btnActualizacion} ' no handler; Buscar Actualización is inert outside a ClickOnce install
        ' The three lists together must equal the visible items exactly, sorted by name, so a new
        ' visible button with no expectation fails.
        Assert.Equal(pestanas.Keys.Concat(dialogos.Keys).Concat(nada).Select(Function(b) b.Name).OrderBy(Function(n) n), Visibles(f).Select(Function(b) b.Name).OrderBy(Function(n) n))

        ' Order matters: btnOrdenCompraUsuario comes after btnOrdenCompra, so its click finds that
        ' tab already open, which is why its expectation starts with '*'.
        For Each p In pestanas
            ' Pestana returns a string in the same format as the expectation, so one equality
            ' checks the type and every listed value.
            Assert.Equal(p.Value, Pestana(f, p.Key, p.Value))
        Next
        Assert.Equal(1, Abiertas(f, "Tran_Orden_Compra")) ' one shared screen: the last click's flag
        For Each d In dialogos
            Assert.Equal(d.Value, Dialogo(d.Key))
        Next
        ' Visible forms are counted before and after clicking the inert buttons, and the two
        ' counts must be the same.
        Dim antes = Application.OpenForms.Cast(Of Form).Count(Function(x) x.Visible)
        For Each b In nada
            b.PerformClick()
        Next
        Assert.Equal(antes, Application.OpenForms.Cast(Of Form).Count(Function(x) x.Visible))
        Cerrar(f)
    End Sub

    <Fact>
    Public Sub Cerrar_pregunta_y_vuelve_a_Main_Inicio()
        CierraConPregunta(Abrir())
    End Sub

    <Fact>
    Public Sub Sin_base_de_datos_avisa_y_la_ventana_queda()
        SinBaseDeDatosAvisa(Of Main_Compras)()
    End Sub

    ' ---- helpers of this file ----

    Private Shared Function Consultar(sql As String) As DataTable
        Return SoluPos.BusinessLogic.BaseDatos.Consultar(sql)
    End Function

    ''' <summary>The items a user sees: visible items of the visible groups of the visible pages.</summary>
    Friend Shared Function Visibles(f As DevExpress.XtraBars.Ribbon.RibbonForm) As IEnumerable(Of BarItem)
        ' Only BarItemVisibility.Always counts here, while the Comercial test accepts anything
        ' other than Never.
        Return f.Ribbon.Pages.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPage).Where(Function(p) p.Visible).
            SelectMany(Function(p) p.Groups.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPageGroup)).Where(Function(g) g.Visible).
            SelectMany(Function(g) g.ItemLinks.Cast(Of BarItem)).Where(Function(b) b.Visibility = BarItemVisibility.Always).ToList()
    End Function

    ''' <summary>
    ''' Clicks the item and describes the tab it opened as "Type Property=value ...", with the
    ''' properties the expectation names (spaces as "_"); "*Type" when it brought back an open tab.
    ''' </summary>
    Friend Shared Function Pestana(f As Form, boton As BarItem, esperado As String) As String
        ' The children before the click let Except isolate the tab the click created.
        Dim antes = f.MdiChildren
        boton.PerformClick()
        Dim partes = esperado.Split(" "c)
        Dim nuevas = f.MdiChildren.Except(antes).ToList()
        ' With one new child, that child is the tab; otherwise the code takes an open child whose
        ' type name with '*' in front equals the first part, so a plain expectation with no new
        ' child finds nothing and gives "no tab".
        Dim hija = If(nuevas.Count = 1, nuevas(0), f.MdiChildren.FirstOrDefault(Function(c) "*" & c.GetType().Name = partes(0)))
        If hija Is Nothing OrElse Not hija.Visible OrElse hija.MdiParent IsNot f Then Return boton.Name & ": no tab"
        ' Property names come from the expectation, and spaces in values become '_' so the result
        ' splits like the expectation; "Solicitudes Filtrar_usuario=True Idmodulo=22" reads
        ' Filtrar_usuario and Idmodulo from the tab.
        Return If(nuevas.Count = 1, "", "*") & String.Join(" ", {hija.GetType().Name}.Concat(
            partes.Skip(1).Select(Function(v) v.Split("="c)(0)).Select(Function(n) n & "=" & CStr(CallByName(hija, n, CallType.Get)).Replace(" ", "_"))))
    End Function

    ''' <summary>Clicks the item and closes the modal screen it shows; the screen's type.</summary>
    Friend Shared Function Dialogo(boton As BarItem) As String
        Dim visto As String = Nothing
        ' The timer starts before the click because a modal screen would keep PerformClick from
        ' returning; the Tick handler stops itself and closes the screen.
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                Dim v = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                If v Is Nothing Then Exit Sub
                reloj.Stop()
                visto = v.GetType().Name
                v.Close()
            End Sub
        reloj.Start()
        boton.PerformClick()
        ' If no modal screen appeared, visto stays Nothing and the caller's comparison fails.
        reloj.Dispose()
        Return visto
    End Function

End Class
