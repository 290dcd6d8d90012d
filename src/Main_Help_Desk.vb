' Runs the help-desk main window: on load it hides ribbon buttons the current user may not
' consult, fills the company selector from the user's companies (or from all companies), picks
' one, and writes that company's id and details into the process-wide AppSettings collection.
' Picking another company closes every MDI child and reloads those settings. Most ribbon handlers
' create a new screen, label it through its Tag and hand it to Util.launchRibbon. The constructor
' hooks an AppDomain-wide unhandled-exception handler that records an incident with a screenshot,
' and that hook is removed when the form closes, after a Yes/No confirmation, before Main_Inicio
' is shown again.
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessEntities.Definiciones
Imports SoluPos.BusinessLogic
Imports Mantenimientos.Win
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTabbedMdi
Imports System.Data
Imports System.Configuration
Imports System.Deployment
Imports System.Reflection
Imports System.Windows.Forms

Public Class Main_Help_Desk
    ''' <summary>
    ''' Company list loaded in Inicio; Cambiar_Empresa looks rows up in it by idempresa, so it has
    ''' to be filled before the selection changes.
    ''' </summary>
    Dim TB_Empresa As New DataTable
    ''' <summary>
    ''' Rows matching the selected idempresa; when several match, the last one processed decides the
    ''' caption and settings.
    ''' </summary>
    Dim Filas_Empresa() As DataRow

    ''' <summary>
    ''' Skin registration runs before InitializeComponent so the controls it builds can use the
    ''' registered skins; the exception hook is added last.
    ''' </summary>
    Sub New()
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        ' Required for Visual Studio Support to work properly
        DevExpress.Skins.SkinManager.EnableFormSkins()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Dim currentDomain As AppDomain = AppDomain.CurrentDomain
        ' The handler is attached to the whole AppDomain, so it sees unhandled exceptions from
        ' anywhere in the process; Main_FormClosed detaches it.
        AddHandler currentDomain.UnhandledException, AddressOf MyHandler

    End Sub

    ''' <summary>
    ''' Builds an Incidencias_BE from the exception and the machine, then passes it to
    ''' Incidencia_BL.nuevo; fields with no source data get empty strings.
    ''' </summary>
    Sub MyHandler(sender As Object, args As UnhandledExceptionEventArgs)

        ' DirectCast performs no conversion, so ExceptionObject is expected to already be a
        ' System.Exception.
        Dim e As System.Exception = DirectCast(args.ExceptionObject, System.Exception)

        ' The first address of the local host's AddressList becomes the incident IP below.
        Dim iphe As System.Net.IPHostEntry = System.Net.Dns.GetHostByName(System.Net.Dns.GetHostName)
        Dim CurrentIPAddress() As Net.IPAddress = iphe.AddressList

        Dim objIncidencia As Incidencias_BE
        Console.WriteLine("MyHandler caught : " + e.Message)

        objIncidencia = New Incidencias_BE
        ' The screenshot is taken at the moment the exception reaches this handler.
        objIncidencia.imagen = Incidencia_BL.capturarPantalla
        objIncidencia.IP = CurrentIPAddress(0).ToString
        objIncidencia.maquina = System.Net.Dns.GetHostName
        objIncidencia.message = e.Message
        objIncidencia.inner_exception = ""
        objIncidencia.target_site = e.TargetSite.Name
        objIncidencia.stack_trace = e.StackTrace
        objIncidencia.Telefono_usuario = ""
        objIncidencia.Data = ""
        objIncidencia.Email = ""
        objIncidencia.Idmodulo = eModulo.HelpDesk
        ' Same AppSettings key Inicio uses to list the user's companies.
        objIncidencia.codigo_usuario = ConfigurationManager.AppSettings("usuario_id")
        Incidencia_BL.nuevo(objIncidencia)
    End Sub

    ''' <summary>
    ''' Permissions are applied first in Inicio, so hidden buttons are already set when the company
    ''' loads.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        Inicio()

    End Sub

    Private Sub comboEmpresa_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged

        Cambiar_Empresa()

    End Sub


    ''' <summary>
    ''' Runs only when closing was not cancelled in Main_FormClosing.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        RemoveHandler AppDomain.CurrentDomain.UnhandledException, AddressOf MyHandler
        Main_Inicio.Show()

    End Sub

    ''' <summary>
    ''' Answering No sets Cancel, so FormClosed and its cleanup do not run and the window stays
    ''' open.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim rpta As Integer
        rpta = MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' MessageBox.Show returns a DialogResult; its value is compared here with the Integer
        ' constant vbNo.
        If rpta = vbNo Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Each button stays visible only when UsuarioBL.EsAccesible grants Consulta access to its
    ''' ePrograma; buttons not listed here, such as btnCambioClave, btnActualizarHD,
    ''' btnVisorTxTDinet and btnNC, keep their designer visibility.
    ''' </summary>
    Sub valida_usuario()
        btnBuscarVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BuscarVentas, eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
        btnClientesHD.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ClientesHD, eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
        btnNCPendientes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.NCPendientes_HD, eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
        btnValesConsumo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ValesConsumoHD, eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
        btnSucursales.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SucursalesHD, eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
        btnUsuariosHD.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.UsuariosHD, eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
        btnAlmacen.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Almacenes_HD, eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
        btnPrivilegiosAlmacen.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Privilegios_Almacenes_HD, eTipoAcceso.Consulta) = False, BarItemVisibility.Never, BarItemVisibility.Always)
    End Sub

    ''' <summary>
    ''' Order matters: permissions, user name and culture first, then the company list, the selected
    ''' company, the caption and AppSettings, and finally Empresa() for the company details.
    ''' </summary>
    Sub Inicio()
        Try
            valida_usuario()
            gNombreUsuario.Caption = My.Settings.usuario_nombre
            My.Application.ChangeCulture("es-PE")
            ' A user with no assigned companies falls back to the full list from
            ' Empresa_BL.Lista_CB("").
            TB_Empresa = UsuarioBL.empresaPorUsuarios(ConfigurationManager.AppSettings("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If

            Me.cbEmpresa.DataSource = TB_Empresa
            ' The combo stays disabled while code sets its value, and is enabled again once a
            ' company is chosen.
            Me.comboEmpresa.Enabled = False

            Dim RowPredeterminados() As DataRow

            ' A row flagged 'S' is the default; with several flagged rows, the first one returned
            ' is used.
            RowPredeterminados = TB_Empresa.Select("flag_default='S'")

            If RowPredeterminados.Length > 0 Then
                comboEmpresa.EditValue = RowPredeterminados(0).Item("idempresa")
            Else
                ' With no default, every row's id is assigned in turn, so the last one stays
                ' selected; for ids 4, 7, 9 the selection ends at 9.
                For Each row As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = row("idempresa")
                Next row

            End If
            comboEmpresa.Enabled = True

            ' The filter compares idempresa with the selected value as a quoted literal; with no
            ' match, the caption and settings keep their previous values.
            Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")

            For Each Fila As DataRow In Filas_Empresa
                Me.Text = Fila("empresa")
                ' Only codigo_empresa is written here; Empresa() reads the idempresa key, which
                ' Cambiar_Empresa writes.
                System.Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
            Next

            Empresa()
        Catch ex As Exception
            ' Any failure during startup is shown as an alert with the exception message instead
            ' of propagating.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Cambiar_Empresa()
        Dim BarraForm As Form
        Dim i As Int16
        Try
            i = 0
            ' MdiChildren returns an array of the children, so closing and disposing them inside
            ' the loop does not disturb the iteration; no open screen keeps the previous company's
            ' settings.
            For Each BarraForm In Me.MdiChildren
                BarraForm.Close()
                BarraForm.Dispose()
            Next BarraForm

            ' An empty or non-numeric selection only closes the children; the company settings are
            ' left unchanged.
            If IsNumeric(comboEmpresa.EditValue) Then
                Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each Fila As DataRow In Filas_Empresa
                    Me.Text = Fila("empresa")
                    System.Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
                    ' Both keys receive the same id; Empresa() reads idempresa.
                    System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", Fila("idempresa"))
                Next
                Empresa()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the company whose id is in AppSettings idempresa and copies its address, phone, report
    ''' header, RUC and retention-agent flag into AppSettings; a missing or non-numeric id makes
    ''' CInt throw, which the callers' Try blocks turn into an alert.
    ''' </summary>
    Sub Empresa()

        Dim oempresa_BE As New Empresa_BE
        oempresa_BE = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings("idempresa")), True)

        System.Configuration.ConfigurationManager.AppSettings.Set("direccion_empresa", oempresa_BE.Direccion)
        System.Configuration.ConfigurationManager.AppSettings.Set("telefono_empresa", oempresa_BE.Telefono)
        System.Configuration.ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", oempresa_BE.Cabecera_Reporte)
        System.Configuration.ConfigurationManager.AppSettings.Set("ruc_empresa", oempresa_BE.RUC)
        System.Configuration.ConfigurationManager.AppSettings.Set("agente_retencion", oempresa_BE.Flag_Agente_Retencion)

        ' A nonzero Idcolor is read as a packed ARGB value for the combo background; 0 means no
        ' color and gives white.
        If oempresa_BE.Idcolor <> 0 Then
            comboEmpresa.Edit.Appearance.BackColor = Color.FromArgb(oempresa_BE.Idcolor)
        Else
            comboEmpresa.Edit.Appearance.BackColor = Color.White
        End If

    End Sub


    ''' <summary>
    ''' Same pattern as the other screen buttons: a new instance, labelled through its Tag, handed
    ''' to Util.launchRibbon.
    ''' </summary>
    Private Sub btnClienes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim tag As New Clientes
        tag.Tag = "Clientes"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnParteEntrada_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim tag As New ParteEntrada
        tag.Tag = "ParteEntrada"
        Util.launchRibbon(Me, tag)
    End Sub
    Private Sub btnGuiaRemision_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim tag As New GuiaRemision
        tag.Tag = "GuiaRemision"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnParteSalida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim tag As New ParteSalida
        tag.Tag = "ParteSalida"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnCambioClave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim form As New Mantenimientos.Win.CambioClave

        ' Modal dialog; ShowDialog does not dispose the form, so it is disposed explicitly once
        ' the dialog closes.
        form.ShowDialog()
        form.Dispose()

    End Sub

    Private Sub btnSucursales_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSucursales.ItemClick
        Dim tag As New Mantenimientos.Win.Sucursales
        ' The module id is set before launch so the Sucursales screen receives it.
        tag.idModulo = eModulo.HelpDesk
        tag.Tag = "Sucursales"
        Util.launchRibbon(Me, tag)
    End Sub


    Private Sub btnBuscarVentas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscarVentas.ItemClick
        Dim tag As New Mantenimientos.Win.BuscarDocumentosVentas
        tag.Tag = "Doc. Ventas"
        Util.launchRibbon(Me, tag)
    End Sub


    Private Sub btnClientesHD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClientesHD.ItemClick
        ' Opened directly as an MDI child instead of through Util.launchRibbon; the form is new
        ' and never visible yet, so Show runs and each click opens another instance.
        Dim form As New Mantenimientos.Win.Clientes
        form.MdiParent = Me
        form.Idmodulo = eModulo.HelpDesk
        If form.Visible Then
            form.Focus()
        Else
            form.Show()
        End If
    End Sub

    Private Sub btnActualizarHD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizarHD.ItemClick
        ' Only Main_Administrador's update routine is used; the form is never shown and is
        ' disposed right after.
        Dim form As New Main_Administrador
        form.InstallUpdateSyncWithInfo()
        form.Dispose()
    End Sub

    Private Sub btnUsuariosHD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUsuariosHD.ItemClick
        Dim tag As New Mantenimientos.Win.Usuario_Lista
        tag.Tag = "Usuarios"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnNCPendientes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNCPendientes.ItemClick
        Dim tag As New Mantenimientos.Win.HD_NC_Pendientes_Fusion
        tag.Tag = "NC Pendientes"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnValesConsumo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnValesConsumo.ItemClick
        Dim tag As New Mantenimientos.Win.ValesConsumo
        tag.Tag = "Vales Consumo"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnAlmacen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAlmacen.ItemClick
        Dim tag As New Mantenimientos.Win.Man_Almacen
        tag.Tag = "Almacenes"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnPrivilegiosAlmacen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrivilegiosAlmacen.ItemClick
        Dim tag As New Mantenimientos.Win.PrivilegiosAlmacen
        tag.Tag = "Privilegios de Almacenes"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnVisorTxTDinet_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVisorTxTDinet.ItemClick
        Dim tag As New Mantenimientos.Win.HD_Visor_TxT_Dinet
        tag.Tag = "Visor TxT Dinet"
        ' Text is set together with Tag so the window caption shows the same label.
        tag.Text = "Visor TxT Dinet"
        Util.launchRibbon(Me, tag)
    End Sub

    Private Sub btnNC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNC.ItemClick
        Dim tag As New Mantenimientos.Win.HD_Visor_NC
        tag.Tag = "Visor NC"
        tag.Text = "Visor NC"
        Util.launchRibbon(Me, tag)
    End Sub
End Class
