' This is the inventory module's main ribbon window. On load it chooses the active company, writes
' its id and name into the process-wide AppSettings, and then runs Inicio. Inicio adds the
' deployment version to the caption, validates the user, hides a ribbon page for external users,
' refreshes module parameters and caches accounting book codes. Changing the company combo closes
' every MDI child, rewrites the company keys, and runs either Inicio or Empresa. The other
' handlers each open one screen, either through launchRibbon or as a modal dialog, sometimes after
' setting flags such as Costos, Idmodulo or Tag. Within this class, AppSettings carries state
' between steps: Inicio reads codigo_empresa and Empresa reads idempresa.
Imports DevExpress.XtraEditors
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports DevExpress.XtraGrid

Partial Public Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Eventos"
    ''' <summary>
    ''' FormClosed is raised only when FormClosing was not cancelled, so Main_Inicio is shown again
    ''' only after the user has confirmed leaving.
    ''' </summary>
    Private Sub Main_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main_Inicio.Show()
    End Sub

    ''' <summary>
    ''' The prompt appears for every close, whatever the reason. Answering No sets e.Cancel, which
    ''' keeps this window open and skips FormClosed.
    ''' </summary>
    Private Sub Main_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MessageBox.Show("¿Esta seguro de Salir del sistema?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Main_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            gNombreUsuario.Caption = My.Settings.usuario_nombre
            ' The culture is switched before any data is loaded, so formatting on this thread uses
            ' es-PE from this point on.
            My.Application.ChangeCulture("es-PE")
            ' This loads the companies linked to the configured usuario_id. If that table has no
            ' rows, the list from Empresa_BL.Lista_CB is used instead.
            TB_Empresa = UsuarioBL.empresaPorUsuarios(System.Configuration.ConfigurationManager.AppSettings.Item("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = SoluPos.BusinessLogic.Empresa_BL.Lista_CB("")
            End If
            cbEmpresa.DataSource = TB_Empresa
            ' The combo is disabled while EditValue is being set. Each assignment that changes the
            ' value raises EditValueChanged, and with Enabled False that handler takes its Empresa
            ' branch instead of Inicio. The combo is re-enabled before the explicit Inicio call
            ' below.
            comboEmpresa.Enabled = False
            ' A row flagged as default wins. Otherwise the loop leaves EditValue on the last row.
            ' For example, rows with ids 1, 4 and 7 and no flag end with EditValue = 7, and each
            ' assignment may raise EditValueChanged along the way.
            Dim drEmpresa() As DataRow = TB_Empresa.Select("flag_default='S'")
            If drEmpresa.Length > 0 Then
                comboEmpresa.EditValue = drEmpresa(0)("idempresa")
            Else
                For Each tr As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = tr("idempresa")
                Next

            End If
            comboEmpresa.Enabled = True
            ' The filter compares idempresa as a quoted string built from EditValue. If no row
            ' matches, the caption and settings stay as they were. If several rows match, the last
            ' one sets the values.
            Dim dr() As DataRow = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each row As DataRow In dr
                Text = row("empresa")
                ' codigo_empresa and idempresa both receive the same id, and grupofaro_empresa
                ' receives the company name.
                System.Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", CType(row("idempresa"), String))
                System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", CType(row("idempresa"), String))
                System.Configuration.ConfigurationManager.AppSettings.Set("grupofaro_empresa", CType(row("empresa"), String))
            Next

            ' Inicio must run after the keys above are written, because it converts codigo_empresa
            ' with CInt. Any exception in Load, including one from Inicio, ends in the alert
            ' below.
            Inicio()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub comboEmpresa_EditValueChanged(sender As Object, e As EventArgs) Handles comboEmpresa.EditValueChanged
        Try
            Dim i As Int16 = 0
            ' Every open MDI child is closed and disposed before the company keys change.
            ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
            ' iteration.
            For Each f As Form In Me.MdiChildren
                f.Close()
                f.Dispose()
                i = i + 1
            Next

            ' A non-numeric EditValue, such as Nothing, skips the company update, but the children
            ' have already been closed by then. Val turns "3" into 3, which gives the filter
            ' idempresa='3'.
            If IsNumeric(comboEmpresa.EditValue) Then
                Dim dr() As DataRow = TB_Empresa.Select("idempresa='" & Val(comboEmpresa.EditValue) & "'")
                For Each row As DataRow In dr
                    Text = row("empresa")
                    System.Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", CType(row("idempresa"), String))
                    System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", CType(row("idempresa"), String))
                    System.Configuration.ConfigurationManager.AppSettings.Set("grupofaro_empresa", CType(row("empresa"), String))
                Next
                ' Inicio runs only when the combo is enabled and the form reports IsInitializing.
                ' Otherwise Empresa reloads the company details and the parameters.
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

    Private Sub btnRecalcularStocks_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcularStocks.ItemClick
        ' Recalcularkardex is shown with Show as a separate modeless window, not through
        ' launchRibbon like most other screens here.
        Dim form As New Mantenimientos.Win.Recalcularkardex
        form.Show()
    End Sub

    Private Sub btnEntradaOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEntradaOC.ItemClick

        Dim form As New Mantenimientos.Win.ProductosOC
        ' The new form is hosted through launchRibbon, with this window passed as the first
        ' argument.
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnParteEntrada_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteEntrada.ItemClick
        Dim form As New Mantenimientos.Win.ParteEntrada
        ' The same module value, eModulo.Inventarios, is passed to every screen opened here that takes Idmodulo.
        form.Idmodulo = General.eModulo.Inventarios
        ' BotonOC is set to False before launching this ParteEntrada instance.
        form.BotonOC = False
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnRequerimiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRequerimiento.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Requerimiento_Kardex
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnRecepcionarRequerimiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionarRequerimiento.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Requerimiento_Kardex_Recepcion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnSalidaReq_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalidaReq.ItemClick
        Dim form As New Mantenimientos.Win.ParteSalidaDirecta
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnParteSalida_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteSalida.ItemClick
        Dim form As New Mantenimientos.Win.ParteSalida
        form.Idmodulo = General.eModulo.Inventarios
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnRecepcionParteSalida_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionParteSalida.ItemClick
        Dim form As New Mantenimientos.Win.ParteSalidaRecepcion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnGuiaRemision_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiaRemision.ItemClick
        Dim form As New Mantenimientos.Win.GuiaRemision
        form.Idmodulo = General.eModulo.Inventarios
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

#End Region

#Region "Procedimeintos"

    ''' <summary>
    ''' The steps run in a fixed order: caption, user check, idempresa normalisation, ribbon
    ''' visibility, parameters, then book codes. Libro_Automatico has no Try, so its exceptions
    ''' reach the caller's Catch.
    ''' </summary>
    Public Sub Inicio()
        ' My.Application.Deployment throws when the app is not network deployed, so the version is
        ' read only under this check.
        If My.Application.IsNetworkDeployed Then
            BarStaticItem1.Caption = BarStaticItem1.Caption & " - " & My.Application.Deployment.CurrentVersion.ToString

        End If

        valida_usuario()
        ' idempresa is rewritten from codigo_empresa through CInt, so "0005" becomes "5". A
        ' missing or non-numeric codigo_empresa throws here.
        System.Configuration.ConfigurationManager.AppSettings.Set("idempresa", CType(CInt(System.Configuration.ConfigurationManager.AppSettings.Item("codigo_empresa")), String))
        ' Only this literal usuario_id value hides RibbonPage12. Any other id leaves the page's
        ' visibility unchanged.
        If System.Configuration.ConfigurationManager.AppSettings.Item("usuario_id") = "USUARIO_EXTERNO" Then
            RibbonPage12.Visible = False
        End If
        Prmtro()
        Libro_Automatico()

    End Sub

    ''' <summary>
    ''' Four book names are looked up one after another, and each Codigo_Libro is stored under its
    ''' own AppSettings key. If any lookup throws, the keys after it are not set.
    ''' </summary>
    Public Sub Libro_Automatico()
        ' The new DetalleBE is immediately replaced by the result of the first Obtener_Detalles
        ' call.
        Dim be As New Libro_Contable_BE.DetalleBE
        be = Libro_Contable_BL.Obtener_Detalles("COMPENSACIONES")
        System.Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_compensacion", be.Codigo_Libro)

        be = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE COMPRAS")
        System.Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_compra", be.Codigo_Libro)

        be = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE HONORARIOS")
        System.Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_honorario", be.Codigo_Libro)

        be = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - EGRESOS")
        System.Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_egreso", be.Codigo_Libro)
    End Sub

    ''' <summary>
    ''' Empresa reads idempresa from AppSettings, so it depends on the combo handler or Main_Load
    ''' having written that key first. It copies the address, phone, report header and RUC into
    ''' AppSettings.
    ''' </summary>
    Public Sub Empresa()

        Dim Empresa As New Empresa_BE
        Empresa = Empresa_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings.Item("idempresa"), True)
        System.Configuration.ConfigurationManager.AppSettings.Set("direccion_empresa", Empresa.Direccion)
        System.Configuration.ConfigurationManager.AppSettings.Set("telefono_empresa", Empresa.Telefono)
        System.Configuration.ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", Empresa.Cabecera_Reporte)
        System.Configuration.ConfigurationManager.AppSettings.Set("ruc_empresa", Empresa.RUC)
        ' An Idcolor of 0 means no color is set, and the combo falls back to white. Any other
        ' value is read by Color.FromArgb as packed ARGB, so -16776961 (0xFF0000FF) gives opaque
        ' blue. A value such as 255, with no alpha bits, gives a fully transparent blue.
        If Empresa.Idcolor <> 0 Then
            comboEmpresa.Edit.Appearance.BackColor = Color.FromArgb(Empresa.Idcolor)
        Else
            comboEmpresa.Edit.Appearance.BackColor = Color.White
        End If
        ' The module parameters are refreshed after the company details have been written.
        Prmtro()
    End Sub

    ''' <summary>
    ''' Both edit forms are created only so their actualizaParametros can run, and neither is shown.
    ''' If the first call throws, the second is skipped, and the alert reports the exception
    ''' message.
    ''' </summary>
    Public Sub Prmtro()
        Try
            Dim form = New Mantenimientos.Win.ParametrosInventariosEdit
            form.actualizaParametros()
            Dim form2 = New Mantenimientos.Win.ParametrosComprasEdit
            form2.actualizaParametros()
        Catch ex As Exception
            AlertControl1.Show(Me, "Proceso denegado", "No se encontraron los parametros de configuración para modulo.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnRecepcionDocumentos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionDocumentos.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Documento_Recepcion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnProgPagos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProgPagos.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Documento_Recepcion_Programacion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnDocRechazados_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocRechazados.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Documento_Recepcion_Rechazado
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnRecepcionDocumentosObra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionDocumentosObra.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Documento_Recepcion_Programacion_Recepcion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnOrdenCompra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrdenCompra.ItemClick
        ' Tran_Orden_Compra is obtained from its shared Instance() method instead of New. Mini is
        ' set to True before launching.
        Dim form As Mantenimientos.Win.Tran_Orden_Compra
        form = Mantenimientos.Win.Tran_Orden_Compra.Instance()
        form.Mini = True
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnProveedor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProveedor.ItemClick
        Dim form As New Mantenimientos.Win.Man_Proveedor
        form.Idmodulo = General.eModulo.Inventarios
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAlmacenes_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAlmacenes.ItemClick
        Dim form As New Mantenimientos.Win.Man_Almacen
        form.Idmodulo = General.eModulo.Inventarios
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnMovimientoAlmacenes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimientoAlmacenes.ItemClick
        Dim form As New Mantenimientos.Win.Man_Almacen_Movimiento
        form.Idmodulo = General.eModulo.Inventarios
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnProductos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProductos.ItemClick
        Dim form As New Mantenimientos.Win.Man_Producto
        form.Idmodulo = General.eModulo.Inventarios
        ' ManProductos is set to True in addition to the module id.
        form.ManProductos = True
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnMarcas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcas.ItemClick
        Dim form As New Mantenimientos.Win.Man_Marca
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnFamilia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFamilia.ItemClick
        Dim form As New Mantenimientos.Win.Man_Familia
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnUnidadMedida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnidadMedida.ItemClick
        Dim form As New Mantenimientos.Win.Man_Unidad_Medida
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnStock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStock.ItemClick
        Dim form As New Mantenimientos.Win.Stock
        ' Tag and Text set the identity of this Stock instance. btnStockCostos opens the same
        ' class with Costos True and a different Tag.
        form.Tag = "ExistenciasCriterios"
        form.Text = "Stock"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAnalisisMovimiento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMovimiento.ItemClick
        Dim form As New Mantenimientos.Win.AnalisisMovimientos
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnStockFecha_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockFecha.ItemClick
        Dim form As New Mantenimientos.Win.StockFecha
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnConsultasAlmacen_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsultasAlmacen.ItemClick
        Dim form As New Mantenimientos.Win.PartesAlmacen
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnIngresoMErcaderia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIngresoMErcaderia.ItemClick
        Dim form As New Mantenimientos.Win.IngresoProductos
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnSalidaMercaderia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalidaMercaderia.ItemClick
        Dim form As New Mantenimientos.Win.SalidaProductos
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnTomaInventario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTomaInventario.ItemClick
        Dim form As New Mantenimientos.Win.Inventario
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnKardexProducto_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKardexProducto.ItemClick
        Dim form As New Mantenimientos.Win.KardexProducto
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAperturaInventarioInicial_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAperturaInventarioInicial.ItemClick
        Dim form As New Mantenimientos.Win.AperturarSaldosIniciales
        ' Saldos iniciales opening runs as a modal dialog, so this window is blocked until it
        ' closes.
        form.ShowDialog()
    End Sub

    Private Sub btnInventarioInicial_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInventarioInicial.ItemClick
        Dim form As New Mantenimientos.Win.SaldosIniciales
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnConsumoMaquinaria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsumoMaquinaria.ItemClick
        Dim form As New Mantenimientos.Win.ConsumoMaquinaria
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so nothing in this class attaches it to a ribbon item.
    ''' </summary>
    Private Sub btnOrdenDistribucion_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim form As New Mantenimientos.Win.OrdenDistribucion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' This handler also has no Handles clause. It sets the document code and title on
    ''' LiquidacionesDialsa before launching.
    ''' </summary>
    Private Sub btnDevoluciones_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim form As New Mantenimientos.Win.LiquidacionesDialsa
        form.Codigo_documento = "040"
        form.Titulo = "LIQUIDACIÓN DE DEVOLUCIONES"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnSolicitud_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSolicitud.ItemClick
        Dim form As New Mantenimientos.Win.Solicitudes
        form.Idmodulo = General.eModulo.Inventarios
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub


    Private Sub btnAnalisisStock_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisStock.ItemClick
        Dim form As New Mantenimientos.Win.AnalisisStock
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause either.
    ''' </summary>
    Private Sub btnAnalisisLiquidacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim form As New Mantenimientos.Win.AnalisisLiquidacion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAprobacionSolicitudes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacionSolicitudes.ItemClick
        Dim form As New Mantenimientos.Win.bandejaAprobacionSC
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnBandejaAprobacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBandejaAprobacion.ItemClick
        Dim form As New Mantenimientos.Win.bandejaAprobacionOC
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnParametros_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametros.ItemClick
        ' This is the same ParametrosInventariosEdit class that Prmtro creates without showing it.
        ' Here it is opened modally.
        Dim form As New Mantenimientos.Win.ParametrosInventariosEdit
        form.ShowDialog()
    End Sub

    Private Sub btnGuiaIngreso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiaIngreso.ItemClick
        ' GuiaRemision is reused as an entry guide. GuiaIngreso is True and the Tag differs from
        ' the one btnGuiaRemision opens.
        Dim form As New Mantenimientos.Win.GuiaRemision
        form.Idmodulo = General.eModulo.Inventarios
        form.Tag = "GuiaRemisionIngreso"
        form.GuiaIngreso = True
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnTopes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTopes.ItemClick
        Dim form As New Mantenimientos.Win.Topes
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnTransportista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransportista.ItemClick
        Dim form As New Mantenimientos.Win.Transportistas
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnSeparaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeparaciones.ItemClick
        Dim form As New Mantenimientos.Win.Separaciones
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAnalisisSeparaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisSeparaciones.ItemClick
        Dim form As New Mantenimientos.Win.AnalisisSeparaciones
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnCuentas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuentas.ItemClick
        Dim form As New Mantenimientos.Win.FamiliaCuentas
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnLiquidacionSeparaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidacionSeparaciones.ItemClick
        Dim form As New Mantenimientos.Win.LiquidiacionSeparaciones
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnGuiasAutomaticas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiasAutomaticas.ItemClick
        Dim form As New Mantenimientos.Win.GuiasAutomaticas
        ' padre receives this window before the modal dialog is shown.
        form.padre = Me
        form.ShowDialog()
    End Sub

    Private Sub btnStockFechaCostos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockFechaCostos.ItemClick
        ' This is the valued variant of StockFecha: Costos is True, with its own Tag and caption.
        ' btnStockFecha opens the same class with neither set.
        Dim form As New Mantenimientos.Win.StockFecha
        form.Costos = True
        form.Tag = "StockFechaCosto"
        form.Text = "Stock a la fecha Valorizado"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnStockCostos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockCostos.ItemClick
        ' This is the valued variant of Stock. It differs from btnStock only in Costos, Tag and
        ' Text.
        Dim form As New Mantenimientos.Win.Stock
        form.Costos = True
        form.Tag = "ExistenciasCriteriosCosto"
        form.Text = "Stock Valorizado"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnKardexProductoCostos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKardexProductoCostos.ItemClick
        ' This is the valued variant of KardexProducto, distinguished by Costos, Tag and Text.
        Dim form As New Mantenimientos.Win.KardexProducto
        form.Costos = True
        form.Tag = "KardexProductoCosto"
        form.Text = "Kardex por Producto Valorizado"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnCaracteristicas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCaracteristicas.ItemClick
        Dim form As New Mantenimientos.Win.Caracteristicas
        ' Caracteristicas runs as a modal dialog.
        form.ShowDialog()
    End Sub

    Private Sub btnImpresionMasiva_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresionMasiva.ItemClick
        Dim form As New Mantenimientos.Win.ImpresionMasivaDocumentos
        ' The document code is set before the dialog opens. ShowDialog does not dispose the form,
        ' so it is disposed explicitly once the dialog returns.
        form.Codigo_documento = "005"
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub btnPrepararDespacho_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrepararDespacho.ItemClick
        Dim frm As New Mantenimientos.Win.PrepararDespacho
        ' The dispatch-preparation screen is hosted through launchRibbon like the other non-modal
        ' screens.
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

#End Region
  
End Class
