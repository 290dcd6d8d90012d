' Main ribbon window of the operations module: it picks the working company and copies that
' company's data and parameters into the process-wide AppSettings, where other code reads them as
' shared state. Inicio runs once on load, and Cambiar_Empresa runs on each combo change; both set
' "idempresa" before calling Empresa, Prmtro and parametrosEmpresa, which must run in that order
' because Empresa reads that key. The other loaders (vales, promociones, liquidaciones, puntos,
' tipo de cambio, libros) are not called by the handlers here; they fill the public tables and
' fields or further AppSettings keys. The menu handlers open maintenance and transaction forms,
' almost all as MDI children of this window.
Imports System.Configuration
Imports System.Windows.Forms
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessEntities.Libro_Contable_BE
Imports DevExpress.XtraBars
Imports Mantenimientos.Win

Partial Public Class Main_Operaciones
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Companies the current user may work with, filled by Inicio and searched by Cambiar_Empresa
    ''' to turn the combo's id into a row.
    ''' </summary>
    Public TB_Empresa As New DataTable
    Public TBFormaPagoVenta As New DataTable

    ''' <summary>
    ''' Declared without New, unlike the tables around it, so it stays Nothing until something
    ''' assigns it.
    ''' </summary>
    Public TB_Cliente As DataTable
    Public TBPuntosSucursales As New DataTable
    Public TBPromociones As New DataTable
    Public TBLiquidaciones As New DataTable

    ''' <summary>
    ''' Both vale tables are replaced as a whole by valesAutomaticos, for the branch in
    ''' AppSettings("idsucursal").
    ''' </summary>
    Public TBValesAutomaticos As New DataTable
    Public TBValesXAplicar As New DataTable
    ''' <summary>
    ''' Replaced by Tipo_Cambio each time it runs; the New instance only serves until then.
    ''' </summary>
    Public BE_Tipo_Cambio As New Tipo_Cambio_BE
    Public BE_Pto_Vta As New ParametroComercialVenta_BE
    Public BE_Lta_Prec As New ListaPrecio_BE
    Public BLPuntos As New Puntos_BL
    Public BEPuntos As New Puntos_BE
    Public BLParametrosPuntos As New ParametrosPuntos_BL
    ''' <summary>
    ''' Replaced by parametrosPuntos only when points payment is enabled; otherwise this empty
    ''' instance and the empty TBPuntosSucursales remain.
    ''' </summary>
    Public BEParametrosPuntos As New ParametrosPuntos_BE

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub comboEmpresa_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged
        Cambiar_Empresa()
    End Sub

    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main_Inicio.Show()
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No sets Cancel, so the form stays open and FormClosed, which shows Main_Inicio
        ' again, does not run.
        If MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub btnAfiliado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAfiliado.ItemClick

    End Sub
    Public Sub valida_usuario()
        ' The Incidentes button is shown only when the access check for consulta on that program
        ' returns True; on any other result it is hidden.
        btnIncidentes.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Incidentes, Definiciones.eTipoAcceso.Consulta) = True, BarItemVisibility.Always, BarItemVisibility.Never)
    End Sub
    Public Sub Inicio()
        ' Any exception in this chain skips the remaining steps and is only reported through
        ' AlertControl1; for example, a failure in Empresa leaves the IGV and company flags unset.
        Try
            valida_usuario()
            ' The deployment version is added to the caption only for ClickOnce installs;
            ' otherwise the caption stays as designed.
            If My.Application.IsNetworkDeployed Then
                BarStaticItem1.Caption = BarStaticItem1.Caption & " - " & My.Application.Deployment.CurrentVersion.ToString
            End If

            gNombreUsuario.Caption = My.Settings.usuario_nombre
            My.Application.ChangeCulture("es-PE")
            '''''''''''' RECUPERANDO EMPRESA DEL COMBO '''''''''''''''''''

            TB_Empresa = UsuarioBL.empresaPorUsuarios(ConfigurationManager.AppSettings("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If
            comboEmpresa.Enabled = False
            Dim drFilas() As DataRow
            ' The first row flagged as default wins. Without a default, the loop assigns every row
            ' in turn, so the last row is selected: with ids 1, 3 and 7 the combo ends on 7. An
            ' empty table leaves EditValue unchanged.
            drFilas = TB_Empresa.Select("flag_default='S'")
            If drFilas.Length > 0 Then
                comboEmpresa.EditValue = drFilas(0)("idempresa")
            Else
                For Each Fila_empresa As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = Fila_empresa("idempresa")
                Next
            End If
            comboEmpresa.Enabled = True
            ' Only one matching row is expected; if none matches, the title and both company keys
            ' keep their previous values.
            Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each fila As DataRow In Filas_Empresa
                Me.Text = fila("empresa")
                ' The same id goes under two keys, codigo_empresa and idempresa; Empresa reads
                ' idempresa.
                ConfigurationManager.AppSettings.Set("codigo_empresa", fila("idempresa"))
                ConfigurationManager.AppSettings.Set("idempresa", fila("idempresa"))

            Next
            ' The accounts-receivable button is shown only for the Adm_Mantenimientos credential
            ' and for the three numeric credential values listed here.
            If CredencialSistema = eCredencial.Adm_Mantenimientos Or CredencialSistema = 155 Or CredencialSistema = 188 Or CredencialSistema = 189 Then
                btnCuentasXCobrar.Visibility = BarItemVisibility.Always
            Else
                btnCuentasXCobrar.Visibility = BarItemVisibility.Never
            End If
            ' Must follow the loop above, since Empresa converts AppSettings("idempresa") with
            ' CInt and throws if the key is missing or not numeric.
            Empresa()
            Call Prmtro()
            parametrosEmpresa()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Private Sub promociones_cruzadas_vigentes()
        Dim bl As New PromocionesCruzadas_BL
        ' The flag is kept both in the shared field and in AppSettings; CInt throws if idsucursal
        ' is not set to a number.
        flag_promocion_cruzada = bl.FlagPromocionesCruzadasVigentes(CInt(ConfigurationManager.AppSettings("idsucursal")))
        ConfigurationManager.AppSettings.Set("flag_promocion_cruzada", flag_promocion_cruzada)

    End Sub
    Public Sub valesAutomaticos()
        Dim bl As New ValeAutomatico_BL
        TBValesAutomaticos = bl.ValesAutomaticosVigentes(CInt(ConfigurationManager.AppSettings("idsucursal")))
        TBValesXAplicar = bl.ValesAutomaticosAplicacion(CInt(ConfigurationManager.AppSettings("idsucursal")))
    End Sub
    ''' <summary>
    ''' Overwrites TBPromociones with whatever the campaign lookup returns, with no branch filter
    ''' here.
    ''' </summary>
    Public Sub PromocionesCampanias()
        TBPromociones = PromocionesCampanias_BL.traerCampanias
    End Sub
    Public Sub Liquidaciones()
        Dim bl As New Liquidaciones_BL
        ' Fills the open liquidations table and the branch's brand code for the same branch id.
        TBLiquidaciones = bl.traerLiquidacionesAbiertasPorMarca(CInt(ConfigurationManager.AppSettings("idsucursal")))
        codigo_marca_sucursal = Sucursal_BL.traerMarcaPorSucursal(CInt(ConfigurationManager.AppSettings("idsucursal")))
    End Sub
    Public Sub parametrosPuntos()
        ' Points data is loaded only when flag_pago_puntos is exactly "S".
        If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
            BEParametrosPuntos = BLParametrosPuntos.traerParametros
            TBPuntosSucursales = BLParametrosPuntos.traerSucursales
        End If
    End Sub
    Public Sub Prmtro()
        Dim TB_obtener_igv As New DataTable
        TB_obtener_igv = Parametro_BL.Lista_CB_Tasa_IGV
        ' Filters the IGV table to the current year and month. Each matching row overwrites "igv",
        ' so the last match wins; with no match, "igv" keeps its earlier value.
        For Each dr As DataRow In TB_obtener_igv.Select("anio=" & Now.Year & " and mes=" & Now.Month)
            ConfigurationManager.AppSettings.Set("igv", dr("tasa_igv"))
        Next
    End Sub
    Public Sub parametrosEmpresa()
        Dim paramList As New Hashtable
        ' The Hashtable is keyed by parameter name; Hashtable.Item returns Nothing for a key that
        ' is absent.
        paramList = Parametro_BL.parametrosPorEmpresa
        ConfigurationManager.AppSettings.Set("flag_tiene_pos", paramList.Item("flag_tiene_pos"))
        ConfigurationManager.AppSettings.Set("flag_tiene_ticket", paramList.Item("flag_tiene_ticket"))
        ConfigurationManager.AppSettings.Set("flag_numerador_caja", paramList.Item("flag_numerador_caja"))
    End Sub
    Public Sub Tipo_Cambio() ' Carga, recupera el tipo de cambio de venta
        BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date)

        ' A commercial rate of zero counts as "no rate for today". The edit dialog opens modally
        ' in new mode, and the rate is read again after the dialog closes. Whatever that second
        ' read returns, zero included, is stored in both places.
        If Convert.ToDouble(BE_Tipo_Cambio.Tipo_Cambio_Comercial) = 0 Then
            Dim FrmTipoCambio As New TipoCambioEdit
            FrmTipoCambio.Flag_Pos = True
            FrmTipoCambio.Nuevo = True
            FrmTipoCambio.Fecha = Nothing
            FrmTipoCambio.Codigo_Moneda = ""
            FrmTipoCambio.ShowDialog()
            Me.BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date)
            ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE_Tipo_Cambio.Tipo_Cambio_Comercial)
            My.Settings.tipo_cambio = BE_Tipo_Cambio.Tipo_Cambio_Comercial
        Else
            ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE_Tipo_Cambio.Tipo_Cambio_Comercial)
            My.Settings.tipo_cambio = BE_Tipo_Cambio.Tipo_Cambio_Comercial
        End If
    End Sub
    ''' <summary>
    ''' Shares the company-key and parameter steps with Inicio but skips the default-selection and
    ''' credential logic.
    ''' </summary>
    Public Sub Cambiar_Empresa()
        Try
            Dim Frm As Form
            ' Every open MDI child is closed and disposed before the company keys change, so no
            ' child form stays open across the switch.
            For Each Frm In Me.MdiChildren
                Frm.Close()
                Frm.Dispose()
            Next

            ' A non-numeric or empty value leaves the company keys as they were, but the three
            ' parameter loaders below still run, using the previous idempresa.
            If IsNumeric(comboEmpresa.EditValue) Then
                '''''''''''' RECUPERANDO EMPRESA DEL COMBO '''''''''''''''''''
                Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each fila As DataRow In Filas_Empresa
                    Me.Text = fila("empresa")
                    ConfigurationManager.AppSettings.Set("codigo_empresa", fila("idempresa"))
                    ConfigurationManager.AppSettings.Set("idempresa", fila("idempresa"))

                Next
            End If
            Empresa()
            Prmtro()
            parametrosEmpresa()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Libro_Automatico()
        ' Looks up each accounting book by its name and stores its code under a fixed key; the
        ' same variable is reused for all nine lookups.
        Dim Detalle As New Libro_Contable_BE.DetalleBE
        Detalle = Libro_Contable_BL.Obtener_Detalles("COMPENSACIONES")
        ConfigurationManager.AppSettings.Set("codigo_libro_compensacion", Detalle.Codigo_Libro)
        Detalle = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE COMPRAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_compra", Detalle.Codigo_Libro)
        Detalle = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE HONORARIOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_honorario", Detalle.Codigo_Libro)
        Detalle = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - EGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_egreso", Detalle.Codigo_Libro)
        Detalle = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_venta", Detalle.Codigo_Libro)
        Detalle = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - INGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_ingreso", Detalle.Codigo_Libro)
        Detalle = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - TRANSFERENCIAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_transferencia", Detalle.Codigo_Libro)
        Detalle = Libro_Contable_BL.Obtener_Detalles("LETRAS POR PAGAR")
        ConfigurationManager.AppSettings.Set("codigo_libro_letra_x_pagar", Detalle.Codigo_Libro)
        Detalle = Libro_Contable_BL.Obtener_Detalles("DOCUMENTOS ANULADOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_anulado", Detalle.Codigo_Libro)
        ' Automatic entries for voided documents are flagged "S" only for that one credential;
        ' every other credential gets "N".
        If CredencialSistema = eCredencial.cintolo Then
            ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "S"
        Else
            ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "N"
        End If
    End Sub
    Public Sub New()
        ' Skin registration and form skinning are enabled before InitializeComponent builds the
        ' ribbon and controls.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    Public Sub MyHandler(ByVal [sender] As Object, ByVal args As UnhandledExceptionEventArgs)
    End Sub
    Public Sub Empresa()
        Dim EmpresaBE As New Empresa_BE
        ' The second argument is passed as False; the address, phone, report header, RUC and
        ' fiscal and distribution branch ids are then copied into AppSettings.
        EmpresaBE = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings("idempresa")), False)
        ConfigurationManager.AppSettings.Set("direccion_empresa", EmpresaBE.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", EmpresaBE.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", EmpresaBE.Cabecera_Reporte)
        ConfigurationManager.AppSettings.Set("ruc_empresa", EmpresaBE.RUC)
        ConfigurationManager.AppSettings.Set("idsucursal_fiscal", EmpresaBE.idsucursal_fiscal)
        ConfigurationManager.AppSettings.Set("idsucursal_cd", EmpresaBE.idsucursal_cd)
    End Sub
    Private Sub btnVentasEfectivo_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' Opens as a modal dialog rather than an MDI child, so the main window is blocked until it
        ' closes.
        Dim Frm As New VentasEfectivo
        Frm.ShowDialog()
    End Sub
    Private Sub btnRegistroVentas_ItemClick(sender As Object, e As ItemClickEventArgs)

        ' A new instance is created on each click, so it is never visible yet and Show always
        ' runs; repeated clicks open additional windows.
        Dim ventasFarmaciaForm As New Tran_Documento_Venta
        ventasFarmaciaForm.MdiParent = Me
        If ventasFarmaciaForm.Visible Then
            ventasFarmaciaForm.Focus()
        Else
            ventasFarmaciaForm.Show()
        End If
    End Sub
    Private Sub btnClienes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClienes.ItemClick
        Dim ClientesForm As New Clientes
        ClientesForm.MdiParent = Me
        ' Idmodulo is set before Show so the form opens in the Ventas context.
        ClientesForm.Idmodulo = eModulo.Ventas
        If ClientesForm.Visible Then
            ClientesForm.Focus()
        Else
            ClientesForm.Show()
        End If
    End Sub
    Private Sub btnComodato_ItemClick(sender As Object, e As ItemClickEventArgs)
        Dim comodatoForm As New Comodato
        comodatoForm.MdiParent = Me
        If comodatoForm.Visible Then
            comodatoForm.Focus()
        Else
            comodatoForm.Show()
        End If
    End Sub
    Private Sub btnLiquidacionVentas_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLiquidacionVentas.ItemClick
        ' The sales and comodato liquidations use the same form class and differ only in the
        ' document code and title set here.
        Dim LiquidacionesForm As New LiquidacionesDialsa
        LiquidacionesForm.MdiParent = Me
        LiquidacionesForm.Codigo_documento = "001"
        LiquidacionesForm.Titulo = "LIQUIDACIÓN DE VENTAS"
        If LiquidacionesForm.Visible Then
            LiquidacionesForm.Focus()
        Else
            LiquidacionesForm.Show()
        End If
    End Sub
    Private Sub btnliquidacionComodato_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnliquidacionComodato.ItemClick
        Dim LiquidacionesForm As New LiquidacionesDialsa
        LiquidacionesForm.MdiParent = Me
        ' Uses "comodato" as the document code instead of a numeric code.
        LiquidacionesForm.Codigo_documento = "comodato"
        LiquidacionesForm.Titulo = "LIQUIDACIÓN DE COMODATO"
        If LiquidacionesForm.Visible Then
            LiquidacionesForm.Focus()
        Else
            LiquidacionesForm.Show()
        End If
    End Sub

    Private Sub btnAnalisisLiquidacion_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' Same open-as-MDI-child pattern; each click creates a fresh analysis window.
        Dim LiquidacionesForm As New AnalisisLiquidacion
        LiquidacionesForm.MdiParent = Me
        If LiquidacionesForm.Visible Then
            LiquidacionesForm.Focus()
        Else
            LiquidacionesForm.Show()
        End If
    End Sub


    Private Sub btnTipoLocalizacion_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTipoLocalizacion.ItemClick
        ' Opens the localization type maintenance form as an MDI child.
        Dim LiquidacionesForm As New Man_Tipo_Localizacion
        LiquidacionesForm.MdiParent = Me
        If LiquidacionesForm.Visible Then
            LiquidacionesForm.Focus()
        Else
            LiquidacionesForm.Show()
        End If
    End Sub

    Private Sub btnTipoIncidencias_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTipoIncidencias.ItemClick
        ' Opens the incident type maintenance form as an MDI child.
        Dim incidentesForm As New Man_Incidentes
        incidentesForm.MdiParent = Me
        If incidentesForm.Visible Then
            incidentesForm.Focus()
        Else
            incidentesForm.Show()
        End If
    End Sub

    Private Sub btnSerieDocumentos_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSerieDocumento.ItemClick
        Dim Form As New SerieDocumento
        ' The module is set to Ventas before the form is parented and shown.
        Form.idmodulo = eModulo.Ventas
        Form.MdiParent = Me
        If Form.Visible Then
            Form.Focus()
        Else
            Form.Show()
        End If
    End Sub

    Private Sub btnTipoCambio_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTipoCambio.ItemClick
        Dim Form As New TipoCambio
        ' Opens the exchange-rate maintenance list for Ventas, separate from the modal edit dialog
        ' that Tipo_Cambio opens.
        Form.Idmodulo = eModulo.Ventas
        Form.MdiParent = Me
        If Form.Visible Then
            Form.Focus()
        Else
            Form.Show()
        End If
    End Sub

    Private Sub btnGuiasRemision_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGuiasRemision.ItemClick
        ' Remission guides open in the Ventas module as another MDI child.
        Dim Form As New GuiaRemision
        Form.Idmodulo = eModulo.Ventas
        Form.MdiParent = Me
        If Form.Visible Then
            Form.Focus()
        Else
            Form.Show()
        End If
    End Sub

End Class
