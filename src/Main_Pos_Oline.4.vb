' Main ribbon window of the point-of-sale client. On load it shows or hides each ribbon button
' according to the current user's query rights, then runs Inicio and starts the worker thread h1
' on Hilo1. Closing is a two-stage sequence. FormClosing asks the user to confirm. FormClosed
' stops h1, waits for it to end, and then shows Main_Inicio again. The h1 field is the only state
' these handlers share, so h1 must exist before the form can close.
Imports DevExpress.XtraBars
Imports System.Xml.Serialization
Imports DevExpress.XtraEditors
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessEntities.Definiciones
Imports SoluPos.BusinessLogic
Imports DevExpress.XtraSplashScreen
Imports System.Configuration
Partial Public Class Main_Pos_Oline
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Constructor"


#End Region


#Region "Eventos"

    ''' <summary>
    ''' The order matters. Permissions are applied first, Inicio runs next, and the worker thread is
    ''' started only after Inicio returns.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.valida_usuario()
        Catch ex As Exception
            ' A failure while checking permissions only raises an alert with the exception text.
            ' Loading continues, so Inicio and the thread still run even if some buttons were not
            ' updated.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        Me.Inicio()
        ' IsBackground is True, so this thread will not keep the process alive on its own once the
        ' foreground threads finish.
        h1 = New Threading.Thread(AddressOf Hilo1) With {.IsBackground = True}
        h1.Start()
    End Sub


    ''' <summary>
    ''' Every change of the selected company is handed to Cambiar_Empresa, including changes made
    ''' from code.
    ''' </summary>
    Private Sub comboEmpresa_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged
        Me.Cambiar_Empresa()
    End Sub

    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Abort asks the thread to stop. The empty loop then spins on the UI thread until h1
        ' reports it is no longer alive, so Main_Inicio only appears after the worker is gone.
        h1.Abort()
        While h1.IsAlive

        End While
        Main_Inicio.Show()
    End Sub

    ''' <summary>
    ''' FormClosing runs before FormClosed. Answering No sets Cancel, so FormClosed never fires and
    ''' h1 keeps running. Answering Yes lets the close go ahead.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
            Exit Sub
        End If

    End Sub
#End Region

#Region "Metodos"
    Private Sub btnAfiliado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAfiliado.ItemClick

    End Sub
#End Region

#Region "Funciones"


    ''' <summary>
    ''' Every button is handled the same way. EsAccesible is asked whether the user has Consultar
    ''' access to one program. IIf maps True to 0 and False to 1, and that number is cast to
    ''' BarItemVisibility, where 0 is Always and 1 is Never. For example, a user with Consultar
    ''' access to VENTARAPIDA gets 0, and btnVentaRapida is shown.
    ''' </summary>
    Public Sub valida_usuario()
        Me.btnVentaRapida.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.VENTARAPIDA, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnListaVentas.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.LISTADOVENTAS, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnMovimientoCaja.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.MOVIMIENTOCAJA, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnCierreCaja.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.CIERRECAJA, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnGiftCard.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.GIFCARD, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnNotaCredito.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.NOTADECREDITO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnDevolucionDinero.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.DEVOLUCIONEFECTIVO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnStockDocumentos.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.STOCKDOCUMENTO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnAnalisisVenta.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTEANALISISVENTA, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnVentaVenderes.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTEVENTASVEN, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnVentasVendedorRDCDetalle.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTEVENTASVEN_DETAV2, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnRankingProducto.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTERANKPROD, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnRankingCliente.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTERANKCLIENTE, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnAvanceMeta.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTEVSMETA, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        ' The buttons from here to btnRankingCliente2 check the same program codes as
        ' btnAnalisisVenta, btnVentaVenderes, btnRankingProducto and btnRankingCliente. Each pair
        ' is therefore always shown or hidden together.
        Me.btnAnalisisVenta2.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTEANALISISVENTA, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnVentaVendedor2.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTEVENTASVEN, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnRankingproductos2.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTERANKPROD, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnRankingCliente2.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTERANKCLIENTE, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnEntreTiendas.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.REPORTEENTRETIENDAS, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnSerieDocumento.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.SERIEDOCUMENTO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnListaPrecios.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.LISTAPRECIO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnTipoPrecio.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.TIPOPRECIO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnTipoCambio.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.TIPODECAMBIO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnFormaPago.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.FORMAPAGO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnVendedores.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.VENDEDOR, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnProveedores.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.PROVEEDOR, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnProductos.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.PRODUCTO, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        Me.btnParametros.Visibility = CType(IIf(UsuarioBL.EsAccesible(ePrograma.PARAMETROS, eTipoAcceso.Consultar) = True, 0, 1), DevExpress.XtraBars.BarItemVisibility)
        ' This check is applied after the permission checks and overrides them for two whole
        ' ribbon groups. Contains is case-sensitive, so a usuario_id of "ventas01" does not match.
        ' If the key is absent, AppSettings returns Nothing and Contains throws. The Try in
        ' Main_Load then catches it, after all the buttons above have already been set.
        If ConfigurationManager.AppSettings("usuario_id").Contains("VENTAS") Then
            RibbonPageGroup12.Visible = False
            RibbonPageGroup4.Visible = False
        End If


    End Sub

#End Region

End Class
