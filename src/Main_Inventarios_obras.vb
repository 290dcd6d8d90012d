' Main MDI window of the inventory module: it picks the working company, publishes that company's
' settings, and opens the module's child forms. On load it gets the companies assigned to the user
' from the usuario_id app setting, or all companies if none are assigned. It picks the default
' row, or else the last row, and writes the chosen id to the codigo_empresa and idempresa
' AppSettings keys. Inicio then reads those keys and adds inventory parameters, company details
' and accounting book codes under further AppSettings keys. Changing the company closes every
' child window before the new settings are written.
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports System.Configuration
Imports System.Drawing.Color
Public Class Main_Inventarios_obras
    ''' <summary>
    ''' Companies offered in the combo; filled once in Main_Load and searched again by id whenever
    ''' the selection changes.
    ''' </summary>
    Dim TB_Empresa As New DataTable
    Private empresaPorUsuarios As New DataTable

    ''' <summary>
    ''' Runs only after FormClosing has let the close go ahead, and brings back the launcher window
    ''' Main_Inicio.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main_Inicio.Show()
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No sets e.Cancel, which stops the close, so FormClosed does not run and
        ' Main_Inicio is not shown again.
        If MessageBox.Show("¿Esta seguro de Salir del sistema?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            gNombreUsuario.Caption = My.Settings.usuario_nombre
            ' Sets the application culture to Peruvian Spanish, which drives how dates and numbers
            ' are formatted and parsed from here on.
            My.Application.ChangeCulture("es-PE")


            'Obtiene Empresas de Usuario
            TB_Empresa = UsuarioBL.empresaPorUsuarios(System.Configuration.ConfigurationManager.AppSettings("usuario_id"))
            ' A user with no assigned companies is not left with an empty combo; the full company
            ' list from Lista_CB("") is used.
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If
            cbEmpresa.DataSource = TB_Empresa


            ' While the combo is disabled, the EditValueChanged handler still closes child forms
            ' and writes the id keys. It skips Inicio and Empresa, so the load-time selection does
            ' not trigger a second settings load.
            comboEmpresa.Enabled = False
            ' Picks the row flagged with flag_default='S'; if several rows carry the flag, the
            ' first one returned by Select wins.
            Dim Fila_Empr As DataRow() = TB_Empresa.Select("flag_default='S'")
            If Fila_Empr.Length > 0 Then
                comboEmpresa.EditValue = Fila_Empr(0)("idempresa")
            Else
                ' With no default row the loop overwrites EditValue on every pass, so the last
                ' row's id remains. With rows 3, 5 and 9 the combo ends on 9. With an empty table
                ' EditValue is left as it was.
                For Each row As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = row("idempresa")
                Next
            End If
            comboEmpresa.Enabled = True
            ' The id is put in quotes, so the filter compares idempresa with a string literal. If
            ' nothing matches, the title and the id keys keep their earlier values.
            Dim Filas As DataRow() = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each Dr As DataRow In Filas
                Me.Text = Dr("empresa")
                ' Both keys receive the same id. Inicio later converts codigo_empresa to an
                ' integer and writes it back into idempresa.
                ConfigurationManager.AppSettings.Set("codigo_empresa", Dr("idempresa"))
                ConfigurationManager.AppSettings.Set("idempresa", Dr("idempresa"))
            Next
            ' Runs after the id keys are written, because Inicio and Empresa read them. An
            ' exception anywhere above, including from Inicio, is caught below and shown in the
            ' alert.
            Inicio()
        Catch ex As Exception
            ' The alert shows a fixed support message with the exception text as detail; the form
            ' stays open with whatever was set before the failure.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub comboEmpresa_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged
        Try
            ' Every open child is closed and disposed before the company changes, so no window
            ' keeps working with the previous company's data.
            For Each frm In Me.MdiChildren
                frm.Close()
                frm.Dispose()
            Next
            ' Non-numeric values, such as an empty selection, are ignored: no keys change and
            ' nothing is reloaded, but the child forms have already been closed.
            If IsNumeric(comboEmpresa.EditValue) Then
                ' Val turns the edit value into a number before it is quoted into the filter,
                ' matching the string-literal lookup used in Main_Load.
                Dim Filas As DataRow() = TB_Empresa.Select("idempresa='" & Val(comboEmpresa.EditValue) & "'")
                For Each Dr As DataRow In Filas
                    Me.Text = Dr("empresa")
                    ConfigurationManager.AppSettings.Set("codigo_empresa", Dr("idempresa"))
                    ConfigurationManager.AppSettings.Set("idempresa", Dr("idempresa"))
                Next
                ' If IsInitializing is true, the full Inicio sequence runs. Otherwise only Empresa
                ' refreshes the company details and colour, so parameters and book codes are not
                ' reloaded. Neither runs while the combo is disabled.
                If comboEmpresa.Enabled And Me.IsInitializing Then
                    Inicio()
                ElseIf comboEmpresa.Enabled Then
                    Empresa()
                End If
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnAnalisisMovimientos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMovimientos.ItemClick
    End Sub

    Private Sub btnAnalisisSaldosAlmacen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisSaldosAlmacen.ItemClick
    End Sub

    Private Sub btnBincard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBincard.ItemClick
    End Sub
    Private Sub btnSockFecha_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSockFecha.ItemClick
    End Sub
    Private Sub btnKardexProducto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
    Private Sub btnOP_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOP.ItemClick
    End Sub

    Private Sub btnRecalcularStcoks_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcularStcoks.ItemClick

    End Sub

    Private Sub btnEntradaOC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEntradaOC.ItemClick
        ' A new instance is built on every click, so each click normally opens another window
        ' rather than focusing an existing one. The same pattern is used by the other handlers
        ' that call New.
        Dim Frm As New Mantenimientos.Win.ProductosOC
        Frm.MdiParent = Me
        If Frm.Visible Then Frm.Focus() Else Frm.Show()
    End Sub

    Private Sub btnParteEntrada_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteEntrada.ItemClick
        Dim frm As New Mantenimientos.Win.ParteEntrada
        frm.MdiParent = Me
        ' BotonOC is set to False before the form is shown; the entry opened from btnEntradaOC
        ' uses a different form class.
        frm.BotonOC = False
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnRequerimiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRequerimiento.ItemClick
        Dim frm As New Mantenimientos.Win.Tran_Requerimiento_Kardex
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnRecepcionarRequerimiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionarRequerimiento.ItemClick
        Dim frm As New Mantenimientos.Win.Tran_Requerimiento_Kardex_Recepcion
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnSalidaReq_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalidaReq.ItemClick
        Dim frm As New Mantenimientos.Win.ParteSalidaDirecta
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnParteSalida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteSalida.ItemClick
        Dim frm As New Mantenimientos.Win.ParteSalida
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnRcepcionParteSalida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRcepcionParteSalida.ItemClick
        Dim frm As New Mantenimientos.Win.ParteSalidaRecepcion
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnGuiaRemision_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiaRemision.ItemClick
        Dim frm As New Mantenimientos.Win.GuiaRemision
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub
    Public Sub Inicio()
        ' Copies codigo_empresa into idempresa as an integer; CInt throws if the key is missing or
        ' not numeric. This must come before Empresa, which reads idempresa.
        ConfigurationManager.AppSettings.Set("idempresa", CInt(ConfigurationManager.AppSettings("codigo_empresa")))
        ' Prmtro catches its own errors, so a missing parameter record does not stop Empresa and
        ' Libro_Automatico from running.
        Prmtro()
        Empresa()
        ' The guide-entry button is forced visible only for the solsavia credential; otherwise its
        ' designer visibility is left unchanged.
        If General.CredencialSistema = General.eCredencial.solsavia Then btnGuiaIngreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Libro_Automatico()
    End Sub
    ''' <summary>
    ''' Looks up four accounting books by their exact names and stores each one's Codigo_Libro under
    ''' a fixed key. There is no error handling here, so a failed lookup goes to the caller's Catch.
    ''' When reached from Main_Load, the alert is shown.
    ''' </summary>
    Public Sub Libro_Automatico()
        'LIBROS AUTOMATICOS
        Dim obLibroAuto As New Libro_Contable_BE.DetalleBE
        'PAGOS 
        obLibroAuto = Libro_Contable_BL.Obtener_Detalles("COMPENSACIONES")
        ' Each lookup uses obLibroAuto again, so a key always receives the book fetched on the
        ' line just above it.
        ConfigurationManager.AppSettings.Set("codigo_libro_compensacion", obLibroAuto.Codigo_Libro)
        'COMPRAS
        obLibroAuto = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE COMPRAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_compra", obLibroAuto.Codigo_Libro)
        'HONORARIO
        obLibroAuto = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE HONORARIOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_honorario", obLibroAuto.Codigo_Libro)
        'CAJA BANCO
        obLibroAuto = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - EGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_egreso", obLibroAuto.Codigo_Libro)
    End Sub
    ''' <summary>
    ''' Loads the company whose id is in idempresa and publishes its address, phone, report header
    ''' and RUC. It also colours the company combo so the active company is visible.
    ''' </summary>
    Public Sub Empresa()
        Dim obEmp As New Empresa_BE
        ' The id comes from AppSettings rather than the combo, so the keys must already hold the
        ' selected company when this is called.
        obEmp = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings("idempresa")), True)
        ConfigurationManager.AppSettings.Set("direccion_empresa", obEmp.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", obEmp.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", obEmp.Cabecera_Reporte)
        ConfigurationManager.AppSettings.Set("ruc_empresa", obEmp.RUC)
        ' Idcolor is treated as a packed ARGB integer. For example, -1 (0xFFFFFFFF) gives opaque
        ' white, while 255 has a zero alpha byte and gives a fully transparent blue. Zero means no
        ' colour and falls back to white.
        If obEmp.Idcolor <> 0 Then
            Me.comboEmpresa.Edit.Appearance.BackColor = FromArgb(obEmp.Idcolor)
        Else
            Me.comboEmpresa.Edit.Appearance.BackColor = White
        End If
    End Sub

    ''' <summary>
    ''' Reads the inventory module parameters and publishes whether issuing goods without stock is
    ''' allowed, under flag_salidaSinStock.
    ''' </summary>
    Public Sub Prmtro()
        Try
            Dim obPrm As New ParametroInventarios_BE
            obPrm = ParametroInventarios_BL.Obtener()
            ConfigurationManager.AppSettings.Set("flag_salidaSinStock", obPrm.Flag_salidaSinStock)

        Catch ex As Exception
            ' On failure only an alert is shown, and flag_salidaSinStock keeps whatever value it
            ' held before, or stays unset on first load.
            AlertControl1.Show(Me, "Proceso denegado", "No se encontraron parametros de configarción para modulo", "", My.Resources.problema)
        End Try


    End Sub

    Private Sub btnRecepcionDocumentos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionDocumentos.ItemClick
        Dim frm As New Mantenimientos.Win.Tran_Documento_Recepcion
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnProgPagos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProgPagos.ItemClick
        Dim frm As New Mantenimientos.Win.Tran_Documento_Recepcion_Programacion
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnDocRechazados_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocRechazados.ItemClick
        Dim frm As New Mantenimientos.Win.Tran_Documento_Recepcion_Rechazado
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnRecepcionDocumentosObra_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionDocumentosObra.ItemClick
        Dim frm As New Mantenimientos.Win.Tran_Documento_Recepcion_Programacion_Recepcion
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnOrdenCompra_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrdenCompra.ItemClick
        ' Instance() supplies the form rather than New. If the form it returns is already visible,
        ' it is focused instead of shown again.
        Dim frm As Mantenimientos.Win.Tran_Orden_Compra = Mantenimientos.Win.Tran_Orden_Compra.Instance()
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()

    End Sub

    Private Sub btnProveedor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProveedor.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Proveedor
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Almacen
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Almacen_Movimiento
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnProductos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProductos.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Producto
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnMarcas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcas.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Marca
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnFamilia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFamilia.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Familia
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnUnidadMedida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnidadMedida.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Unidad_Medida
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnStock_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStock.ItemClick
        Dim frm As New Mantenimientos.Win.Stock
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnAnalisisMovimiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMovimiento.ItemClick
        Dim frm As New Mantenimientos.Win.AnalisisMovimientos
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnStockFecha_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockFecha.ItemClick
        Dim frm As New Mantenimientos.Win.StockFecha
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnConsultasAlmacen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.PartesAlmacen
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnIngresoMErcaderia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.IngresoProductos
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnSalidaMercaderia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.SalidaProductos
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnTomaInventario_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTomaInventario.ItemClick
        Dim frm As New Mantenimientos.Win.Inventario
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnKardexProducto_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKardexProducto.ItemClick
        Dim frm As New Mantenimientos.Win.KardexProducto
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnAperturaInventarioInicial_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAperturaInventarioInicial.ItemClick
    End Sub

    Private Sub btnInventarioInicial_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInventarioInicial.ItemClick
        Dim frm As New Mantenimientos.Win.SaldosIniciales
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub


    Private Sub btnRecalcularStock_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub btnConsumoMaquinaria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsumoMaquinaria.ItemClick
        Dim frm As New Mantenimientos.Win.ConsumoMaquinaria
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnOrdenDistribucion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.OrdenDistribucion
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnDevoluciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.LiquidacionesTalratro
        frm.MdiParent = Me
        ' The document code and title are set before showing, so the form opens configured for
        ' return liquidations.
        frm.Codigo_documento = "040"
        frm.Titulo = "LIQUIDACIÓN DE DEVOLUCIONES"
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnSolicitud_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSolicitud.ItemClick
        Dim frm As New Mantenimientos.Win.Solicitudes
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnAnalisisStock_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisStock.ItemClick
        Dim frm As New Mantenimientos.Win.AnalisisStock
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnAnalisisLiquidacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.AnalisisLiquidacion
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnAprobacionSolicitudes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacionSolicitudes.ItemClick
        Dim frm As New Mantenimientos.Win.bandejaAprobacionSC
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnBandejaAprobacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBandejaAprobacion.ItemClick
        Dim frm As New Mantenimientos.Win.bandejaAprobacionOC
        frm.MdiParent = Me
        If frm.Visible Then frm.Focus() Else frm.Show()
    End Sub

    Private Sub btnParametros_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametros.ItemClick
        Dim Frm As New Mantenimientos.Win.ParametrosInventariosEdit
        ' Shown modally, outside the MDI area. Prmtro is not run again afterwards, so
        ' flag_salidaSinStock keeps the value read by the last Prmtro call.
        Frm.ShowDialog()

    End Sub

    Private Sub btnGuiaIngreso_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiaIngreso.ItemClick
        Dim frm As New Mantenimientos.Win.GuiaRemision
        frm.MdiParent = Me
        ' Opens the same form as btnGuiaRemision but with GuiaIngreso set to True, giving the
        ' entry-guide variant.
        frm.GuiaIngreso = True
        If frm.Visible Then frm.Focus() Else frm.Show()

    End Sub

    Private Sub btnTopes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTopes.ItemClick

        ' The instance is created before the search and dropped if an existing one is found, so
        ' only one window tagged "topes" is kept open.
        Dim frm As New Mantenimientos.Win.Topes
        For Each Frm2 As Form In Me.MdiChildren
            ' The Tag marks the single Topes window; the check compares it with "topes" against
            ' every MDI child, including forms opened by other handlers.
            If Frm2.Tag = "topes" Then
                Frm2.Focus()
                Exit Sub
            End If
        Next
        frm.MdiParent = Me
        frm.Tag = "topes"
        ' The tag is set before Show, so the next click finds this window and focuses it instead
        ' of opening another.
        frm.Show()
    End Sub

    Private Sub btnTransportista_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransportista.ItemClick
        Dim frm As New Mantenimientos.Win.Transportistas
        frm.MdiParent = Me

        ' No visibility or tag check is made, so every click opens another Transportistas window.
        frm.Show()
    End Sub

    Private Sub btnSeparaciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeparaciones.ItemClick
        Dim frm As New Mantenimientos.Win.Separaciones
        frm.MdiParent = Me

        ' As with transportistas, each click shows a fresh Separaciones window inside this MDI
        ' parent.
        frm.Show()
    End Sub
End Class
