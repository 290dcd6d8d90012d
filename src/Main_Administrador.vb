' Runs the administration MDI shell: on load, Inicio picks the active company from the user's
' companies, or from all companies if the user has none, and writes its id into
' ConfigurationManager.AppSettings. Empresa then copies that company's data into more settings
' keys, and Pto_Vta copies a branch flag. Changing the company combo closes every MDI child and
' rewrites those same keys, so TB_Empresa must already have been filled by Inicio. Ribbon buttons
' each build a maintenance form and open it directly, as an MDI child, or through launchRibbon.
' Several of them use the form's Tag to keep a single open instance. The shell also asks for
' confirmation on close and can check for and install ClickOnce updates.
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports Utilitarios
Imports System.Configuration
Imports SoluPos.BusinessEntities.General

Public Class Main_Administrador
    ''' <summary>
    ''' Companies the combo is bound to; Inicio fills it and Cambiar_Empresa searches it by
    ''' idempresa, so company switching depends on Inicio having run first.
    ''' </summary>
    Dim TB_Empresa As New DataTable
    Dim Filas() As DataRow
    Public Sub New()
        ' The skin assembly is registered and form skinning is enabled before InitializeComponent
        ' builds the designer controls.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()
    End Sub
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All startup work is in Inicio, which catches and reports its own exceptions.
        Inicio()
    End Sub
    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No sets e.Cancel, which keeps the shell open and prevents FormClosed from
        ' running. Yes lets the close go ahead.
        Dim DiaH As DialogResult = MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If (DiaH = Windows.Forms.DialogResult.No) Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub
    Private Sub Main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' After the shell has closed, the Main_Inicio form is shown again.
        Main_Inicio.Show()
    End Sub
    Private Sub comboEmpresa_EditValueChanged(sender As Object, e As EventArgs) Handles comboEmpresa.EditValueChanged
        ' This fires on every EditValue change, including the ones Inicio makes while choosing the
        ' default company.
        Cambiar_Empresa()
    End Sub
    Private Sub btnManEstado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnManEstado.ItemClick
        ' The form is a fresh instance on each click, so its Visible is still False here and the
        ' Show branch is the one taken.
        Dim Estado As New Mantenimientos.Win.Man_Estado
        Estado.MdiParent = Me
        If (Estado.Visible) Then Estado.Focus() Else Estado.Show()
    End Sub
    Private Sub btnManErpGrupo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnManErpGrupo.ItemClick
        Dim Frm_Grupo As New Mantenimientos.Win.Man_Erp_Grupo
        ' Display is handed to Mantenimientos.Win.Util.launchRibbon, with this shell passed as the
        ' first argument.
        Mantenimientos.Win.Util.launchRibbon(Me, Frm_Grupo)
    End Sub
    Private Sub btnManErpAcceso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnManErpAccesoGrupo.ItemClick
        Dim Frm_Grupo_Acceso As New Mantenimientos.Win.Man_Erp_Acceso
        Mantenimientos.Win.Util.launchRibbon(Me, Frm_Grupo_Acceso)
    End Sub
    Private Sub btnManParametro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnManParametro.ItemClick
        ' No MdiParent is set, so this form opens as a separate top-level window rather than
        ' inside the shell.
        Dim Frm_Parametro As New Mantenimientos.Win.Man_Parametro_Edit
        If (Frm_Parametro.Visible) Then Frm_Parametro.Focus() Else Frm_Parametro.Show()
    End Sub
    Private Sub btnManUsuario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnManUsuario.ItemClick
        Dim Frm_Usuario As New Mantenimientos.Win.Usuario_Lista
        Mantenimientos.Win.Util.launchRibbon(Me, Frm_Usuario)
    End Sub
    Private Sub btnTranActualizarBD_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTranActualizarBD.ItemClick
        ' Actualizar_BD is the VB default instance, so the same form object persists between
        ' clicks, and a visible one is focused instead of being shown again.
        If (Actualizar_BD.Visible) Then Actualizar_BD.Focus() Else Actualizar_BD.Show()
    End Sub
    Private Sub btnEmpresa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmpresa.ItemClick
        Dim Frm_Empresa As New Mantenimientos.Win.Man_Empresa
        Frm_Empresa.MdiParent = Me
        If (Frm_Empresa.Visible) Then Frm_Empresa.Focus() Else Frm_Empresa.Show()
    End Sub
    Private Sub btnDocumento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocumento.ItemClick
        ' Keeps a single instance by Tag: it scans the open MDI children for Tag "Documentos". If
        ' one exists, it focuses that one and disposes the form just created; otherwise it tags
        ' the new form and shows it.
        Dim Frm_Documentos As New Mantenimientos.Win.Documentos
        Frm_Documentos.MdiParent = Me

        Dim tabName As String = "Documentos"

        For Each vChildForm As Form In Me.MdiChildren
            ' Tag is an Object compared late-bound to a String. The new form's Tag is still empty
            ' during this scan and is only set afterwards, so it never matches itself.
            If vChildForm.Tag = tabName Then
                vChildForm.Focus()
                Frm_Documentos.Dispose()
                Exit Sub
            End If
        Next

        Frm_Documentos.Tag = tabName
        Frm_Documentos.Show()
    End Sub
    Private Sub btnAutorizacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAutorizacion.ItemClick
        Dim Frm_SRI_Autorizacion As New Mantenimientos.Win.Man_SRI_Autorizacion
        Frm_SRI_Autorizacion.MdiParent = Me
        If (Frm_SRI_Autorizacion.Visible) Then Frm_SRI_Autorizacion.Focus() Else Frm_SRI_Autorizacion.Show()
    End Sub
    ''' <summary>
    ''' Startup sequence: version caption, user name, culture, company list, default company,
    ''' settings keys, then company details and branch flag. An exception at any step skips the
    ''' remaining steps.
    ''' </summary>
    Public Sub Inicio()
        Try
            ' The version suffix is appended only for a ClickOnce network deployment; a plain
            ' install keeps the designer caption.
            If My.Application.IsNetworkDeployed Then BarStaticItem1.Caption = BarStaticItem1.Caption & " - " & My.Application.Deployment.CurrentVersion.ToString()
            gNombreUsuario.Caption = My.Settings.usuario_nombre
            ' Switching to es-PE changes the number and date formatting that later controls use.
            My.Application.ChangeCulture("es-PE")
            TB_Empresa = UsuarioBL.empresaPorUsuarios _
             (ConfigurationManager.AppSettings("usuario_id"))
            ' An empty per-user result falls back to the full list from Lista_CB(""), so a user
            ' with no company assignments still sees every company.
            If TB_Empresa.Rows.Count = 0 Then TB_Empresa = Empresa_BL.Lista_CB("")
            cbEmpresa.DataSource = TB_Empresa
            ' The combo is disabled while EditValue is assigned so that the Enabled test in
            ' Cambiar_Empresa fails and Inicio is not re-entered from the change event.
            comboEmpresa.Enabled = False
            ' The first row flagged 'S' wins. Without a flag, the loop leaves the last row's id:
            ' for ids 1, 2 and 3 it selects 3. For an empty table EditValue stays unchanged.
            Dim Filas_Empresa() As DataRow = TB_Empresa.Select("flag_default='S'")
            If (Filas_Empresa.Length > 0) Then
                comboEmpresa.EditValue = Filas_Empresa(0).Item("idempresa")
            Else
                For Each row As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = row.Item("idempresa")
                Next
            End If

            comboEmpresa.Enabled = True
            ' The filter quotes EditValue as text, for example "idempresa='3'". The matching row
            ' sets the window title and both company keys.
            Dim Filas() As DataRow = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each row As DataRow In Filas
                Me.Text = row.Item("empresa")
                ConfigurationManager.AppSettings.Set("codigo_empresa", row.Item("idempresa"))
                ConfigurationManager.AppSettings.Set("idempresa", row.Item("idempresa"))
            Next
            ' Order matters here: Empresa reads the idempresa key just written, and Pto_Vta reads
            ' the idsucursal key.
            Empresa()
            Pto_Vta()
        Catch ex As Exception
            ' Any failure is shown as an AlertControl popup with the exception message instead of
            ' propagating out of Load.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Pto_Vta()
        Dim Sucursal_BE As New Sucursal_BE
        ' CInt converts the idsucursal setting; a non-numeric value throws, and the error lands in
        ' Inicio's catch.
        Sucursal_BE = Sucursal_BL.traerSucursalPorID(CInt(ConfigurationManager.AppSettings("idsucursal")))
        ' The branch's FLAG_DOC_ASINCRONO value is stored as a string setting for later reads.
        ConfigurationManager.AppSettings.Set("FLAG_DOC_ASINCRONO", Sucursal_BE.FLAG_DOC_ASINCRONO)
    End Sub
    Public Sub Cambiar_Empresa()
        Try

            ' Every open MDI child is closed and disposed before the company keys change.
            ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
            ' iteration.
            For Each vChildForm As Form In Me.MdiChildren
                vChildForm.Close()
                vChildForm.Dispose()
            Next

            ' A non-numeric value, such as an empty combo, skips the whole switch, so the title
            ' and keys keep the previous company.
            If IsNumeric(comboEmpresa.EditValue) Then

                ' Val turns the edit value into a number before it is quoted, so "3" and 3 build
                ' the same filter.
                Dim Filas() As DataRow = TB_Empresa.Select("idempresa='" & Val(comboEmpresa.EditValue) & "'")
                For Each row As DataRow In Filas
                    Me.Text = row.Item("empresa")
                    ConfigurationManager.AppSettings.Set("codigo_empresa", row.Item("idempresa"))
                    ConfigurationManager.AppSettings.Set("idempresa", row.Item("idempresa"))
                Next
                ' Inicio is re-run only while the combo is enabled and IsInitializing holds.
                ' Inicio disables the combo during its own assignments, which blocks recursion.
                If comboEmpresa.Enabled And Me.IsInitializing Then Inicio()
                ' Reloads address, phone, report header, RUC and combo color for the newly
                ' selected company.
                Empresa()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Sets each button's visibility from UsuarioBL.EsAccesible for the Ver access type; any
    ''' failure is shown as an alert. This method is not called anywhere in this class.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            ' IIf yields BarItemVisibility.Always or Never. A
            ' denied Ver permission hides the button.
            btnManEstado.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Estados, Definiciones.eTipoAcceso.Ver), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnManErpGrupo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Erp_Grupo, Definiciones.eTipoAcceso.Ver), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnManErpAccesoGrupo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Erp_Acceso, Definiciones.eTipoAcceso.Ver), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnManParametro.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Parametro, Definiciones.eTipoAcceso.Ver), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            ' Or evaluates both comparisons; the authorization button's visibility depends only on
            ' which credential the system runs under.
            If General.CredencialSistema = General.eCredencial.Publica Or General.CredencialSistema = General.eCredencial.Facturacion Then
                btnAutorizacion.Visibility = 0
            Else
                btnAutorizacion.Visibility = 1
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the company named by the idempresa key and publishes its address, phone, report header
    ''' and RUC as settings keys, then tints the combo.
    ''' </summary>
    Public Sub Empresa()
        Dim Empresa_BE As New Empresa_BE
        Empresa_BE = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), False)
        ConfigurationManager.AppSettings.Set("direccion_empresa", Empresa_BE.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", Empresa_BE.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", Empresa_BE.Cabecera_Reporte)
        ConfigurationManager.AppSettings.Set("ruc_empresa", Empresa_BE.RUC)
        ' Idcolor is read as a 32-bit ARGB value. Zero means no color and gives White. A nonzero
        ' value whose top byte is 0 has zero alpha, so it is fully transparent.
        If Empresa_BE.Idcolor <> 0 Then
            comboEmpresa.Edit.Appearance.BackColor = Color.FromArgb(Empresa_BE.Idcolor)
        Else
            comboEmpresa.Edit.Appearance.BackColor = Color.White
        End If
    End Sub
    Private Sub btnCentroCostoCabecera_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCentroCostoCabecera.ItemClick
    End Sub
    Private Sub btnCentroCostoEmpresa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCentroCostoEmpresa.ItemClick
    End Sub
    Private Sub btnPlantilla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlantilla.ItemClick
        ' Same open pattern as the other direct MDI children: a new instance is created on every
        ' click.
        Dim Frm_Plantilla As New Mantenimientos.Win.Man_Plantilla
        Frm_Plantilla.MdiParent = Me
        If (Frm_Plantilla.Visible) Then Frm_Plantilla.Focus() Else Frm_Plantilla.Show()
    End Sub
    Private Sub btnDocumentosSeries_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocumentosSeries.ItemClick
        Dim Frm_SerieDocumento As New Mantenimientos.Win.SerieDocumento
        Frm_SerieDocumento.MdiParent = Me
        If (Frm_SerieDocumento.Visible) Then Frm_SerieDocumento.Focus() Else Frm_SerieDocumento.Show()
    End Sub
    Private Sub btnSeguridad_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeguridad.ItemClick
        ' The security update form is a new instance with no MdiParent, so it opens as its own
        ' window.
        Dim Frm_SEG As New Actualizar_BD_Accesos
        If (Frm_SEG.Visible) Then Frm_SEG.Focus() Else Frm_SEG.Show()
    End Sub
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Lets the user trigger the ClickOnce update check on demand.
        InstallUpdateSyncWithInfo()
    End Sub
    ''' <summary>
    ''' Does nothing unless the app is network deployed. Otherwise it checks for an update, asks
    ''' before an optional update, only informs before a mandatory one, then installs the update and
    ''' restarts.
    ''' </summary>
    Public Sub InstallUpdateSyncWithInfo()
        Dim info As System.Deployment.Application.UpdateCheckInfo = Nothing
        If (System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed) Then
            Dim ad As System.Deployment.Application.ApplicationDeployment = System.Deployment.Application.ApplicationDeployment.CurrentDeployment

            Try
                ' Both caught exceptions show a message and return, so info is always set when
                ' execution reaches UpdateAvailable.
                info = ad.CheckForDetailedUpdate()

            Catch dde As System.Deployment.Application.DeploymentDownloadException
                MessageBox.Show("La nueva versión de la aplicacion no pudo ser descargada ahora. " & ControlChars.Lf & ControlChars.Lf & "Por favor revise la conexion a la red, ó intente mas tarde, problema : " & dde.Message)
                Return

            Catch ioe As InvalidOperationException
                MessageBox.Show("La aplicación no puede ser actualizada. It is likely not a ClickOnce application. Error: " & ioe.Message)
                Return
            End Try

            If info.UpdateAvailable Then
                Dim doUpdate As [Boolean] = True

                ' For an optional update, choosing Cancel clears doUpdate and the method ends
                ' without installing.
                If Not info.IsUpdateRequired Then
                    Dim dr As DialogResult = MessageBox.Show("Nueva actualización disponible. ¿Desea actualizar la aplicación ahora?", "Actualización Disponible", MessageBoxButtons.OKCancel)

                    If DialogResult.OK <> dr Then
                        doUpdate = False
                    End If
                Else
                    ' Display a message that the app MUST reboot. Display the minimum required version.
                    MessageBox.Show("This application has detected a mandatory update from your current " _
                        & "version to version " & info.MinimumRequiredVersion.ToString() & ". The application will now install the update and restart.", _
                        "Update Available", MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)
                End If

                If doUpdate Then
                    Try
                        ' Update downloads and applies the new version; Restart then relaunches
                        ' the app so it runs that version.
                        ad.Update()
                        MessageBox.Show("La aplicación ha sido actualizada, y se reiniciara la aplicación.")
                        Application.Restart()
                    Catch dde As System.Deployment.Application.DeploymentDownloadException
                        MessageBox.Show("No se puede instalar la ultima versión de la aplicación. " & ControlChars.Lf & ControlChars.Lf & "Please check your network connection, ó intente mas tarde.")
                        Return
                    End Try
                End If
            End If
        End If
    End Sub
    Private Sub btnRankingTablas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingTablas.ItemClick
        ' Uses the same single-instance Tag scan as Documentos. Each tab name must be unique per
        ' form type, or one form type would focus another's window.
        Dim Frm_RankingTablas As New Mantenimientos.Win.RankingTablas

        Frm_RankingTablas.MdiParent = Me

        Dim tabName As String = "RankingTablas"
        For Each vChildForm As Form In Me.MdiChildren
            If vChildForm.Tag = tabName Then
                vChildForm.Focus()
                Frm_RankingTablas.Dispose()
                Exit Sub
            End If
        Next

        Frm_RankingTablas.Tag = tabName
        Frm_RankingTablas.Show()
    End Sub
    Private Sub btnReporteIncidencias_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReporteIncidencias.ItemClick
        ' The Tag "Incidencias" identifies the single open incidents form.
        Dim Frm_Incidencias As New Mantenimientos.Win.Incidencias
        Frm_Incidencias.MdiParent = Me

        Dim tabName As String = "Incidencias"
        For Each vChildForm As Form In Me.MdiChildren
            If vChildForm.Tag = tabName Then
                vChildForm.Focus()
                Frm_Incidencias.Dispose()
                Exit Sub
            End If
        Next

        Frm_Incidencias.Tag = tabName
        Frm_Incidencias.Show()
    End Sub
    Private Sub btnFormularios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFormularios.ItemClick
        ' The Tag "EditorFormularios" identifies the single open form editor.
        Dim Frm_EditorFormularios As New Mantenimientos.Win.EditorFormularios
        Frm_EditorFormularios.MdiParent = Me

        Dim tabName As String = "EditorFormularios"
        For Each vChildForm As Form In Me.MdiChildren
            If vChildForm.Tag = tabName Then
                vChildForm.Focus()
                Frm_EditorFormularios.Dispose()
                Exit Sub
            End If
        Next

        Frm_EditorFormularios.Tag = tabName
        Frm_EditorFormularios.Show()
    End Sub
    Private Sub btnSucursales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSucursales.ItemClick
        Dim Frm_Sucursales As New Mantenimientos.Win.Sucursales
        ' Branch maintenance opens through launchRibbon, like the other ribbon-hosted forms.
        Mantenimientos.Win.Util.launchRibbon(Me, Frm_Sucursales)
    End Sub
    Private Sub btnBloqueoUsuarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBloqueoUsuarios.ItemClick
        Dim Frm_BloqueoUsuarios As New Mantenimientos.Win.BloqueosMacAddress
        Mantenimientos.Win.Util.launchRibbon(Me, Frm_BloqueoUsuarios)
    End Sub
    Private Sub btnParametrosTributarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametrosTributarios.ItemClick
        Dim Frm_ParametrosTributarios As New Mantenimientos.Win.SysParametros
        Mantenimientos.Win.Util.launchRibbon(Me, Frm_ParametrosTributarios)
    End Sub
    Private Sub btnOperadoresCC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOperadoresCC.ItemClick
        Dim Frm_OperadoresCC As New Mantenimientos.Win.Man_Operadores
        Mantenimientos.Win.Util.launchRibbon(Me, Frm_OperadoresCC)
    End Sub
    Private Sub btnCentrosComerciales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCentrosComerciales.ItemClick
        Dim Frm_CentrosComerciales As New Mantenimientos.Win.Man_CentrosComerciales
        Mantenimientos.Win.Util.launchRibbon(Me, Frm_CentrosComerciales)
    End Sub
    Private Sub btnRabbit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRabbitPedidos.ItemClick
        ' Before the tray opens, the current queue run state is stored as Estado_Ejecucion_Colas,
        ' and the Boolean is converted to the text "True" or "False". This happens on every click,
        ' even when an existing tray is only focused.
        If (SoluPos.BusinessLogic.RabbitMQ_BL.EstadoEjecucionColas()) Then
            ConfigurationManager.AppSettings.Set("Estado_Ejecucion_Colas", True)
        Else
            ConfigurationManager.AppSettings.Set("Estado_Ejecucion_Colas", False)
        End If
        Dim Frm_RabbitPedidos As New Mantenimientos.Win.BandejaColasPedidos
        Frm_RabbitPedidos.MdiParent = Me

        ' The tab name contains spaces; it is only compared with Tag, so any unique string works.
        Dim tabName As String = "Bandeja Colas Pedidos"
        For Each vChildForm As Form In Me.MdiChildren
            If vChildForm.Tag = tabName Then
                vChildForm.Focus()
                Frm_RabbitPedidos.Dispose()
                Exit Sub
            End If
        Next

        Frm_RabbitPedidos.Tag = tabName
        Frm_RabbitPedidos.Show()

    End Sub
    Private Sub btnRabbitTransferenciaLocal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRabbitTransferenciaLocal.ItemClick
        ' Unlike the pedidos and descarga trays, this one does not refresh Estado_Ejecucion_Colas
        ' before opening.
        Dim Frm_RabbitTransferenciasLocales As New Mantenimientos.Win.BandejaColasTransferencias
        Frm_RabbitTransferenciasLocales.MdiParent = Me

        Dim tabName As String = "Bandeja Transferencias Locales"
        For Each vChildForm As Form In Me.MdiChildren
            If vChildForm.Tag = tabName Then
                vChildForm.Focus()
                Frm_RabbitTransferenciasLocales.Dispose()
                Exit Sub
            End If
        Next

        Frm_RabbitTransferenciasLocales.Tag = tabName
        Frm_RabbitTransferenciasLocales.Show()

    End Sub
    Private Sub btnRabbitPedidos2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRabbitPedidos2.ItemClick
        ' The EC orders tray uses its own Tag, so it can be open alongside the "Bandeja Colas
        ' Pedidos" tray.
        Dim Frm_RabbitPedidos2 As New Mantenimientos.Win.FrmBandejaVentasEC
        Frm_RabbitPedidos2.MdiParent = Me

        Dim tabName As String = "Bandeja Colas Pedidos EC"
        For Each vChildForm As Form In Me.MdiChildren
            If vChildForm.Tag = tabName Then
                vChildForm.Focus()
                Frm_RabbitPedidos2.Dispose()
                Exit Sub
            End If
        Next

        Frm_RabbitPedidos2.Tag = tabName
        Frm_RabbitPedidos2.Show()

    End Sub
    Private Sub btnRabbitDescarga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRabbitDescarga.ItemClick
        ' Refreshes the queue run state setting the same way as the pedidos tray, before the
        ' single-instance check.
        If (SoluPos.BusinessLogic.RabbitMQ_BL.EstadoEjecucionColas()) Then
            ConfigurationManager.AppSettings.Set("Estado_Ejecucion_Colas", True)
        Else
            ConfigurationManager.AppSettings.Set("Estado_Ejecucion_Colas", False)
        End If
        Dim Frm_RabbitDescarga As New Mantenimientos.Win.BandejaDescargaColas
        Frm_RabbitDescarga.MdiParent = Me

        ' The Tag "Bandeja Descarga Colas" keeps at most one download tray open inside the shell.
        Dim tabName As String = "Bandeja Descarga Colas"
        For Each vChildForm As Form In Me.MdiChildren
            If vChildForm.Tag = tabName Then
                vChildForm.Focus()
                Frm_RabbitDescarga.Dispose()
                Exit Sub
            End If
        Next

        Frm_RabbitDescarga.Tag = tabName
        Frm_RabbitDescarga.Show()

    End Sub

End Class
