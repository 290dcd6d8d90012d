' The partial form class is the main ribbon window of the distribution module. Its constructor
' registers skins and a process-wide unhandled-exception handler, which records an incident with a
' screenshot, host data and the stack trace. On load, Inicio hides the ribbon items the user may
' not open, then loads the user's companies and picks one. It writes the chosen company into the
' combo, the window title and the "codigo_empresa" setting, then calls Cargar_Variables,
' Libro_Automatico and Empresa in that order. Changing the combo runs Cambiar_Empresa, and closing
' asks for confirmation before detaching the handler and showing Main_Inicio again.
Imports System.Configuration
Imports SoluPos.BusinessEntities.Definiciones
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic

Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.UserSkins

Partial Public Class Main_Distribucion
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        ' TB_Empresa gets an empty table first, so it is not Nothing at any point before Inicio
        ' replaces it with the real company list.
        TB_Empresa = New DataTable()
        ' Skins are registered and form skinning is enabled before InitializeComponent, so the
        ' form and its controls are created with the skins already available.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(OfficeSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()

        InitializeComponent()

        ' Set MyHandler as the handler for the
        ' CurrentDomain.UnhandledException event. 
        Dim currentDomain As AppDomain = AppDomain.CurrentDomain
        ' The handler is attached to the whole AppDomain, so it fires for unhandled exceptions on
        ' any thread, not only those raised by this form. FormClosed removes it again, and each
        ' new instance of the form adds its own subscription.
        AddHandler currentDomain.UnhandledException, AddressOf MyHandler


    End Sub

    'Handler of the UnhandledException event. The UnhandledExceptionEventArgs parameter is an object from which you can get the exception thrown and examine data stored when the exception was unhandled. 
    Public Sub MyHandler(ByVal sender As Object, ByVal args As UnhandledExceptionEventArgs)

        Dim e As Exception = CType(args.ExceptionObject, Exception)

        ' The host name is resolved to its address list, and only the first entry of that list is
        ' stored as the incident's IP.
        Dim hostName As String = System.Net.Dns.GetHostName
        Dim ipEntry As System.Net.IPHostEntry = System.Net.Dns.GetHostByName(hostName)
        Dim addr As Net.IPAddress() = ipEntry.AddressList

        'capturar error
        Console.WriteLine("MyHandler caught : " + e.Message)


        ' The incident record is filled from the exception and the machine. Fields with no source
        ' here are set to empty strings, the module is fixed to Distribucion, and the user id is
        ' read from the "usuario_id" app setting.
        Dim obj As New Incidencias_BE
        ' The screenshot is taken inside the handler, so it shows the screen as it was when the
        ' exception went unhandled.
        obj.imagen = Incidencia_BL.capturarPantalla()
        obj.IP = addr(0).ToString
        obj.maquina = System.Net.Dns.GetHostName()
        obj.message = e.Message
        obj.inner_exception = ""
        obj.target_site = e.TargetSite.Name
        obj.stack_trace = e.StackTrace
        obj.Telefono_usuario = ""
        obj.Data = ""
        obj.Email = ""
        obj.Idmodulo = eModulo.Distribucion
        obj.codigo_usuario = ConfigurationManager.AppSettings("usuario_id")

        ' The handler only stores the incident through Incidencia_BL.nuevo; it does not stop the
        ' runtime from ending the process after an unhandled exception.
        Incidencia_BL.nuevo(obj)



    End Sub

    Private Sub Main_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' All start-up work runs on Load, once InitializeComponent has created the ribbon items
        ' and combo boxes that Inicio uses.
        Inicio()
    End Sub

    Private Sub comboEmpresa_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles comboEmpresa.EditValueChanged
        ' Runs each time the selected company in the ribbon combo changes.
        Cambiar_Empresa()
    End Sub

    Private Sub Main_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The domain-wide handler is detached here so that a closed form no longer records
        ' incidents. Main_Inicio is then shown again.
        RemoveHandler AppDomain.CurrentDomain.UnhandledException, AddressOf MyHandler
        Main_Inicio.Show()
    End Sub

    Private Sub Main_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Dim result As DialogResult = MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, _
                                                  MessageBoxIcon.Question)

        ' Answering No cancels the close, so FormClosed and its cleanup do not run, and the form
        ' stays open.
        If (result = DialogResult.No) Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Runs one access check per ribbon item, and each check uses eTipoAcceso.General. Because it
    ''' runs first in Inicio, hidden items are hidden before the company data is loaded.
    ''' </summary>
    Sub valida_usuario()

        ' The IIf result sets the DevExpress BarItemVisibility value: Always shows the item and Never hides
        ' it. Each ribbon item is shown only when the user has General access to its program.
        btnLiquidacionVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnLiquidacionVentas, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnliquidacionComodato.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnLiquidacionComodato, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnliquidacionCaja.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnLiquidacionCaja, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' btnCuentaCorriente is driven by the rbtnLiquidacionComodato permission and btnAdelantos
        ' by rbtnLiquidacionCaja. Each therefore shows and hides together with the liquidation
        ' button that uses the same program.
        btnCuentaCorriente.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnLiquidacionComodato, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAdelantos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnLiquidacionCaja, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnRegularizacion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnRegularizacion, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTransferencia.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnTransferencia, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnCheques.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnCheques, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        ' btnAnalisisOD follows the rbtnAnalisisOC program, so it is not controlled by a
        ' permission of its own name.
        btnAnalisisOD.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnAnalisisOC, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnContabilizarVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnContabilizarVentas, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnRegistroVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnRegistroVentas, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnComodato.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnComodato, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnDepositosGarantia.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnDepositosGarantia, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnControlActivos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnControlActivos, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnContratos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnContratos, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnIngresoOC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnIngresoOC, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnParteEntrada.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnParteEntrada, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnGuiaIngreso.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnGuiaIngreso, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnGuiaRemision.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnGuiaRemision, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnParteSalida.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnParteSalida, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnDevoluciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnDevoluciones, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnOrdenDistribucion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnOrdenDistribucion, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnAnalisisLiquidacion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnAnalisisLiquidacion, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnAnalisisStock.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnAnalisisStock, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnStock.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnStock, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnOrdenCompra.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnOrdenCompra, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnBandejaAprobacion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnBandejaAprobacion, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        ' btnSerieDocumento and btnProductos both test rbtnProductos, so a user sees either both
        ' of them or neither.
        btnSerieDocumento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnProductos, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnProductos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnProductos, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnClienes.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnClientes, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnListaPrecios.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnListaPrecios, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTipoPrecio.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnTipoPrecio, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnTipoCambio.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnTipoCambio, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnVendedores.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnVendedores, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnFormaPago.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnFormaPago, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnZonas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnZonas, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnRutas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnRutas, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnModulos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.rbtnModulos, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)


        btnAnalisisVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnAnalisisVentas, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnVentasVendedor.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnVentasVendedor, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnRankingProducto.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnRankingProducto, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnRankingCliente.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnRankingCliente, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnComisiones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnComisiones, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnLiquidacionCajaDiario.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnLiquidacionCajaDiario, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnReporteLiquidacion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnReporteLiquidacion, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        btnRecordVendedor.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnRecordVendedor, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnRecordCliente.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.btnRecordCliente, eTipoAcceso.General), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

    End Sub

    Sub Inicio()
        ' The steps run in a fixed order inside one Try. If any step throws, the remaining steps
        ' are skipped and only the alert in the Catch is shown.
        Try
            valida_usuario()

            gNombreUsuario.Caption = My.Settings.usuario_nombre

            ' From this point on, number and date formatting and parsing on this thread follow the
            ' es-PE culture, which covers every step below.
            My.Application.ChangeCulture("es-PE")

            'DATOS DE EMPRESAS SEGUN EL USUARIO
            TB_Empresa = UsuarioBL.empresaPorUsuarios(ConfigurationManager.AppSettings("usuario_id"))
            ' If the user has no companies assigned, the list comes from Empresa_BL.Lista_CB
            ' instead. This way the combo is still filled when the user has no assignment.
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If

            cbEmpresa.DataSource = TB_Empresa
            ' The combo is bound to TB_Empresa and stays disabled while the starting company is
            ' chosen. It is enabled again once the value is set.
            comboEmpresa.Enabled = False

            Dim Fila_Empresa_Default() As DataRow = TB_Empresa.Select("flag_default='S'")
            ' A row flagged 'S' wins, and if several rows carry the flag, the first one returned
            ' by Select is used. Without a flagged row, the loop assigns every idempresa in turn,
            ' so the last row ends selected. For example, rows 01, 02 and 03 with no flag select
            ' 03. An empty table leaves EditValue unchanged.
            If Fila_Empresa_Default.Length > 0 Then
                comboEmpresa.EditValue = Fila_Empresa_Default(0)("idempresa")
            Else
                For Each Fila As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = Fila("idempresa")
                Next
            End If

            comboEmpresa.Enabled = True
            ' The filter text is built by concatenating the selected id. For example, id 02 gives
            ' "idempresa='02'". Each matching row sets the window title from its "empresa" column
            ' and stores its id under "codigo_empresa", so the last match wins if ids repeat. The
            ' matching rows are also kept in Filas_Empresa.
            Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each Fila As DataRow In Filas_Empresa
                Me.Text = Fila("empresa")
                ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
            Next

            ' Cargar_Variables, Libro_Automatico and Empresa are called only after the company id
            ' has been stored in "codigo_empresa" and shown in the title.
            Cargar_Variables()

            Libro_Automatico()

            Empresa()


        Catch ex As Exception
            ' The alert shows a fixed support message, with ex.Message as its detail text and the
            ' problema resource as its image.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
