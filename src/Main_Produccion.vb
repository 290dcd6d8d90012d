' Main window of the production module: an MDI ribbon form that picks the active company, shows
' the signed-in user, and opens the production screens as child windows. The company rows are
' loaded once into TB_Empresa. Whichever company is selected is written into
' ConfigurationManager.AppSettings under "idempresa" and "codigo_empresa", and the other methods
' read it from there. On load, setting the company combo fires comboEmpresa_EditValueChanged,
' which runs Empresa(); Main_Load then runs Inicio(). Both paths end in parametros().
' valida_usuario() shows or hides each ribbon button from the user's read access.
Imports System.Windows.Forms
Imports System.Configuration
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessEntities.Definiciones
Imports System.Diagnostics
Imports DevExpress.XtraBars
Imports Mantenimientos.Win

Public Class Main_Produccion
    ''' <summary>
    ''' Company list from Empresa_BL.Lista_CB. It is filled only while it has no rows, so later
    ''' loads reuse the cached table. It is also the source for every id lookup by
    ''' comboEmpresa.EditValue.
    ''' </summary>
    Dim TB_Empresa As New DataTable
#Region "Propiedades"
    Public Property BE() As Usuario_BE = New Usuario_BE()
#End Region



    ''' <summary>
    ''' After the window closes, this shows Main_Inicio again. It also appends the deployed version
    ''' to the status caption and re-applies the button permissions.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main_Inicio.Show()

        Dim oVersionInfo As System.Diagnostics.FileVersionInfo
        oVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        ' CurrentVersion is only read when the application is network deployed (ClickOnce).
        ' Outside that case the caption is left unchanged.
        If My.Application.IsNetworkDeployed Then
            BarStaticItem1.Caption = BarStaticItem1.Caption & " - " & My.Application.Deployment.CurrentVersion.ToString()
        End If

        valida_usuario()


    End Sub

    ''' <summary>
    ''' The Office skins are registered and form skinning is turned on before InitializeComponent.
    ''' This makes them available when the designer code builds the controls.
    ''' </summary>
    Public Sub New()

        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()


        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    
    ''' <summary>
    ''' Called at the end of both Inicio and Empresa, so it runs again on every company change after
    ''' those settings are updated.
    ''' </summary>
    Sub parametros()
        Dim Params As New Mantenimientos.Win.ParametrosComprasEdit
        Params.actualizaParametros()
    End Sub

    ''' <summary>
    ''' Answering No cancels the close and keeps the form open. Answering Yes lets FormClosed run.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Select Case MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Case Windows.Forms.DialogResult.No
                e.Cancel = True
        End Select

    End Sub

    ''' <summary>
    ''' Load order matters here. The combo is disabled before EditValue is assigned, so the change
    ''' handler takes its Empresa() branch while the value is set. Only after that does this method
    ''' re-enable the combo and call Inicio(). Any exception is shown in an alert with its message
    ''' instead of being raised.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim oVersionInfo As System.Diagnostics.FileVersionInfo
            oVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
            gNombreUsuario.Caption = My.Settings.usuario_nombre
            My.Application.ChangeCulture("es-PE")


            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If
            cbEmpresa.DataSource = TB_Empresa
            comboEmpresa.Enabled = False
            ' Rows whose flag_default is 'S' mark the default company. The first such row wins
            ' when several match.
            Dim empresas_x() As DataRow = TB_Empresa.Select("flag_default='S'")


            If empresas_x.Length > 0 Then
                comboEmpresa.EditValue = empresas_x(0).Item("idempresa")
            Else
                ' With no default company, each row overwrites EditValue in turn, so the last row
                ' of the table ends up selected. For example, with rows 1, 2 and 3, company 3 is
                ' chosen.
                For Each row As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = row.Item("idempresa")
                Next
            End If
            comboEmpresa.Enabled = True

            ' The filter compares idempresa against the combo value as quoted text. At most the
            ' matching row sets the caption and both company id settings.
            Dim dr() As DataRow = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each row As DataRow In dr
                Me.Text = row.Item("empresa")
                ConfigurationManager.AppSettings.Set("codigo_empresa", row.Item("idempresa"))
                ConfigurationManager.AppSettings.Set("idempresa", row.Item("idempresa"))
            Next
            Inicio()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Any change of company first closes and disposes every open MDI child, so no screen keeps
    ''' data from the previous company. MdiChildren returns an array, so closing forms inside the
    ''' loop does not disturb the iteration.
    ''' </summary>
    Private Sub comboEmpresa_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged
        Try
            Dim h As Form
            For Each h In MdiChildren
                h.Close()
                h.Dispose()
            Next
            ' Non-numeric values, such as an empty selection, skip the lookup and leave the
            ' current settings in place.
            If IsNumeric(comboEmpresa.EditValue) Then

                Dim dr() As DataRow = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each row As DataRow In dr
                    Me.Text = row.Item("empresa")
                    ConfigurationManager.AppSettings.Set("codigo_empresa", row.Item("idempresa"))
                    ConfigurationManager.AppSettings.Set("idempresa", row.Item("idempresa"))
                Next

                ' Inicio runs only when the combo is enabled and IsInitializing is true. While
                ' Main_Load has the combo disabled, the condition is False and Empresa() reloads
                ' the company details instead.
                If comboEmpresa.Enabled And Me.IsInitializing Then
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
    ''' Each ribbon button is visible only if UsuarioBL.EsAccesible grants read (Leer) access to the
    ''' matching ePrograma entry. IIf evaluates both branches and returns an Object, which is
    ''' assigned to Visibility.
    ''' </summary>
    Public Sub valida_usuario()

        Me.btnFase.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_Fases, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnOD.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_OrdenDesarrollo, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnOT.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_OrdenTrabajo, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnPresupuestadoEjecutado.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_ODEjecutada, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnHistoricoOP.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_HistorialOP, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnAnalisisODs.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_AnalisisOD, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)

        Me.btnRptOD.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_RptOrdenDesarrollo, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnRptOP.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_RptOrdenProduccion, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnReporteColecciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_RptColeccion, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)

        Me.btnResponsables.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_Responsables, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnAuditores.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_Auditores, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnColeccion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_Colecciones, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnMarcas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_Marcas, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btntalleres.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_Talleres, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnPatronistas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_Patronistas, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
        Me.btnCaracteristicas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.OXP_Caracteristicas, eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)

    End Sub


    ''' <summary>
    ''' Sets the status caption to the module name in upper case plus the deployed version. It then
    ''' loads the user by the "usuario_id" setting and shows that user's name before refreshing
    ''' parameters and permissions.
    ''' </summary>
    Public Sub Inicio()

        Dim oVersionInfo As System.Diagnostics.FileVersionInfo
        oVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)

        If My.Application.IsNetworkDeployed Then
            BarStaticItem1.Caption = eModulo.OrdenDeProduccion.ToString.ToUpper & " - " & My.Application.Deployment.CurrentVersion.ToString()
        End If
        BE = Usuario_BL.Obtener(ConfigurationManager.AppSettings.Item("usuario_id"))
        gNombreUsuario.Caption = BE.Nombre
        ' Round-trips the setting through CInt, which rewrites it in integer form. For example,
        ' "07" becomes "7". A non-numeric value throws here.
        ConfigurationManager.AppSettings.Set("idempresa", CInt(ConfigurationManager.AppSettings.Item("idempresa")))

        parametros()
        valida_usuario()

    End Sub

    ''' <summary>
    ''' Loads the selected company with Empresa_BL.Obtener. It then copies the address, phone,
    ''' report header, RUC and withholding-agent flag into AppSettings for the screens opened
    ''' afterwards.
    ''' </summary>
    Public Sub Empresa()
        Dim oEmpresa As New Empresa_BE()
        oEmpresa = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings.Item("idempresa")), False)
        ConfigurationManager.AppSettings.Set("direccion_empresa", oEmpresa.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", oEmpresa.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", oEmpresa.Cabecera_Reporte)
        ConfigurationManager.AppSettings.Set("ruc_empresa", oEmpresa.RUC)
        ConfigurationManager.AppSettings.Set("Agente_retencion", oEmpresa.Flag_Agente_Retencion)
        ' Idcolor is treated as a packed ARGB integer, whose high byte is alpha. For example,
        ' &HFF00FF00 gives opaque green. A value of 0 falls back to white.
        If oEmpresa.Idcolor <> 0 Then
            comboEmpresa.Edit.Appearance.BackColor = Color.FromArgb(oEmpresa.Idcolor)
        Else
            comboEmpresa.Edit.Appearance.BackColor = Color.White
        End If
        parametros()

    End Sub
    ''' <summary>
    ''' Single-instance pattern: an open child whose Tag matches is focused instead of opening a
    ''' second copy. The new instance is created before the check and is left unshown when a match
    ''' is found.
    ''' </summary>
    Private Sub btnOT_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOT.ItemClick
        Dim ProductosProceso As New Mantenimientos.Win.ProductosProceso
        For Each _form As Form In Me.MdiChildren
            If _form.Tag = "ProductosProceso" Then
                _form.Focus()
                Exit Sub
            End If
        Next
        ProductosProceso.Tag = "ProductosProceso"
        ProductosProceso.MdiParent = Me
        ProductosProceso.Show()
    End Sub
    ''' <summary>
    ''' Same Tag check as btnOT, using the tag "mand_fase".
    ''' </summary>
    Private Sub btnFase_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFase.ItemClick
        Dim frm As New Mantenimientos.Win.Man_fase
        For Each _form As Form In Me.MdiChildren
            If _form.Tag = "mand_fase" Then
                _form.Focus()
                Exit Sub
            End If
        Next
        frm.Tag = "mand_fase"
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' Same Tag check, using the tag "man_responsable".
    ''' </summary>
    Private Sub btnResponsables_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResponsables.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Responsable
        For Each _form As Form In Me.MdiChildren
            If _form.Tag = "man_responsable" Then
                _form.Focus()
                Exit Sub
            End If
        Next
        frm.Tag = "man_responsable"
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' Same Tag check, using the tag "OrdenDesarrollo".
    ''' </summary>
    Private Sub btnOD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOD.ItemClick
        Dim frm As New Mantenimientos.Win.OrdenDesarrollo
        For Each _form As Form In Me.MdiChildren
            If _form.Tag = "OrdenDesarrollo" Then
                _form.Focus()
                Exit Sub
            End If
        Next
        frm.Tag = "OrdenDesarrollo"
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' Opening is delegated to Util.launchRibbon with this form as the first argument. The buttons
    ''' below follow the same pattern.
    ''' </summary>
    Private Sub btnPresupuestadoEjecutado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPresupuestadoEjecutado.ItemClick
        Dim frm As New Mantenimientos.Win.PresupuestadoEjecutado_Textil
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnMarcas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcas.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Marca
        Util.launchRibbon(Me, frm)

    End Sub
    Private Sub btnAuditores_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditores.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Auditores
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnColeccion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnColeccion.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Colecciones
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnHistoricoOP_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistoricoOP.ItemClick
        Dim frm As New Mantenimientos.Win.Historial_OP
        Util.launchRibbon(Me, frm)
    End Sub
    ''' <summary>
    ''' The password change dialog is shown modally and disposed once it returns.
    ''' </summary>
    Private Sub btnClave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClave.ItemClick
        Dim frm As New Mantenimientos.Win.CambioClave
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Delegates the update check to a temporary Main_Administrador instance and disposes it
    ''' afterwards. That form is never shown.
    ''' </summary>
    Private Sub btnBuscarActualizacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscarActualizacion.ItemClick
        Dim frm As New Main_Administrador
        frm.InstallUpdateSyncWithInfo()
        frm.Dispose()
    End Sub
    Private Sub btnRptOD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptOD.ItemClick
        Dim frm As New Mantenimientos.Win.Orden_Desarrollo_Reporte
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnRptOP_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptOP.ItemClick
        Dim frm As New Mantenimientos.Win.Ordenes_Produccion
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btntalleres_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btntalleres.ItemClick

    End Sub

    Private Sub btnPatronistas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPatronistas.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Patronistas
        Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Opened as a modal dialog rather than through launchRibbon, so it blocks the main window
    ''' until closed.
    ''' </summary>
    Private Sub btnReporteColecciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReporteColecciones.ItemClick
        Dim frm As New Mantenimientos.Win.Reporte_Colecciones
        frm.ShowDialog()
    End Sub

    Private Sub btnAnalisisODs_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisODs.ItemClick
        Dim frm As New Mantenimientos.Win.AnalisisOD
        Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Also modal, like Reporte_Colecciones, instead of being launched as a ribbon child.
    ''' </summary>
    Private Sub btnCaracteristicas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCaracteristicas.ItemClick
        Dim frm As New Mantenimientos.Win.Caracteristicas
        frm.ShowDialog()
    End Sub
End Class
