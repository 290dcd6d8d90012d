' Main window of the purchasing module. On load it picks the user's company from TB_Empresa,
' writes that company's id into ConfigurationManager.AppSettings, sets the window title and calls
' Inicio. Choosing another company closes and disposes every MDI child, writes the new id and
' calls Empresa. Ribbon buttons each build a maintenance or transaction form, set some properties
' on it, and pass it with this window to launchRibbon. Closing asks for confirmation and then
' shows Main_Inicio again.
Imports System.Configuration
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.XtraBars.Helpers
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic

Partial Public Class Main_Compras
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Company list filled in Main_Load; comboEmpresa_EditValueChanged searches it by id, so it
    ''' must be loaded before that handler can find any row.
    ''' </summary>
    Dim TB_Empresa As New DataTable

    Public Sub New()
        ' Skins are registered and form skinning enabled before InitializeComponent, so they are
        ' in place when the designer-built controls are created.
        SkinManager.Default.RegisterAssembly(GetType(OfficeSkins).Assembly)
        SkinManager.EnableFormSkins()

        InitializeComponent()
    End Sub
    Public Sub MyHandler(ByVal sender As Object, ByVal args As UnhandledExceptionEventArgs)
    End Sub
    Private Sub Main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Runs only after FormClosing was not cancelled, handing control back to Main_Inicio.
        Main_Inicio.Show()
    End Sub

    Sub parametros()
        ' Calls actualizaParametros on a new edit form, then reads ParametroInventarios_BL.Obtener
        ' and copies four period-lock values into AppSettings, replacing any values set earlier.
        Dim win As New Mantenimientos.Win.ParametrosComprasEdit
        win.actualizaParametros()
        Dim parametro As ParametroInventarios_BE = ParametroInventarios_BL.Obtener()
        ConfigurationManager.AppSettings.Set("flag_bloquear_periodo", parametro.flag_bloquear_periodo)
        ConfigurationManager.AppSettings.Set("fecha_bloqueo_periodo", parametro.fecha_bloqueo_periodo)
        ConfigurationManager.AppSettings.Set("flag_bloqueo_periodo_dia", parametro.Flag_bloquear_periodo_MesCurso)
        ConfigurationManager.AppSettings.Set("dia_bloqueo", parametro.Dia_bloqueo_periodo_MesCurso)
    End Sub

    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No sets Cancel, so the form stays open and FormClosed, with its
        ' Main_Inicio.Show, does not run.
        If MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            gNombreUsuario.Caption = My.Settings.usuario_nombre

            My.Application.ChangeCulture("es-PE")

            ' Starts from the companies linked to the usuario_id setting; if that returns no rows,
            ' it falls back to the whole list from Lista_CB with an empty filter.
            TB_Empresa = UsuarioBL.empresaPorUsuarios(ConfigurationManager.AppSettings("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If
            cbEmpresa.DataSource = TB_Empresa
            ' While the combo is disabled, the EditValueChanged raised by the assignments below
            ' fails the Enabled test and goes to Empresa instead of Inicio.
            comboEmpresa.Enabled = False

            Dim rows() As DataRow
            ' The row with flag_default 'S' wins; without one, the loop leaves the last row
            ' selected, so ids 1, 3, 7 end on 7. An empty table leaves EditValue unchanged.
            rows = TB_Empresa.Select("flag_default='S'")
            If rows.Length > 0 Then
                comboEmpresa.EditValue = rows(0)("idempresa")
            Else
                For Each Fila As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = Fila("idempresa")
                Next
            End If
            comboEmpresa.Enabled = True

            ' Repeats the change handler's lookup so the title and both company keys match the
            ' final selection, whichever branch chose it; codigo_empresa and idempresa always
            ' receive the same id.
            rows = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each Fila As DataRow In rows
                Me.Text = Fila("empresa")
                ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
                ConfigurationManager.AppSettings.Set("idempresa", Fila("idempresa"))
            Next

            Inicio()
        Catch ex As Exception
            ' Any failure during load only shows the alert with the exception text. The form still
            ' opens, possibly with no company selected.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Private Sub comboEmpresa_EditValueChanged(sender As Object, e As EventArgs) Handles comboEmpresa.EditValueChanged
        Try
            ' Forms opened under the previous company are closed and disposed before the company
            ' keys change.
            For Each Formulario As Form In Me.MdiChildren
                Formulario.Close()
                Formulario.Dispose()
            Next

            ' An empty or non-numeric value skips everything below, so after the children are
            ' closed the title and settings keep the old company.
            If IsNumeric(comboEmpresa.EditValue) Then
                Dim rows() As DataRow
                rows = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each Fila As DataRow In rows
                    Me.Text = Fila("empresa")
                    ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
                    ConfigurationManager.AppSettings.Set("idempresa", Fila("idempresa"))
                Next

                ' Inicio runs only when the combo is enabled and the form is still initializing;
                ' every other change goes to Empresa.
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

    Private Sub btnAlmacen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAlmacen.ItemClick
        Dim Win As New Mantenimientos.Win.Man_Almacen
        ' Forms launched with a module tag get General.eModulo.Compras before launchRibbon is
        ' called.
        Win.Idmodulo = General.eModulo.Compras
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnMovimiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimiento.ItemClick
        Dim Win As New Mantenimientos.Win.Man_Almacen_Movimiento
        Win.Idmodulo = General.eModulo.Compras
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnProducto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProducto.ItemClick
        Dim Win As New Mantenimientos.Win.Man_Producto
        Win.ManProductos = True
        Win.Idmodulo = General.eModulo.Compras
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnMarca_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarca.ItemClick
        Dim Win As New Mantenimientos.Win.Man_Marca
        Win.Idmodulo = General.eModulo.Compras
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnFamiliaProductos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFamiliaProductos.ItemClick
        Dim Win As New Mantenimientos.Win.Man_Familia
        Win.Idmodulo = General.eModulo.Compras
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnUnidadMedida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnidadMedida.ItemClick
        Dim Win As New Mantenimientos.Win.Man_Unidad_Medida
        Win.Idmodulo = General.eModulo.Compras
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnProveedor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProveedor.ItemClick
        Dim Win As New Mantenimientos.Win.Man_Proveedor
        Win.Idmodulo = General.eModulo.Compras
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnSolicitud_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSolicitud.ItemClick
        Dim Win As New Mantenimientos.Win.Solicitudes
        Win.Filtrar_usuario = False
        Win.Idmodulo = General.eModulo.Compras
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnRecepcionarReq_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionarSolicitud.ItemClick
        ' Unlike most launches here, no Idmodulo is set on this form.
        Dim Win As New Mantenimientos.Win.SolicitudesRecepcion
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnTranCompraDirecta_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTranCompraDirecta.ItemClick
        Dim Win As New Mantenimientos.Win.CompraDirecta
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub

    Private Sub btnOrdenCompra_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrdenCompra.ItemClick
        ' Obtained through Instance() rather than constructed, then given Filtrar_usuario False
        ' before launching.
        Dim Win As Mantenimientos.Win.Tran_Orden_Compra = Mantenimientos.Win.Tran_Orden_Compra.Instance()
        Win.Filtrar_usuario = False
        Mantenimientos.Win.Util.launchRibbon(Me, Win)
    End Sub
End Class
