' Serves as the main ribbon window for attendance and staff administration. On load it hides the
' ribbon entries that the current user may not explore. It then picks the working company and
' writes that company's id into process-wide AppSettings. After that, ribbon clicks open the
' maintenance, schedule and attendance screens. The company choice flows from TB_Empresa into
' comboEmpresa and from there into the "codigo_empresa" and "idempresa" settings that Empresa
' later reads back. Switching company first closes every open MDI child, and closing this window
' asks for confirmation before Main_Inicio is shown again.
Option Explicit On

Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports System.Configuration
Imports Mantenimientos.Win

Public Class Main_Asistencia

    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Companies offered in comboEmpresa; Inicio fills it, and both Inicio and Cambiar_Empresa
    ''' filter it by the combo's current value.
    ''' </summary>
    Dim TB_Empresa As New DataTable
    Dim TBFormaPagoVenta As New DataTable
    Dim TBPuntosSucursales As New DataTable
    Dim TBPromociones As New DataTable
    Dim TBLiquidaciones As New DataTable
    Dim TBValesAutomaticos As New DataTable
    Dim TBValesXAplicar As New DataTable

    ''' <summary>
    ''' Rows of TB_Empresa matching the selected id; if several match, the last one processed
    ''' decides the title and settings.
    ''' </summary>
    Dim Filas_Empresa() As DataRow

    Dim BE_Tipo_Cambio As New Tipo_Cambio_BE
    Dim BE_Pto_Vta As New ParametroComercialVenta_BE
    Dim BE_Lta_Prec As New ListaPrecio_BE
    Dim BE_Aux As Persona_BE
    Dim BLPuntos As New Puntos_BL
    Dim BEPuntos As New Puntos_BE

    Dim BLParametrosPuntos As New ParametrosPuntos_BL
    Dim BEParametrosPuntos As New ParametrosPuntos_BE

    Dim codigo_marca_sucursal As Integer
    Dim flag_promocion_cruzada As Boolean

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Inicio applies the permissions first. If it fails part-way, the ribbon entries are
        ' still limited to what the user may explore.
        Inicio()

    End Sub

    ''' <summary>
    ''' Every change of the selected company goes through Cambiar_Empresa, which discards any open
    ''' child screens before applying the new company.
    ''' </summary>
    Private Sub comboEmpresa_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged

        Cambiar_Empresa()

    End Sub

    ''' <summary>
    ''' Runs only when FormClosing was not cancelled, and brings back the Main_Inicio window instead
    ''' of leaving no visible form.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Main_Inicio.Show()

    End Sub

    Private Sub Main_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Answering No sets e.Cancel, so the window stays open and FormClosed is not raised.
        If MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If

    End Sub

    Private Sub btnAfiliado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAfiliado.ItemClick

    End Sub

    ''' <summary>
    ''' Each button is shown only when UsuarioBL.EsAccesible grants the Explorar access type on the
    ''' matching program, otherwise it is hidden entirely. IIf evaluates both branches, which is
    ''' harmless here because both are constants. btnCuentasXCobrar is not handled here; Inicio sets
    ''' it by credential instead.
    ''' </summary>
    Public Sub valida_usuario()
        btnRegAsistencia.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Registro_Asistencia, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAnalisisAsistencia.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Analisis_Asistencia, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnDatosComplementarios.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.DatosComplementariosTrabajador, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAsignarHorario.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.AsignarHorarios, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnRegistrarHorario.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.RegistrarHorarios, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnDivision.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Division, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnGerencia.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Gerencia, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnArea.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Area, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnCargo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Cargo, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnModalidad.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Modalidad, Definiciones.eTipoAcceso.Explorar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)


    End Sub

    ''' <summary>
    ''' Applies permissions, shows version and user, sets the culture, selects a company and
    ''' publishes it to AppSettings, in that order. An exception at any step skips the remaining
    ''' steps and only raises an alert.
    ''' </summary>
    Public Sub Inicio()
        Try
            valida_usuario()


            ' Deployment may only be read when the application was network deployed; otherwise the
            ' caption is left unchanged.
            If My.Application.IsNetworkDeployed Then
                BarStaticItem1.Caption = BarStaticItem1.Caption & " - " & My.Application.Deployment.CurrentVersion.ToString
            End If
            gNombreUsuario.Caption = My.Settings.usuario_nombre

            ' Switches the application culture so later number and date formatting follow Peruvian
            ' Spanish conventions.
            My.Application.ChangeCulture("es-PE")
            'empresa
            TB_Empresa = UsuarioBL.empresaPorUsuarios(ConfigurationManager.AppSettings("usuario_id"))
            ' A user with no assigned companies falls back to the list from Empresa_BL.Lista_CB
            ' rather than seeing an empty combo.
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If

            ' The combo is disabled while its value is set programmatically and re-enabled once a
            ' company is chosen.
            comboEmpresa.Enabled = False
            Dim FilasTemp() As DataRow = TB_Empresa.Select("flag_default='S'")
            ' The first row flagged as default wins. Without any default, the loop leaves the last
            ' row selected: for companies 1, 2 and 3 with no flag, the id 3 remains.
            If FilasTemp.Length > 0 Then
                comboEmpresa.EditValue = FilasTemp(0)("idempresa")
            Else
                For Each drFila As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = drFila("idempresa")
                Next
            End If

            comboEmpresa.Enabled = True

            ' The filter quotes the id, so the comparison is made against the column as text; the
            ' title and both settings keys receive the same id.
            Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each drFila As DataRow In Filas_Empresa
                Me.Text = CStr(drFila("empresa"))
                ConfigurationManager.AppSettings.Set("codigo_empresa", CStr(drFila("idempresa")))
                ConfigurationManager.AppSettings.Set("idempresa", CStr(drFila("idempresa")))
            Next

            ' Only these four credential values show the receivables button; every other value
            ' hides it. Or evaluates every comparison, which is harmless for these constant
            ' checks.
            If General.CredencialSistema = 2 Or General.CredencialSistema = 155 Or General.CredencialSistema = 188 Or General.CredencialSistema = 189 Then
                btnCuentasXCobrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnCuentasXCobrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

        Catch ex As Exception
            ' The exception text is shown in an alert, and the form stays open with whatever state
            ' was reached before the failure.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    ''' <summary>
    ''' Copies three per-company flags from Parametro_BL.parametrosPorEmpresa into AppSettings as
    ''' strings, so they can be read like the other settings.
    ''' </summary>
    Public Sub parametrosEmpresa()

        Dim tbParametros As New Hashtable
        tbParametros = Parametro_BL.parametrosPorEmpresa()

        ConfigurationManager.AppSettings.Set("flag_tiene_pos", CStr(tbParametros("flag_tiene_pos")))
        ConfigurationManager.AppSettings.Set("flag_tiene_ticket", CStr(tbParametros("flag_tiene_ticket")))
        ConfigurationManager.AppSettings.Set("flag_numerador_caja", CStr(tbParametros("flag_numerador_caja")))

    End Sub


    ''' <summary>
    ''' Child screens are closed and disposed before the settings change, so none keeps working with
    ''' the previous company. A non-numeric combo value, such as a cleared selection, leaves the
    ''' previous title and settings in place.
    ''' </summary>
    Public Sub Cambiar_Empresa()
        Try
            Dim frm_eliminar As Form

            ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
            ' enumeration.
            For Each frm_eliminar In Me.MdiChildren
                frm_eliminar.Close()
                frm_eliminar.Dispose()
            Next

            If IsNumeric(comboEmpresa.EditValue) Then

                Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each drFila As DataRow In Filas_Empresa
                    Me.Text = CStr(drFila("empresa"))
                    ConfigurationManager.AppSettings.Set("codigo_empresa", CStr(drFila("idempresa")))
                    ConfigurationManager.AppSettings.Set("idempresa", CStr(drFila("idempresa")))

                Next

            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub New()

        ' Skins are registered and form skinning is enabled before InitializeComponent, so the
        ' look set by the designer can be applied when the controls are created.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub MyHandler(ByVal sender As Object, ByVal args As UnhandledExceptionEventArgs)

    End Sub

    Private Sub btnDivision_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDivision.ItemClick
        Dim frmDivision = New MantenimientoDivision()
        ' Each maintenance screen is a new instance per click, handed to Util.launchRibbon with
        ' this form as the first argument.
        Util.launchRibbon(Me, frmDivision)
    End Sub

    Private Sub btnGerencia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGerencia.ItemClick
        Dim frmGerencia = New MantenimientoGerencia()
        Util.launchRibbon(Me, frmGerencia)
    End Sub

    Private Sub btnArea_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnArea.ItemClick
        Dim frmArea = New MantenimientoArea()
        Util.launchRibbon(Me, frmArea)
    End Sub

    Private Sub btnCargo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCargo.ItemClick
        Dim frmCargo = New MantenimientoCargo()
        Util.launchRibbon(Me, frmCargo)
    End Sub

    ''' <summary>
    ''' Depends on "idempresa" already being set by Inicio or Cambiar_Empresa; CInt fails if the
    ''' setting is missing or not numeric. It copies contact, report header, RUC and the fiscal and
    ''' distribution branch ids of that company into AppSettings.
    ''' </summary>
    Public Sub Empresa()

        Dim BE_Empresa As New Empresa_BE
        BE_Empresa = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings("idempresa")), False)

        ConfigurationManager.AppSettings.Set("direccion_empresa", BE_Empresa.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", BE_Empresa.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", BE_Empresa.Cabecera_Reporte)

        ConfigurationManager.AppSettings.Set("ruc_empresa", BE_Empresa.RUC)
        ConfigurationManager.AppSettings.Set("idsucursal_fiscal", CStr(BE_Empresa.idsucursal_fiscal))
        ConfigurationManager.AppSettings.Set("idsucursal_cd", CStr(BE_Empresa.idsucursal_cd))

    End Sub


    Private Sub btnRegAsistencia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegAsistencia.ItemClick
        ' Registration is opened modally and disposed once the dialog returns, unlike the screens
        ' started through launchRibbon.
        Dim frm = New RegistroAsistencias()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnAnalisisAsistencia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisAsistencia.ItemClick
        Dim frm = New RegAsistencias()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnDatosComplementarios_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDatosComplementarios.ItemClick
        Dim frm = New DatosComplementariosTrabajador()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnAsignarHorario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAsignarHorario.ItemClick
        Dim frm = New AsignarHorario()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnRegistrarHorario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistrarHorario.ItemClick
        Dim frm = New RegistrarHorario()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnModalidad_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnModalidad.ItemClick
        Dim frmModalidad = New MantenimientoModalidad()
        Util.launchRibbon(Me, frmModalidad)
    End Sub

    Private Sub btnCambioClave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        ' Opened modally like the registration screen and disposed after it closes.
        Dim frm = New CambioClave()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnActualización_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualización.ItemClick
        ' A Main_Administrador instance is created only to run its update routine and is disposed
        ' without ever being shown.
        Dim generador = New Main_Administrador()
        generador.InstallUpdateSyncWithInfo()
        generador.Dispose()
    End Sub


    ''' <summary>
    ''' Opens AnalisisAsistencia; valida_usuario does not set this button's visibility, so it keeps
    ''' the visibility set by the designer.
    ''' </summary>
    Private Sub btnRepMarcaciones_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRepMarcaciones.ItemClick
        Dim frm = New AnalisisAsistencia()
        Util.launchRibbon(Me, frm)
    End Sub
End Class
