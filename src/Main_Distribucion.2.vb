' Main ribbon form of the distribution module: it switches the active company, copies company and
' accounting-book data into AppSettings, and opens the module's screens from ribbon buttons.
' Cambiar_Empresa writes "idempresa", and Empresa reads that key back, so Empresa gives the new
' company's data only if it runs after a company switch. Libro_Automatico fills the book-code keys
' from Libro_Contable_BL lookups. Most button handlers build a form, set a Tag and sometimes a
' mode property, then pass it with this form to Mantenimientos.Win.Util.launchRibbon. A few
' handlers open modal dialogs or call Show() directly instead.
Imports Utilitarios
Imports System.Configuration
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports RabbitMQ.Client

Partial Public Class Main_Distribucion
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Variables GLobales" 
#End Region
    ''' <summary>
    ''' Switches the active company from comboEmpresa. First it closes and disposes every MDI child
    ''' so that no open screen stays on while the company keys change. Then it retitles the form and
    ''' stores the company id. Any exception is caught and shown in AlertControl1 rather than thrown
    ''' to the caller.
    ''' </summary>
    Public Sub Cambiar_Empresa()
        Try
            Dim frm As Form
            ' MdiChildren returns an array snapshot, so closing forms inside this loop does not
            ' disturb the iteration.
            For Each frm In Me.MdiChildren
                frm.Close()
                frm.Dispose()
            Next
            ' A null, empty or non-numeric EditValue skips the whole switch. The child forms are
            ' still closed, but the title and keys keep their previous values.
            If IsNumeric(comboEmpresa.EditValue) Then
                ' The filter is built by concatenation, so EditValue 3 becomes "idempresa='3'".
                ' The result goes into the shared Filas_Empresa array rather than a local
                ' variable.
                Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                ' With no match nothing changes. With several matches each row overwrites the
                ' title and keys, so the last row wins.
                For Each fila As DataRow In Filas_Empresa
                    Me.Text = CStr(fila.Item("empresa"))
                    ' The same idempresa value goes under both "codigo_empresa" and "idempresa".
                    ' Empresa reads the "idempresa" key.
                    ConfigurationManager.AppSettings.Set("codigo_empresa", (fila.Item("idempresa")))
                    ConfigurationManager.AppSettings.Set("idempresa", (fila.Item("idempresa")))
                Next
                ' Cargar_Variables runs only while the combo is enabled. With the combo disabled,
                ' only the title and the two id keys are refreshed.
                If comboEmpresa.Enabled Then
                    Cargar_Variables()
                End If
            End If
        Catch ex As Exception
            ' The alert carries a fixed support message plus the exception text. The method then
            ' returns normally.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up nine accounting books by their fixed description and stores each book's
    ''' Codigo_Libro under its own AppSettings key. It then sets "flag_asiento_auto_anulado" from
    ''' the system credential. Nothing here catches exceptions, so a failing lookup propagates to
    ''' the caller and leaves the remaining keys unset.
    ''' </summary>
    Public Sub Libro_Automatico()
        Dim ObjDetalle As New Libro_Contable_BE.DetalleBE
        ' ObjDetalle is reassigned by every lookup, so the instance created on the declaration
        ' line is discarded at once. Each lookup's Codigo_Libro is read directly.
        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("COMPENSACIONES")
        ConfigurationManager.AppSettings.Set("codigo_libro_compensacion", ObjDetalle.Codigo_Libro)
        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE COMPRAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_compra", ObjDetalle.Codigo_Libro)
        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE HONORARIOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_honorario", ObjDetalle.Codigo_Libro)
        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - EGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_egreso", ObjDetalle.Codigo_Libro)
        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_venta", ObjDetalle.Codigo_Libro)
        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - INGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_ingreso", ObjDetalle.Codigo_Libro)

        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - TRANSFERENCIAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_transferencia", ObjDetalle.Codigo_Libro)

        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("LETRAS POR PAGAR")
        ConfigurationManager.AppSettings.Set("codigo_libro_letra_x_pagar", ObjDetalle.Codigo_Libro)

        ObjDetalle = Libro_Contable_BL.Obtener_Detalles("DOCUMENTOS ANULADOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_anulado", ObjDetalle.Codigo_Libro)
        ' The flag becomes "S" only for the SolusGestion credential and "N" for every other value.
        ' Item assignment writes to the same AppSettings collection as Set.
        If CredencialSistema = eCredencial.SolusGestion Then
            ConfigurationManager.AppSettings.Item("flag_asiento_auto_anulado") = "S"
        Else
            ConfigurationManager.AppSettings.Item("flag_asiento_auto_anulado") = "N"
        End If

    End Sub
    ''' <summary>
    ''' Called by Cambiar_Empresa after the company keys have been written, and only when
    ''' comboEmpresa is enabled.
    ''' </summary>
    Public Sub Cargar_Variables()

    End Sub
    ''' <summary>
    ''' Loads the company whose id is in AppSettings("idempresa") and copies its address, phone,
    ''' report header, RUC and retention-agent flag into AppSettings. It also tints the company
    ''' combo. It has no Try block, so lookup errors reach the caller.
    ''' </summary>
    Public Sub Empresa()
        Dim ObjEmpresa As New Empresa_BE
        ObjEmpresa = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), True)
        ConfigurationManager.AppSettings.Set("direccion_empresa", ObjEmpresa.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", ObjEmpresa.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", ObjEmpresa.Cabecera_Reporte)
        ConfigurationManager.AppSettings.Set("ruc_empresa", ObjEmpresa.RUC)
        ConfigurationManager.AppSettings.Set("agente_retencion", ObjEmpresa.Flag_Agente_Retencion)
        ' Idcolor is treated as a packed ARGB integer. For example, -16776961 (0xFF0000FF) gives
        ' opaque blue. A small positive value such as 255 has alpha 0, which gives a fully
        ' transparent blue. Zero falls back to white.
        If ObjEmpresa.Idcolor <> 0 Then
            comboEmpresa.Edit.Appearance.BackColor = Color.FromArgb(ObjEmpresa.Idcolor)
        Else
            comboEmpresa.Edit.Appearance.BackColor = Color.White
        End If


    End Sub

    ''' <summary>
    ''' Opened modally with ShowDialog and not passed to launchRibbon, so the ribbon stays blocked
    ''' until this window closes.
    ''' </summary>
    Private Sub btnVentasEfectivo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentasEfectivo.ItemClick
        Dim form As New Mantenimientos.Win.VentasEfectivo
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Every launchRibbon handler follows this pattern: new form, Tag set to an identifying string,
    ''' then the call with Me as the owner.
    ''' </summary>
    Private Sub btnRegistroVentas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistroVentas.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Documento_Venta
        form.Tag = "Tran_Documento_Venta"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnClienes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClienes.ItemClick
        Dim form As New Mantenimientos.Win.Clientes
        form.Tag = "Clientes"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnComodato_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnComodato.ItemClick
        Dim form As New Mantenimientos.Win.Comodato
        form.Tag = "Comodato"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' LiquidacionesTalratro serves three buttons. Codigo_documento and Titulo pick the variant
    ''' ("001" for sales, "comodato", and "040" for returns), and each one gets its own Tag.
    ''' </summary>
    Private Sub btnLiquidacionVentas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidacionVentas.ItemClick
        ' Titulo and Codigo_documento are set before the launch so that the form has them when
        ' launchRibbon receives it.
        Dim form As New Mantenimientos.Win.LiquidacionesTalratro
        form.Titulo = "LIQUIDACIÓN DE VENTAS"
        form.Codigo_documento = "001"
        form.Tag = "LiquidacionesTalratroVentas"
        Mantenimientos.Win.Util.launchRibbon(Me, form)

    End Sub

    Private Sub btnliquidacionComodato_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnliquidacionComodato.ItemClick
        Dim form As New Mantenimientos.Win.LiquidacionesTalratro
        form.Codigo_documento = "comodato"
        form.Titulo = "LIQUIDACIÓN DE COMODATO"
        form.Tag = "LiquidacionesTalratroComodato"
        Mantenimientos.Win.Util.launchRibbon(Me, form)

    End Sub

    ''' <summary>
    ''' Builds the same AnalisisLiquidacion form as btnAnalisisLiquidacion_ItemClick_1 but has no
    ''' Handles clause.
    ''' </summary>
    Private Sub btnAnalisisLiquidacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim form As New Mantenimientos.Win.AnalisisLiquidacion
        form.Tag = "AnalisisLiquidacion"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnFormaPago_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFormaPago.ItemClick
        Dim form As New Mantenimientos.Win.ManFormaPago
        form.Tag = "ManFormaPago"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnVendedores_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVendedores.ItemClick
        Dim form As New Mantenimientos.Win.Vendedores
        form.Tag = "Vendedores"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' idmodulo tells the shared ListaPrecio form which module it serves; here it is
    ''' eModulo.Distribucion.
    ''' </summary>
    Private Sub btnListaPrecios_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaPrecios.ItemClick
        Dim form As New Mantenimientos.Win.ListaPrecio
        form.idmodulo = eModulo.Distribucion
        form.Tag = "ListaPrecio"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnTipoPrecio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoPrecio.ItemClick
        Dim form As New Mantenimientos.Win.TipoPrecio
        form.Tag = "TipoPrecio"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnSerieDocumento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSerieDocumento.ItemClick
        Dim form As New Mantenimientos.Win.SerieDocumento
        form.Tag = "SerieDocumento"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnTipoCambio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoCambio.ItemClick
        Dim form As New Mantenimientos.Win.TipoCambio
        form.Tag = "TipoCambio"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnIngresoOC_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIngresoOC.ItemClick
        Dim form As New Mantenimientos.Win.ProductosOC
        form.Tag = "ProductosOC"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnParteEntrada_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteEntrada.ItemClick
        Dim form As New Mantenimientos.Win.ParteEntrada
        form.Tag = "ParteEntrada"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnGuiaRemision_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiaRemision.ItemClick
        Dim form As New Mantenimientos.Win.GuiaRemision
        form.Tag = "GuiaRemision"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnParteSalida_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteSalida.ItemClick
        Dim form As New Mantenimientos.Win.ParteSalida
        form.Tag = "ParteSalida"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Reuses the GuiaRemision form. GuiaIngreso = True and the "GuiaIngreso" Tag set it apart from
    ''' the plain remission-guide button, which uses the same class.
    ''' </summary>
    Private Sub btnGuiaIngreso_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiaIngreso.ItemClick
        Dim form As New Mantenimientos.Win.GuiaRemision
        form.Tag = "GuiaIngreso"
        form.GuiaIngreso = True
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Third variant of LiquidacionesTalratro, with document code "040". Its Tag is the bare class
    ''' name, unlike the sales and comodato variants.
    ''' </summary>
    Private Sub btnDevoluciones_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevoluciones.ItemClick
        Dim form As New Mantenimientos.Win.LiquidacionesTalratro
        form.Codigo_documento = "040"
        form.Titulo = "LIQUIDACIÓN DE DEVOLUCIONES"
        form.Tag = "LiquidacionesTalratro"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnOrdenDistribucion_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrdenDistribucion.ItemClick
        Dim form As New Mantenimientos.Win.OrdenDistribucion
        form.Tag = "OrdenDistribucion"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' This handler is the one wired to btnAnalisisLiquidacion through its Handles clause.
    ''' </summary>
    Private Sub btnAnalisisLiquidacion_ItemClick_1(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisLiquidacion.ItemClick
        Dim form As New Mantenimientos.Win.AnalisisLiquidacion
        form.Tag = "AnalisisLiquidacion"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnliquidacionCaja_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnliquidacionCaja.ItemClick
        Dim form As New Mantenimientos.Win.LiquidacionCaja
        form.Tag = "LiquidacionCaja"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnCuentaCorriente_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuentaCorriente.ItemClick
        Dim form As New Mantenimientos.Win.CuentaCorrienteClientes
        form.Tag = "CuentaCorriente"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnDepositosGarantia_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDepositosGarantia.ItemClick
        Dim form As New Mantenimientos.Win.DepositosGarantias
        form.Tag = "DepositosGarantias"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Tran_Movimiento_Cuenta_Banco_Ingreso serves two buttons. Tipo_movimiento 1 is used here, and
    ''' btnRegularizacion uses 2. Both keep the same Tag, so the Tag alone does not tell them apart.
    ''' </summary>
    Private Sub btnAdelantos_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAdelantos.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Movimiento_Cuenta_Banco_Ingreso
        form.Tag = "Tran_Movimiento_Cuenta_Banco_Ingreso"
        form.Tipo_movimiento = 1
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' MdiParent is assigned before launchRibbon is called, as in the Zonas, Rutas, Modulos and
    ''' RankingClientes handlers.
    ''' </summary>
    Private Sub btnRegularizacion_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegularizacion.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Movimiento_Cuenta_Banco_Ingreso
        form.MdiParent = Me
        form.Tipo_movimiento = 2
        form.Tag = "Tran_Movimiento_Cuenta_Banco_Ingreso"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnTransferencia_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferencia.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Transferencia_Banco
        form.Tag = "Tran_Transferencia_Banco"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Same form and Tag as btnTransferencia. Transferencia_cheques = True is the only difference.
    ''' </summary>
    Private Sub btnCheques_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCheques.ItemClick
        Dim form As New Mantenimientos.Win.Tran_Transferencia_Banco
        form.Transferencia_cheques = True
        form.Tag = "Tran_Transferencia_Banco"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Opened with Show() directly, with no MdiParent or Tag and without launchRibbon. The Try
    ''' block sends any construction or display error to AlertControl1.
    ''' </summary>
    Private Sub btnReporteLiquidacion_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReporteLiquidacion.ItemClick
        Try
            Dim form As New Mantenimientos.Win.ReporteLiquidacionCaja
            form.Show()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

    ''' <summary>
    ''' The Zonas form serves three lists. Tipo "Z", "R" or "M" picks zones, routes or modules, and
    ''' each list gets its own caption and Tag.
    ''' </summary>
    Private Sub btnZonas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZonas.ItemClick
        Dim form As New Mantenimientos.Win.Zonas
        form.MdiParent = Me
        form.Tipo = "Z"
        form.Text = "Lista de Zonas"
        form.Tag = "Zonas"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Tipo "R" with the "Rutas" caption and Tag. The rest matches the zones handler.
    ''' </summary>
    Private Sub btnRutas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRutas.ItemClick
        Dim form As New Mantenimientos.Win.Zonas
        form.MdiParent = Me
        form.Tipo = "R"
        form.Text = "Lista de Rutas"
        form.Tag = "Rutas"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Tipo "M" with the "Modulos" caption and Tag. The rest matches the zones handler.
    ''' </summary>
    Private Sub btnModulos_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnModulos.ItemClick
        Dim form As New Mantenimientos.Win.Zonas
        form.MdiParent = Me
        form.Tipo = "M"
        form.Text = "Lista de Modulos"
        form.Tag = "Modulos"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAnalisisOD_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisOD.ItemClick
        Dim form As New Mantenimientos.Win.AnalisisDistribucion
        form.Tag = "AnalisisDistribucion"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAnalisisStock_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisStock.ItemClick
        Dim form As New Mantenimientos.Win.AnalisisStockTalratro
        form.Tag = "AnalisisStockTalratro"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' The Tag here is "ExistenciasCriterios", not the class name Stock.
    ''' </summary>
    Private Sub btnStock_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStock.ItemClick
        Dim form As New Mantenimientos.Win.Stock
        form.Tag = "ExistenciasCriterios"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAnalisisVentas_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVentas.ItemClick
        Dim form As New Mantenimientos.Win.AnalisisVentas
        form.Tag = "AnalisisVentas"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnLiquidacionCajaDiario_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidacionCajaDiario.ItemClick
        Dim form As New Mantenimientos.Win.ResumenLiquidacionCajaDiario
        form.Tag = "ResumenLiquidacionCajaDiario"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnProductos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProductos.ItemClick
        Dim form As New Mantenimientos.Win.Man_Producto
        form.ManProductos = True
        form.Tag = "Man_Producto"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnVentasVendedor_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentasVendedor.ItemClick
        Dim form As New Mantenimientos.Win.VentasVendedor
        form.Tag = "VentasVendedor"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Runs on CheckedChanged, not ItemClick, and returns when the button becomes unchecked. A form
    ''' opens only on the change to checked, so it opens once per toggle cycle. No Tag is set on
    ''' this form.
    ''' </summary>
    Private Sub btnRankingProducto_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingProducto.CheckedChanged
        If Not btnRankingProducto.Checked Then Exit Sub
        Dim form As New Mantenimientos.Win.RankingProductosComercial
        form.Idmodulo = eModulo.Distribucion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Idmodulo is set to eModulo.Distribucion, as on the product ranking form.
    ''' </summary>
    Private Sub btnRankingCliente_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingCliente.ItemClick
        Dim form As New Mantenimientos.Win.RankingClientes
        form.Tag = "RankingClientes"
        form.MdiParent = Me
        form.Idmodulo = eModulo.Distribucion
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' The form comes from Tran_Orden_Compra.Instance() instead of New. Mini is set to True on that
    ''' returned object before the launch.
    ''' </summary>
    Private Sub btnOrdenCompra_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrdenCompra.ItemClick
        Dim form As Mantenimientos.Win.Tran_Orden_Compra = Mantenimientos.Win.Tran_Orden_Compra.Instance()
        form.Mini = True
        form.Tag = "Tran_Orden_Compra"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnBandejaAprobacion_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBandejaAprobacion.ItemClick
        Dim form As New Mantenimientos.Win.bandejaAprobacionOC
        form.Tag = "bandejaAprobacionOC"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnComisiones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnComisiones.ItemClick
        Dim form As New Mantenimientos.Win.Comisiones
        form.Tag = "Comisiones"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Shown modally with ShowDialog, then disposed explicitly once the dialog returns, because a
    ''' form shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub btnCambioClave_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim form As New Mantenimientos.Win.CambioClave
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub btnRecordVendedor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecordVendedor.ItemClick
        Dim form As New Mantenimientos.Win.RercordVendedores
        form.Tag = "RercordVendedores"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnRecordCliente_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecordCliente.ItemClick
        Dim form As New Mantenimientos.Win.RercordClientes
        form.Tag = "RercordClientes"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnResumenIngreso_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResumenIngreso.ItemClick
        Dim form As New Mantenimientos.Win.IngresoCajaVendedor
        form.Tag = "IngresoCajaVendedor"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnCuentaCorrienteVendedor_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuentaCorrienteVendedor.ItemClick
        Dim form As New Mantenimientos.Win.CuentaCorrienteVendedores
        form.Tag = "CuentaCorrienteVendedores"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub

    ''' <summary>
    ''' Opens the sales posting screen through launchRibbon with the "ContabilizarVentas" Tag, like
    ''' the other entries.
    ''' </summary>
    Private Sub btnContabilizarVentas_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContabilizarVentas.ItemClick
        Dim form As New Mantenimientos.Win.ContabilizarVentas()
        form.Tag = "ContabilizarVentas"
        Mantenimientos.Win.Util.launchRibbon(Me, form)
    End Sub
End Class
