' Main MDI window for the external inventory module, built on DevExpress bars. On load it picks
' the user's company, writes that company's ids into the process-wide AppSettings, and then runs
' Inicio to set the version caption, reload purchase parameters and hide menu buttons the user may
' not consult. Changing the company combo closes every open child window and rewrites the same
' settings. Most buttons open a child form through Util.launchRibbon, and several first set its
' module id to 5008. Closing asks for confirmation and shows Main_Inicio again.
Imports DevExpress.XtraBars
Public Class Main_Inventarios_Externo
    ''' <summary>
    ''' Company rows for the combo. They are filled once in Main_Load and reused by the change
    ''' handler to look up a name and id by EditValue.
    ''' </summary>
    Dim TB_Empresa As New DataTable
    ''' <summary>
    ''' This runs only when Main_FormClosing did not cancel, that is, after the user answered Yes.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main_Inicio.Show()
    End Sub

    Sub New()
        ' The skin assembly is registered and form skins are enabled before InitializeComponent,
        ' so the Office skins exist when the designer-built controls are created.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Called from both Inicio and Empresa, so purchase parameters are reloaded at start-up and
    ''' after each company switch. The edit form is only constructed to run actualizaParametros and
    ''' is never shown.
    ''' </summary>
    Public Sub parametros()
        'Parametros Compras
        Dim ParametrosCompras As New Mantenimientos.Win.ParametrosComprasEdit()
        ParametrosCompras.actualizaParametros()
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            Dim Version As FileVersionInfo

            Version = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
            gNombreUsuario.Caption = My.Settings.usuario_nombre
            My.Application.ChangeCulture("es-PE")


            ' The companies come from the usuario_id app setting. If that user has no rows, the
            ' unfiltered company list is used instead.
            TB_Empresa = SoluPos.BusinessLogic.UsuarioBL.empresaPorUsuarios(Configuration.ConfigurationManager.AppSettings("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = SoluPos.BusinessLogic.Empresa_BL.Lista_CB("")
            End If
            cbEmpresa.DataSource = TB_Empresa
            ' With the combo disabled, the EditValueChanged events fired by the assignments below
            ' fail the Enabled test in the handler. They therefore take the Empresa branch, which
            ' loads address, RUC and colour for each id set.
            comboEmpresa.Enabled = False

            Dim EmpresaPorDefecto() As DataRow = TB_Empresa.Select("flag_default='S'")
            If EmpresaPorDefecto.Length > 0 Then
                comboEmpresa.EditValue = EmpresaPorDefecto(0)("idempresa")
            Else
                ' With no row flagged 'S', each pass overwrites EditValue, so the last row's
                ' idempresa is left selected. An empty table leaves EditValue unchanged.
                For Each itmrow As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = itmrow("idempresa")
                Next
            End If
            comboEmpresa.Enabled = True
            Dim parametro As String
            ' The id is quoted inside the filter. For example, EditValue 5 gives "idempresa='5'".
            parametro = "idempresa='" & comboEmpresa.EditValue & "'"
            Dim Buscar() As DataRow = TB_Empresa.Select(parametro)
            Dim itmrow2 As DataRow
            ' Zero matches leave the caption and settings as they were. If there are several
            ' matches, the last one wins. Both keys receive the same id.
            For Each itmrow2 In Buscar
                Me.Text = itmrow2("empresa")
                Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", itmrow2("idempresa"))
                Configuration.ConfigurationManager.AppSettings.Set("idempresa", itmrow2("idempresa"))
            Next

            Inicio()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Any change of company first closes and disposes all MDI children, so no open window keeps
    ''' working with the previous company's settings.
    ''' </summary>
    Private Sub comboEmpresa_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged
        Try
            Dim auxFormulario As Form
            For Each auxFormulario In MdiChildren
                auxFormulario.Close()
                auxFormulario.Dispose()
            Next


            ' A cleared or non-numeric value skips the lookup, so only the children are closed.
            If IsNumeric(comboEmpresa.EditValue) Then
                Dim parametro As String
                parametro = "idempresa='" & comboEmpresa.EditValue & "'"
                Dim Buscar() As DataRow = TB_Empresa.Select(parametro)
                Dim itmrow2 As DataRow
                For Each itmrow2 In Buscar
                    Me.Text = itmrow2("empresa")
                    Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", itmrow2("idempresa"))
                    Configuration.ConfigurationManager.AppSettings.Set("idempresa", itmrow2("idempresa"))
                Next

                ' Only Inicio also refreshes the version caption and button visibility. Empresa
                ' instead loads the company details and colour.
                If comboEmpresa.Enabled = True And Me.IsInitializing Then
                    Inicio()
                Else
                    Empresa()
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Each button is shown only if UsuarioBL.EsAccesible grants Consulta access to its program.
    ''' btnGuiasXTrf, btnGuiasRemision and btnParteMovInternos all depend on the same
    ''' VentMGuiaRemision check.
    ''' </summary>
    Public Sub valida_usuario()
        'Kardex y Guia de Remision
        btnGuiasXTrf.Visibility = IIf(SoluPos.BusinessLogic.UsuarioBL.EsAccesible(SoluPos.BusinessEntities.General.ePrograma.VentMGuiaRemision, SoluPos.BusinessEntities.Definiciones.eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
        btnGuiasRemision.Visibility = IIf(SoluPos.BusinessLogic.UsuarioBL.EsAccesible(SoluPos.BusinessEntities.General.ePrograma.VentMGuiaRemision, SoluPos.BusinessEntities.Definiciones.eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)

        'Movimientos
        btnEntradaOC.Visibility = IIf(SoluPos.BusinessLogic.UsuarioBL.EsAccesible(SoluPos.BusinessEntities.General.ePrograma.ENTRADA_OC, SoluPos.BusinessEntities.Definiciones.eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)


        'Stock
        btnStockFecha.Visibility = IIf(SoluPos.BusinessLogic.UsuarioBL.EsAccesible(SoluPos.BusinessEntities.General.ePrograma.STOCK_X_FECHA, SoluPos.BusinessEntities.Definiciones.eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)

        'Almacen Alterno        
        btnParteMovInternos.Visibility = IIf(SoluPos.BusinessLogic.UsuarioBL.EsAccesible(SoluPos.BusinessEntities.General.ePrograma.VentMGuiaRemision, SoluPos.BusinessEntities.Definiciones.eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)

        'Imprimir
        btnImpresionMasiva.Visibility = IIf(SoluPos.BusinessLogic.UsuarioBL.EsAccesible(SoluPos.BusinessEntities.General.ePrograma.IMPRESION_MASIVA, SoluPos.BusinessEntities.Definiciones.eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)

    End Sub
    Sub Inicio()
        Dim Version As FileVersionInfo
        Version = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)

        ' The caption shows the module name and version only for ClickOnce network deployments.
        ' Otherwise BarStaticItem1 keeps its designer text.
        If My.Application.IsNetworkDeployed Then
            BarStaticItem1.Caption = SoluPos.BusinessEntities.General.eModulo.Inventarios.ToString().ToUpper & " - " & My.Application.Deployment.CurrentVersion.ToString()
        End If

        ' This round-trips idempresa through CInt. A non-numeric value throws here, and the
        ' exception reaches the catch block of Main_Load or of the change handler, which shows it
        ' in AlertControl1.
        Configuration.ConfigurationManager.AppSettings.Set("idempresa", CInt(Configuration.ConfigurationManager.AppSettings("idempresa")))
        parametros()

        valida_usuario()
    End Sub

    ''' <summary>
    ''' The selected company's details are copied into AppSettings, where other screens can read
    ''' them.
    ''' </summary>
    Sub Empresa()
        Dim EmpresaDatos As New SoluPos.BusinessEntities.Empresa_BE
        EmpresaDatos = SoluPos.BusinessLogic.Empresa_BL.Obtener(CInt(Configuration.ConfigurationManager.AppSettings("idempresa")), True)
        Configuration.ConfigurationManager.AppSettings.Set("direccion_empresa", EmpresaDatos.Direccion)
        Configuration.ConfigurationManager.AppSettings.Set("telefono_empresa", EmpresaDatos.Telefono)
        Configuration.ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", EmpresaDatos.Cabecera_Reporte)
        Configuration.ConfigurationManager.AppSettings.Set("ruc_empresa", EmpresaDatos.RUC)
        Configuration.ConfigurationManager.AppSettings.Set("Agente_retencion", EmpresaDatos.Flag_Agente_Retencion)

        ' Idcolor is read as a packed ARGB integer; for example, -65536 gives opaque red. A value
        ' of 0 means white.
        If EmpresaDatos.Idcolor <> 0 Then
            comboEmpresa.Edit.Appearance.BackColor = Color.FromArgb(EmpresaDatos.Idcolor)
        Else
            comboEmpresa.Edit.Appearance.BackColor = Color.White
        End If

        parametros()
    End Sub

    Private Sub btnCambioClave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' This is a modal dialog, so the form is disposed as soon as ShowDialog returns.
        Dim vFormularioPadre As New Mantenimientos.Win.CambioClave
        vFormularioPadre.ShowDialog()
        vFormularioPadre.Dispose()
    End Sub
    Private Sub btnMarcas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim vFormularioPadre As New Mantenimientos.Win.MarcasVehiculo
        ' Open children are matched by Tag. If one is already tagged "MarcasMaquinaria", it is
        ' focused instead of a second copy being opened.
        For Each form As Form In Me.MdiChildren
            If form.Tag = "MarcasMaquinaria" Then
                form.Focus()
                Exit Sub
            End If
        Next
        vFormularioPadre.Tag = "MarcasMaquinaria"
        vFormularioPadre.MdiParent = Me
        vFormularioPadre.Show()
    End Sub
    Private Sub btnActualizacion_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizacion.ItemClick
        ' Main_Administrador is created only to run InstallUpdateSyncWithInfo and is disposed
        ' without ever being shown.
        Dim vFormularioPadre As New Main_Administrador
        vFormularioPadre.InstallUpdateSyncWithInfo()
        vFormularioPadre.Dispose()
    End Sub
    Private Sub btnModelos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnModelos.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.ModelosVehiculos
        ' Same single-instance rule as btnMarcas, keyed on the "ModelosVehiculos" tag.
        For Each form As Form In Me.MdiChildren
            If form.Tag = "ModelosVehiculos" Then
                form.Focus()
                Exit Sub
            End If
        Next
        vFormularioPadre.Tag = "ModelosVehiculos"
        vFormularioPadre.MdiParent = Me
        vFormularioPadre.Show()
    End Sub

    Private Sub btnGuiasXTrf_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiasXTrf.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.GuiasXTrf
        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub

    Private Sub btnGuiasRemision_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiasRemision.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.GuiaRemision
        ' The same GuiaRemision form also serves bulk printing. Here flag_impreso is False, which
        ' sets it apart from btnImpresionMasiva.
        vFormularioPadre.Idmodulo = 5008 'Externo
        vFormularioPadre.flag_impreso = False

        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub

    Private Sub btnRecepcionDespacho_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionDespacho.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.RecepcionDespachos
        vFormularioPadre.Idmodulo = 5008 'externo
        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub

    Private Sub btnAnalisisMov_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMov.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.AnalisisMovimientos
        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub

    Private Sub btnStockFecha_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockFecha.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.StockFecha
        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub

    Private Sub btnEntradaOC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEntradaOC.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.ProductosOC
        vFormularioPadre.IdModulo = 5008 'Externo
        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub

    Private Sub btnImpresionMasiva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresionMasiva.ItemClick
        ' This reuses GuiaRemision with flag_impreso set to True. It also gets its own Text and
        ' Tag, so it is labelled apart from the ordinary remission-guide window.
        Dim vFormularioPadre As New Mantenimientos.Win.GuiaRemision
        vFormularioPadre.Idmodulo = 5008
        vFormularioPadre.flag_impreso = True
        vFormularioPadre.Text = "Guias Pendientes Impresión"
        vFormularioPadre.Tag = "Guias Pendientes Impresión"
        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub

    Private Sub btnParteMovInternos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteMovInternos.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.ParteMovInternos
        vFormularioPadre.Idmodulo = 5008   'Externo
        ' BotonOC is turned off for this external-module launch.
        vFormularioPadre.BotonOC = False
        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub

    Private Sub btnDashboardExterno_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDashboardExterno.ItemClick
        Dim vFormularioPadre As New Mantenimientos.Win.DashboardExterno
        Mantenimientos.Win.Util.launchRibbon(Me, vFormularioPadre)
    End Sub
End Class
