''' <summary>
''' Main MDI window of the fleet module. On load it gets the companies the user may use, picks the
''' default one and writes its id into the AppSettings keys that Inicio, Empresa and parametros read
''' afterwards. Changing the company combo closes every child window, rewrites those keys and
''' reloads the company data. Menu buttons open maintenance forms as MDI children, reusing any child
''' that already has the same Tag. Closing asks for confirmation, and once the window is closed
''' Main_Inicio is shown again.
''' </summary>
Public Class Main_Flota

    ''' <summary>
    ''' FormClosed runs only when FormClosing was not cancelled, so the start window comes back only
    ''' after the user confirmed the exit.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main_Inicio.Show()
    End Sub
    ''' <summary>
    ''' Company rows for the combo, filled in Main_Load; the change handler looks up the company
    ''' name here by id.
    ''' </summary>
    Dim TB_Empresa As New DataTable


    Public Sub New()
        ' Skins are registered before InitializeComponent so the controls created there can use
        ' them.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Refreshes the purchase parameters through ParametrosComprasEdit; Inicio and Empresa call it
    ''' after the idempresa key has been set.
    ''' </summary>
    Public Sub parametros()
        Dim misparametros As New Mantenimientos.Win.ParametrosComprasEdit
        misparametros.actualizaParametros()
    End Sub
    Private Sub Main_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim msgAnswer As MsgBoxResult
        ' DialogResult.No and MsgBoxResult.No both have the value 7, so this matches a No click;
        ' cancelling keeps the window open and FormClosed does not fire.
        msgAnswer = MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msgAnswer = MsgBoxResult.No Then e.Cancel = True
    End Sub
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            gNombreUsuario.Caption = My.Settings.usuario_nombre
            ' The Peruvian culture is set before any data is bound, so later formatting uses it.
            My.Application.ChangeCulture("es-PE")

            ' If no company is linked to the configured usuario_id, the full list from Lista_CB
            ' with an empty filter is used instead.
            TB_Empresa = SoluPos.BusinessLogic.UsuarioBL.empresaPorUsuarios(System.Configuration.ConfigurationManager.AppSettings("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = SoluPos.BusinessLogic.Empresa_BL.Lista_CB("")
            End If

            cbEmpresa.DataSource = TB_Empresa

            ' The combo stays disabled while its first value is set, so the change handler's
            ' Enabled test is false and it takes the Empresa branch.
            comboEmpresa.Enabled = False
            ' A row flagged 'S' wins; otherwise the loop leaves the last row selected, e.g. ids 3,
            ' 5, 9 with no flag select 9; an empty table leaves EditValue unchanged.
            Dim resultsArray0() As DataRow = TB_Empresa.Select("flag_default='S'")
            If resultsArray0.Length > 0 Then
                comboEmpresa.EditValue = resultsArray0(0).Item("idempresa")
            Else
                For Each item As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = item.Item("idempresa")
                Next
            End If
            comboEmpresa.Enabled = True

            ' Same lookup as the change handler, repeated so the title and keys are set before
            ' Inicio runs.
            Dim resultsArray() As DataRow = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each item As DataRow In resultsArray
                Me.Text = item.Item("empresa")
                System.Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", item.Item("idempresa"))
                System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", item.Item("idempresa"))
            Next
            Inicio()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub
    Private Sub comboEmpresa_EditValueChanged(sender As Object, e As EventArgs) Handles comboEmpresa.EditValueChanged
        Try
            Dim reporte As Form
            ' Open children are closed first so none keeps working with the previous company's
            ' settings.
            For Each reporte In Me.MdiChildren
                reporte.Close()
                reporte.Dispose()
            Next
            ' Skips a cleared or non-numeric value, so no lookup or reload happens.
            If IsNumeric(comboEmpresa.EditValue) Then
                Dim resultsArray() As DataRow = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each item As DataRow In resultsArray
                    Me.Text = item.Item("empresa")
                    System.Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", item.Item("idempresa"))
                    System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", item.Item("idempresa"))
                Next

                If comboEmpresa.Enabled And IsInitializing Then
                    Inicio()
                Else
                    Empresa()
                End If
            End If
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    Public Sub valida_usuario()

    End Sub
    Public Sub Inicio()
        ' Deployment.CurrentVersion throws when the application is not network deployed, so the
        ' version caption is set only in that case.
        If My.Application.IsNetworkDeployed Then
            BarStaticItem1.Caption = SoluPos.BusinessEntities.General.eModulo.FLOTAS.ToString.ToUpper & " - " & My.Application.Deployment.CurrentVersion.ToString
        End If
        ' Rewrites idempresa through CInt, e.g. "007" becomes "7"; a missing or non-numeric value
        ' throws here.
        System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", CInt(System.Configuration.ConfigurationManager.AppSettings("idempresa")))

        parametros()
        valida_usuario()


    End Sub
    Public Sub Empresa()
        Dim mEmpresa As New SoluPos.BusinessEntities.Empresa_BE
        ' Copies the selected company's address, phone, report header, RUC and retention flag into
        ' AppSettings keys.
        mEmpresa = SoluPos.BusinessLogic.Empresa_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings("idempresa"), True)
        System.Configuration.ConfigurationManager.AppSettings.Set("direccion_empresa", mEmpresa.Direccion)
        System.Configuration.ConfigurationManager.AppSettings.Set("telefono_empresa", mEmpresa.Telefono)
        System.Configuration.ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", mEmpresa.Cabecera_Reporte)
        System.Configuration.ConfigurationManager.AppSettings.Set("ruc_empresa", mEmpresa.RUC)
        System.Configuration.ConfigurationManager.AppSettings.Set("Agente_retencion", mEmpresa.Flag_Agente_Retencion)
        ' Idcolor is used as an ARGB integer; 0 means no colour and falls back to white.
        If mEmpresa.Idcolor <> 0 Then
            comboEmpresa.Edit.Appearance.BackColor = Color.FromArgb(mEmpresa.Idcolor)
        Else
            comboEmpresa.Edit.Appearance.BackColor = Color.White
        End If

        parametros()

    End Sub

    Private Sub btnCambioClave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim I As New Mantenimientos.Win.CambioClave
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        I.ShowDialog()
        I.Dispose()
    End Sub


    ''' <summary>
    ''' Finds an open child by Tag and focuses it; otherwise it tags the new form and shows it as a
    ''' child, so only one child per tag is opened here.
    ''' </summary>
    Private Sub btnMarcas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcas.ItemClick
        Dim I As New Mantenimientos.Win.MarcasVehiculo
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren
            If ChildForm.Tag = "MarcasMaquinaria" Then
                ChildForm.Focus()
                Exit Sub
            End If
        Next
        ' The Tag must match the string tested in the loop above, or a second copy opens on each
        ' click.
        I.Tag = "MarcasMaquinaria"
        I.MdiParent = Me

        I.Show()
    End Sub

    Private Sub btnActualizacion_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizacion.ItemClick
        ' Main_Administrador is created only to run its update routine and is disposed without
        ' being shown.
        Dim I As New Main_Administrador
        I.InstallUpdateSyncWithInfo()
        I.Dispose()

    End Sub

    ''' <summary>
    ''' Same single-child pattern as btnMarcas, keyed on "TipoVehiculo".
    ''' </summary>
    Private Sub btnTipoVehiculo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoVehiculo.ItemClick
        Dim I As New Mantenimientos.Win.TipoVehiculo
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren
            If ChildForm.Tag = "TipoVehiculo" Then
                ChildForm.Focus()
                Exit Sub
            End If
        Next
        I.Tag = "TipoVehiculo"
        I.MdiParent = Me

        I.Show()
    End Sub

    ''' <summary>
    ''' Same pattern, keyed on "ModelosVehiculos".
    ''' </summary>
    Private Sub btnModelos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnModelos.ItemClick
        Dim I As New Mantenimientos.Win.ModelosVehiculos
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren
            If ChildForm.Tag = "ModelosVehiculos" Then
                ChildForm.Focus()
                Exit Sub
            End If
        Next
        I.Tag = "ModelosVehiculos"
        I.MdiParent = Me

        I.Show()
    End Sub

    ''' <summary>
    ''' Same pattern, keyed on "Conductor".
    ''' </summary>
    Private Sub btnConductores_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConductores.ItemClick
        Dim I As New Mantenimientos.Win.Conductor
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren
            If ChildForm.Tag = "Conductor" Then
                ChildForm.Focus()
                Exit Sub
            End If
        Next
        I.Tag = "Conductor"
        I.MdiParent = Me

        I.Show()
    End Sub

    ''' <summary>
    ''' Same pattern, keyed on "UnidadVehicular".
    ''' </summary>
    Private Sub btnVehiculo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVehiculo.ItemClick
        Dim I As New Mantenimientos.Win.UnidadVehicular
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren
            If ChildForm.Tag = "UnidadVehicular" Then
                ChildForm.Focus()
                Exit Sub
            End If
        Next
        I.Tag = "UnidadVehicular"
        I.MdiParent = Me

        I.Show()
    End Sub

End Class
