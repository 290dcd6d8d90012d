' Main window of the commercial module, built as a skinned DevExpress ribbon form. On construction
' it applies the skin and registers MyHandler, so any unhandled exception in the application
' domain is saved as an incident with a screenshot, the host address and the stack trace. Changing
' the company combo refreshes company-level state and then runs CargarSucursal, which copies
' branch values into the in-memory AppSettings where other code reads them. Closing the form asks
' for confirmation. Once it has closed, the form detaches its exception handler and shows
' Main_Inicio again.
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports System.Net.Mail
Imports System.Net
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports System.Configuration
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports RabbitMQ.Client
Imports System.ComponentModel


Partial Public Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Dim TB_Empresa As New System.Data.DataTable
    Dim TBTipoCambio As New System.Data.DataTable
    Dim BE_Tipo_Cambio As New Tipo_Cambio_BE
    Dim BE_Pto_Vta As New ParametroComercialVenta_BE
    Dim BE_Lta_Prec As New ListaPrecio_BE
    Public Sub New()
        ' The skin assembly is registered and the style chosen before InitializeComponent, so the
        ' controls are created with this look from the start.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("MetropolisDark 4 Touch")
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()
        Dim currentDomain As AppDomain = AppDomain.CurrentDomain
        ' The handler is attached at AppDomain level, so exceptions from any thread reach
        ' MyHandler, not only those from this form; Main_FormClosed removes it.
        AddHandler currentDomain.UnhandledException, AddressOf MyHandler


    End Sub
    Sub MyHandler(ByVal sender As Object, ByVal args As UnhandledExceptionEventArgs)

        ' The whole report runs inside Try, so a failure while building or saving the incident is
        ' only written to the console and does not raise another unhandled exception.
        Try

            Dim e As Exception = DirectCast(args.ExceptionObject, Exception)
            Dim IP As System.Net.IPHostEntry = System.Net.Dns.GetHostByName(System.Net.Dns.GetHostName())
            Dim IPA() As System.Net.IPAddress = IP.AddressList


            Dim incidencias As Incidencias_BE = New Incidencias_BE
            incidencias.imagen = Incidencia_BL.capturarPantalla()
            ' Only the first address returned by the host lookup is recorded; on a machine with
            ' several adapters, that is whichever comes first in AddressList.
            incidencias.IP = IPA(0).ToString()
            incidencias.maquina = Dns.GetHostName
            incidencias.message = e.Message()
            ' Fields with no data are sent as empty strings rather than left unset.
            incidencias.inner_exception = ""
            incidencias.target_site = e.TargetSite.Name
            incidencias.stack_trace = e.StackTrace
            incidencias.Telefono_usuario = ""
            incidencias.Data = ""
            incidencias.Email = ""
            incidencias.Idmodulo = General.eModulo.Comercial
            incidencias.codigo_usuario = System.Configuration.ConfigurationManager.AppSettings("usuario_id")


            Incidencia_BL.nuevo(incidencias)


        Catch ex As Exception
            Console.Write(ex.Message())


        End Try



    End Sub
    Private Sub Main_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Inicio()
    End Sub
    Private Sub comboEmpresa_EditValueChanged(sender As Object, e As EventArgs) Handles comboEmpresa.EditValueChanged
        ' CargarSucursal runs last, after the two company-level calls, so the branch settings it
        ' writes follow the company change.
        Cambiar_Empresa(0)
        Empresa()
        CargarSucursal()
    End Sub

    Public Sub CargarSucursal()
        Dim be As New Sucursal_BE
        ' Val returns 0 for a missing or non-numeric setting, so the branch lookup only runs when
        ' idsucursal holds a positive number.
        If (Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0) Then
            be = Sucursal_BL.traerSucursalPorID(CInt(System.Configuration.ConfigurationManager.AppSettings("idsucursal")))
            ' AppSettings.Set changes only the in-memory collection and never writes the config
            ' file, so these values last for the current run only.
            ConfigurationManager.AppSettings.Set("idtipo_sucursal", CStr(be.tipo_sucursal))
            ConfigurationManager.AppSettings.Set("IsFacElectronica", be.flag_factura_electronica)
            ' The flag is compared as the text "1", so no other value turns on the name overrides
            ' below.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ' When company id is 4, all three name settings are replaced with the same fixed
                ' text.
                If ConfigurationManager.AppSettings("idempresa") = 4 Then
                    ConfigurationManager.AppSettings.Set("razon_social_pos", "EMPRESA MODELO")
                    ConfigurationManager.AppSettings.Set("RazonSocialEmisor", "EMPRESA MODELO")
                    ConfigurationManager.AppSettings.Set("NombreComercialEmisor", "EMPRESA MODELO")
                End If
            End If
        End If

    End Sub

    Private Sub Main_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Detaching here stops the closed form from still handling application-wide exceptions.
        RemoveHandler AppDomain.CurrentDomain.UnhandledException, AddressOf MyHandler
        ' Closing this window brings the user back to Main_Inicio instead of ending the session.
        Main_Inicio.Show()
    End Sub

    Private Sub Main_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim result As DialogResult
        result = MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Answering No sets Cancel, which stops the close, so Main_FormClosed and its cleanup do
        ' not run.
        If result = System.Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub btnAfiliado_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

#Region " Windows Form Designer generated code "

    Friend WithEvents RibbonPageGroup27 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup28 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup23 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup24 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup26 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup25 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnalisisDist As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAsignacionGR As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetalleImportaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage9 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup29 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnGCorporativasComercial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImpresionMasivaComercial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImpresionEtiquetasComercial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetalleProductosComercial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisCompras_Comercial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRPL_Comercial As DevExpress.XtraBars.BarButtonItem

#End Region

End Class
