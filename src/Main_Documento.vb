' Main MDI window for document and location maintenance. On load it sets ribbon button visibility
' from the user's access, picks the active company and writes that company's id into AppSettings
' under codigo_empresa and idempresa. Changing the company combo closes every open child form and
' rewrites those same keys. The button handlers other than btnAfiliado build a maintenance form
' and pass it, with this window, to launchRibbon. Empresa and parametrosEmpresa copy more company
' data and flags into AppSettings, and Empresa reads idempresa, so a company must already be
' chosen.
Imports Utilitarios
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessEntities.Definiciones
Public Class Main_Documento
    ''' <summary>
    ''' Companies the user may work with, loaded in Inicio. Inicio and Cambiar_Empresa query it with
    ''' Select to find the chosen company's row.
    ''' </summary>
    Private TB_Empresa As New DataTable
    Private TBFormaPagoVenta As New DataTable
    Private TBPuntosSucursales, TBPromociones, TBLiquidaciones As New DataTable
    Private TBValesAutomaticos As New DataTable
    Private TBValesXAplicar As New DataTable

    ''' <summary>
    ''' Reused result of the most recent Select on TB_Empresa: first the default-company lookup,
    ''' then the lookup by the combo's value.
    ''' </summary>
    Private Filas_Empresa() As DataRow

    Private BE_Tipo_Cambio As New Tipo_Cambio_BE
    Private BE_Pto_Vta As New ParametroComercialVenta_BE
    Private BE_Lta_Prec As New ListaPrecio_BE
    Private BE_Aux As Persona_BE
    'Puntos
    Private BLPuntos As New Puntos_BL
    Private BEPuntos As New Puntos_BE
    'Parametros Puntos
    Private BLParametrosPuntos As New ParametrosPuntos_BL
    Private BEParametrosPuntos As New ParametrosPuntos_BE

    Private codigo_marca_sucursal As Integer

    Private flag_promocion_cruzada As Boolean
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Inicio()
    End Sub
    ''' <summary>
    ''' Every change of the combo value, whether typed or picked by the user or assigned in code,
    ''' switches the working company.
    ''' </summary>
    Private Sub comboEmpresa_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged
        Cambiar_Empresa()
    End Sub
    ''' <summary>
    ''' Runs only after FormClosing has let the close go ahead, so Main_Inicio comes back only when
    ''' the user confirmed exit.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Main_Inicio.Show()
    End Sub
    Private Sub Main_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No cancels the close, so FormClosed does not run and this window stays open.
        If MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub
    Private Sub btnAfiliado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAfiliado.ItemClick
    End Sub
    ''' <summary>
    ''' Only the seven buttons listed here depend on register access. btnCuentasXCobrar is set in
    ''' Inicio from the credential, and the remaining buttons keep their designer visibility.
    ''' </summary>
    Public Sub valida_usuario()
        ' BarItemVisibility.Always shows and Never hides, so each button shows only when the user
        ' has register access to its program. The designer starts btnRegDocumento as Never, so it
        ' stays hidden unless access is granted here.
        Me.btnRegDocumento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.DOCUMENTOS, eTipoAcceso.TIPO_REGISTRO), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Me.btnAlmacen.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ALMACENES_DOC, eTipoAcceso.TIPO_REGISTRO), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Me.btnZona.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ZONAS_DOC, eTipoAcceso.TIPO_REGISTRO), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Me.btnArea.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.AREAS_DOC, eTipoAcceso.TIPO_REGISTRO), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Me.btnFila.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FILAS_DOC, eTipoAcceso.TIPO_REGISTRO), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Me.btnUbicacion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.UBICACIONES_DOC, eTipoAcceso.TIPO_REGISTRO), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Me.btnTipo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TIPOS_DOC, eTipoAcceso.TIPO_REGISTRO), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
    End Sub
    Public Sub Inicio()
        Try
            valida_usuario()

            ' The deployed version is appended to the caption only for network (ClickOnce)
            ' installs. Otherwise the caption is left as it is.
            If My.Application.IsNetworkDeployed Then
                Me.BarStaticItem1.Caption += " - " + My.Application.Deployment.CurrentVersion.ToString
            End If

            Me.gNombreUsuario.Caption = My.MySettings.Default.usuario_nombre

            ' Switches the application culture to Peruvian Spanish, so later number and date
            ' formatting on this thread follows it.
            My.Application.ChangeCulture("es-PE")

            ' If the user has no company rows assigned, the full company list from Lista_CB("") is
            ' used instead.
            TB_Empresa = UsuarioBL.empresaPorUsuarios(System.Configuration.ConfigurationManager.AppSettings("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If

            Me.comboEmpresa.Enabled = False
            Filas_Empresa = TB_Empresa.Select("flag_default='S'")
            If Filas_Empresa.Length > 0 Then
                comboEmpresa.EditValue = Filas_Empresa(0).Item("idempresa")
            Else
                ' With no default company, each row is assigned in turn, so the combo ends on the
                ' last row. An empty table leaves EditValue unchanged.
                For Each row As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = (row.Item("idempresa"))
                Next
            End If
            Me.comboEmpresa.Enabled = True

            ' The filter is built by string concatenation. For example, EditValue 3 gives
            ' idempresa='3'. A Nothing value gives idempresa='', which matches no row, so no
            ' settings are written.
            Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            ' Normally one row matches. If several match, the last one sets the caption and keys.
            For Each row In Filas_Empresa
                Me.Text = row.Item("empresa")
                System.Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", row.Item("idempresa"))
                System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", row.Item("idempresa"))
            Next

            ' Or does not short-circuit, so all four comparisons run. The accounts-receivable
            ' button shows only for these four credentials.
            If General.CredencialSistema = eCredencial.Admin Or General.CredencialSistema = eCredencial.Administrador Or General.CredencialSistema = eCredencial.AdminPos Or General.CredencialSistema = eCredencial.SupervisorPos Then
                Me.btnCuentasXCobrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                Me.btnCuentasXCobrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        Catch ex As Exception
            ' Any exception stops the remaining steps. For example, a failure while loading
            ' companies leaves the caption and btnCuentasXCobrar in their designer state, and only
            ' this alert is shown.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub
    ''' <summary>
    ''' Copies three company flags from parametrosPorEmpresa into AppSettings. A key missing from
    ''' the Hashtable reads as Nothing.
    ''' </summary>
    Public Sub parametrosEmpresa()
        Dim User_Parametros As New Hashtable
        User_Parametros = Parametro_BL.parametrosPorEmpresa()
        System.Configuration.ConfigurationManager.AppSettings.Set("flag_tiene_pos", User_Parametros("flag_tiene_pos"))
        System.Configuration.ConfigurationManager.AppSettings.Set("flag_tiene_ticket", User_Parametros("flag_tiene_ticket"))
        System.Configuration.ConfigurationManager.AppSettings.Set("flag_numerador_caja", User_Parametros("flag_numerador_caja"))
    End Sub
    Public Sub Cambiar_Empresa()
        Try
            Dim Form_Init As System.Windows.Forms.Form
            ' MdiChildren returns an array, so closing and disposing forms inside the loop does
            ' not change the collection being iterated. The forms are gone before the company keys
            ' change.
            For Each Form_Init In Me.MdiChildren
                Form_Init.Close()
                Form_Init.Dispose()
            Next
            ' A null or non-numeric combo value skips the update. The child forms have already
            ' been closed by then, but the previous company keys stay in place.
            If IsNumeric(comboEmpresa.EditValue) Then
                Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each row In Filas_Empresa
                    Me.Text = row.Item("empresa")
                    System.Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", row.Item("idempresa"))
                    System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", row.Item("idempresa"))
                Next
            End If

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Public Sub New()
        ' The BonusSkins assembly is registered and form skinning is enabled before
        ' InitializeComponent, so skin names set in the designer can be resolved when the controls
        ' are created.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()

    End Sub
    Public Sub MyHandler(ByVal sender As Object, ByVal args As System.UnhandledExceptionEventArgs)

    End Sub
    ''' <summary>
    ''' Each maintenance button creates a new form instance on every click and leaves its hosting to
    ''' launchRibbon, with this window as the parent argument.
    ''' </summary>
    Private Sub btnAlmacen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAlmacen.ItemClick
        Dim f As New Mantenimientos.Win.Man_Almacen_Doc
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub
    Private Sub btnZona_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZona.ItemClick
        Dim f As New Mantenimientos.Win.Man_Zona_Doc
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub
    Private Sub btnArea_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnArea.ItemClick
        Dim f As New Mantenimientos.Win.Man_AreaUbicacion_Doc
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub
    Private Sub btnFila_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFila.ItemClick
        Dim f As New Mantenimientos.Win.Man_Fila_Doc
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub
    ''' <summary>
    ''' Reads idempresa, so it needs Inicio or Cambiar_Empresa to have set that key first. It then
    ''' copies the company's address, phone, report header, RUC and the fiscal and cd branch ids
    ''' into AppSettings.
    ''' </summary>
    Sub Empresa()

        Dim ea As New Empresa_BE
        ea = Empresa_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings("idempresa"), False)

        System.Configuration.ConfigurationManager.AppSettings.Set("direccion_empresa", ea.Direccion)
        System.Configuration.ConfigurationManager.AppSettings.Set("telefono_empresa", ea.Telefono)
        System.Configuration.ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", ea.Cabecera_Reporte)
        System.Configuration.ConfigurationManager.AppSettings.Set("ruc_empresa", ea.RUC)
        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal_fiscal", ea.idsucursal_fiscal)
        System.Configuration.ConfigurationManager.AppSettings.Set("idsucursal_cd", ea.idsucursal_cd)
    End Sub
    Private Sub btnRegDocumento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegDocumento.ItemClick
        Dim f As New Mantenimientos.Win.RegistroDocumentos
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub

    ''' <summary>
    ''' The attendance, schedule and worker-data buttons are not checked in valida_usuario, so their
    ''' visibility comes only from the designer.
    ''' </summary>
    Private Sub btnAnalisisAsistencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisAsistencia.ItemClick
        Dim f As New Mantenimientos.Win.RegAsistencias
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub

    Private Sub btnDatosComplementarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDatosComplementarios.ItemClick
        Dim f As New Mantenimientos.Win.DatosComplementariosTrabajador
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub

    Private Sub btnAsignarHorario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAsignarHorario.ItemClick
        Dim f As New Mantenimientos.Win.AsignarHorario
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub

    Private Sub btnRegistrarHorario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistrarHorario.ItemClick
        Dim f As New Mantenimientos.Win.RegistrarHorario
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub

    Private Sub btnUbicacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUbicacion.ItemClick
        Dim f As New Mantenimientos.Win.Man_Ubicacion_Doc
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub

    Private Sub btnTipo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipo.ItemClick
        Dim f As New Mantenimientos.Win.Man_Tipo_Doc
        Mantenimientos.Win.Util.launchRibbon(Me, f)
    End Sub
End Class
