' Sets up the cash register for the commercial ribbon window and handles the window's ribbon
' commands. Caja_Reg reads the bank accounts flagged for point of sale and acts on how many there
' are. With several accounts it opens a selection dialog. With none it shows an error alert and
' opens the same screen. With exactly one it copies that account's bank code, account, printer
' series, print port and touch-panel flag into the application's AppSettings collection. Every
' other method is an ItemClick handler: most build one screen, set any properties it needs and
' pass it with this window to Util.launchRibbon, a few show their screen modally, and no handler
' reads or writes state shared with the others.
Imports System.Configuration
Imports SoluPos.BusinessLogic
Imports Mantenimientos.Win

Partial Public Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Caja"
    ''' <summary>
    ''' Decides the cash-register setup from the count of POS bank accounts. It branches into three
    ''' cases: more than one account, zero accounts, or exactly one. Only the single-account case
    ''' writes settings. The other two cases only open a screen and return, so whatever the settings
    ''' already held stays as it was.
    ''' </summary>
    Public Sub Caja_Reg()
        '' Obtener lista de cuentas banco de ventas
        Dim dt As DataTable = Cuenta_Banco_POS_BL.Lista_CB(False, "a.flag_pos='S'")
        '' si existe mas de un banco se mostrará para la selccion

        If dt.Rows.Count > 1 Then
            ' With two or more accounts nothing is chosen here. The selection screen opens
            ' modally, so this method blocks until it closes and then returns without touching any
            ' setting.
            Dim form = New Mantenimientos.Win.Man_Caja_Registradora_CB
            form.ShowDialog()
            Return
        End If

        If dt.Rows.Count = 0 Then
            ' With no account the user gets an alert first and then the same account screen, this
            ' time modeless. The calling window therefore stays usable while the screen is open.
            AlertControl1.Show(Me, "Error", "No ha inicializado ninguna Caja", "error", My.Resources.problema)
            Dim form As New Mantenimientos.Win.Man_Caja_Registradora_CB
            If form.Visible Then
                form.Focus()
            Else
                form.Show()
            End If
            Return

        End If

        '' SI SÓLO HAY UN BANCO
        '' Se registran los valores de la cuenta del banco

        For Each dr As DataRow In dt.Rows
            ' The count is exactly one at this point, so the loop body runs once. These two
            ' columns go straight into the settings without the DBNull check used for the columns
            ' below, so the single row is expected to carry both values.
            ConfigurationManager.AppSettings.Set("codigo_banco", dr("codigo_banco"))
            ConfigurationManager.AppSettings.Set("cuenta_banco", dr("cuenta_banco"))
            ' IIf evaluates both branches, but the DBNull test picks the result, so a null printer
            ' series is stored as an empty string instead of failing the conversion.
            ConfigurationManager.AppSettings.Set("serie_impresora_pos", IIf(IsDBNull(dr("serie_impresora")), "", dr("serie_impresora")))
            ' The port setting is only overwritten when the row has a non-empty port that differs
            ' from the current value. For example, if the setting holds "COM1" and the row has
            ' "COM3", it becomes "COM3". If the row's port is null or empty, "COM1" is left in
            ' place.
            If IIf(IsDBNull(dr("puerto_impresion")), "", dr("puerto_impresion")) <> "" Then
                If ConfigurationManager.AppSettings("puerto_impresion_pos") <> IIf(IsDBNull(dr("puerto_impresion")), "", dr("puerto_impresion")) Then
                    ConfigurationManager.AppSettings.Set("puerto_impresion_pos", IIf(IsDBNull(dr("puerto_impresion")), "", dr("puerto_impresion")))

                End If
            End If

            ' Only the exact value "S" turns the touch panel on. Any other value, including null
            ' (mapped to an empty string), stores False. Set takes strings, so the Boolean is
            ' stored as its text form "True" or "False".
            If IIf(IsDBNull(dr("flag_touch_panel")), "", dr("flag_touch_panel")) = "S" Then
                ConfigurationManager.AppSettings.Set("flag_touch_panel", True)
            Else
                ConfigurationManager.AppSettings.Set("flag_touch_panel", False)
            End If
        Next


        ' Reached only in the single-account case, after the one row has been copied into the
        ' settings.
        Return


    End Sub

#End Region



    ''' <summary>
    ''' The pattern here repeats across most handlers below: a new form instance is created on every
    ''' click and handed, together with this ribbon window, to Util.launchRibbon.
    ''' </summary>
    Private Sub btnCajaRegistradora_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCajaRegistradora.ItemClick
        Dim oForm As New CajaRegistradora
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnCajas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCajas.ItemClick
        Dim oForm As New Cajas
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnConsignaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsignaciones.ItemClick
        Dim oForm As New consignaciones
        Util.launchRibbon(Me, oForm)
    End Sub


    Private Sub btnCanales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCanales.ItemClick
        Dim oForm As New Canales
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnNotaVenta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNotaVenta.ItemClick
        ' The document code is looked up on each click by the flag name "flag_notaventa" and
        ' assigned before launching, so the sale screen opens for that document type.
        Dim codDocumento As String = Documento_BL.Obtener_Codigo_Documento("flag_notaventa")
        Dim form = New Mantenimientos.Win.Tran_Documento_Venta
        form.Codigo_documento = codDocumento
        ' The Tag joins the form's name with the document code. For example, code "12" gives
        ' "Tran_Documento_Venta12", so screens opened for different document codes carry different
        ' tags.
        form.Tag = "Tran_Documento_Venta" & codDocumento
        Util.launchRibbon(Me, form)
    End Sub

    Private Sub btnAnalisisVentas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVentas.ItemClick
        Dim oForm As New AnalisisVentas
        ' Every screen here that takes a module id receives eModulo.Comercial. Change them together so that all
        ' screens opened from this window report the same module.
        oForm.idmodulo = SoluPos.BusinessEntities.General.eModulo.Comercial
        ' The module id is assigned before the form is handed to Util.launchRibbon, so it is
        ' already in place when the screen is launched.
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnVentasVendedor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentasVendedor.ItemClick
        Dim oForm As New VentasVendedor
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnRankingProducto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingProducto.ItemClick
        Dim oForm As New RankingProductosComercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnRankingCliente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingCliente.ItemClick
        Dim oForm As New RankingClientes
        Util.launchRibbon(Me, oForm)
    End Sub


    Private Sub btnPuntosVencidos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPuntosVencidos.ItemClick
        Dim oForm As New PuntosVencidos
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnAnalisisPuntos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisPuntos.ItemClick
        Dim oForm As New analisisPuntos
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnLiquidacionRipley_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidacionRipley.ItemClick
        Dim oForm As New LiquidacionRipley
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnProductos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProductos.ItemClick
        Dim oForm As New Man_Producto
        ' The product screen gets two settings before launch: the commercial module id and
        ' ManProductos set to True.
        oForm.Idmodulo = SoluPos.BusinessEntities.General.eModulo.Comercial
        oForm.ManProductos = True
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnImportarPedidos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportarPedidos.ItemClick

        ' This import process opens modally instead of through Util.launchRibbon, so the ribbon
        ' window waits until it closes.
        Dim oForm As New PedidosRipleyProceso
        oForm.ShowDialog()

    End Sub

    Private Sub btnPedidos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPedidos.ItemClick
        Dim oForm As New Pedidos
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnEvaluacionClientes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEvaluacionClientes.ItemClick
        Dim oForm As New EvalucionClientesPuntos
        Util.launchRibbon(Me, oForm)
    End Sub


    Private Sub btnTipoTarjetas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoTarjetas.ItemClick
        Dim oForm As New TipoTarjeta
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnTarjetaPuntos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTarjetaPuntos.ItemClick
        Dim oForm As New TarjetaPuntos
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnFormaPagoComercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFormaPagoComercial.ItemClick
        Dim oForm As New ManFormaPago
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnLetras_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLetras.ItemClick
        Dim oForm As New Tran_Documento_Letra_X_Cobrar
        Util.launchRibbon(Me, oForm)
    End Sub


    Private Sub btnConbilizarVentas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConbilizarVentas.ItemClick
        Dim oForm As New ContabilizarVentas
        Util.launchRibbon(Me, oForm)
    End Sub


    Private Sub btnAprobacionPedidos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacionPedidos.ItemClick
        Dim oForm As New BandejaAprobacionPedidos
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnFacturarPedidos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFacturarPedidos.ItemClick
        Dim oForm As New FacturarPedidos
        Util.launchRibbon(Me, oForm)
    End Sub


    Private Sub btnGuiasContraPedido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiasContraPedido.ItemClick
        Dim oForm As New GuiasPedidos
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnImportarVentas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportarVentas.ItemClick
        Dim oForm As New importarVentas
        Util.launchRibbon(Me, oForm)
    End Sub


    Private Sub btnPercepciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPercepciones.ItemClick
        Dim oForm As New Percepciones
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnAnalisisPedido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisPedido.ItemClick
        Dim oForm As New AnalisisPedido
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnFacturarGuias_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFacturarGuias.ItemClick
        Dim oForm As New FacturarGuias
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnParametrosPuntos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametrosPuntos.ItemClick
        ' The points parameters screen opens as a modal dialog, so the caller waits here until it
        ' closes.
        Dim oForm As New ParametrosPuntos
        oForm.ShowDialog()
    End Sub

    Private Sub btnVales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVales.ItemClick
        Dim oForm As New ValesConsumo
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnValesMotivo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnValesMotivo.ItemClick
        Dim oForm As New ValesConsumoMotivo
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnCostoVentas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostoVentas.ItemClick
        Dim oForm As New CostoVentas
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnAnalisisDistribucionComercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisDistribucionComercial.ItemClick
        Dim oForm As New AnalisisDistribucionComercial
        oForm.idmodulo = SoluPos.BusinessEntities.General.eModulo.Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnGiftCard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGiftCard.ItemClick
        Dim oForm As New GiftCard
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnDescuentosPreferenciales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescuentosPreferenciales.ItemClick
        Dim oForm As New DescuentoPreferenciales
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnLiquidaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidaciones.ItemClick
        Dim oForm As New Liquidaciones
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnValeAutomatico_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnValeAutomatico.ItemClick
        Dim oForm As New ValesConsumoAutomaticos
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnReposicionesLocal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReposicionesLocal.ItemClick
        Dim oForm As New ReposicionesLocal
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnContabilizarVentasCredito_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContabilizarVentasCredito.ItemClick
        Dim oForm As New ContabilizarVentasCredito
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnReporteDAOT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReporteDAOT.ItemClick
        Dim oForm As New ReporteDAOT
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnIGTransaccion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIGTransaccion.ItemClick
        Dim oForm As New ReposicionesLocalCuota
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnIGMeta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIGMeta.ItemClick
        Dim oForm As New IndicadorGerencial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnPromocionCruzada_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPromocionCruzada.ItemClick
        Dim oForm As New PromocionesCruzadas
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnListaClientesPC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaClientesPC.ItemClick
        Dim oForm As New ListaClientesPC
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnTipoNC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoNC.ItemClick
        Dim oForm As New TipoNotaCredito
        ' The credit-note type screen receives the same commercial module id, assigned before
        ' launch like the other module-aware screens.
        oForm.idmodulo = SoluPos.BusinessEntities.General.eModulo.Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnConsignacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsignacion.ItemClick
        Dim oForm As New ConsignacionParametros
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnTipoPromocion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoPromocion.ItemClick
        Dim oForm As New TipoPromocion
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnMotorPromociones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMotorPromociones.ItemClick
        Dim oForm As New MotorPromociones
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnNotasCredito_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNotasCredito.ItemClick
        Dim oForm As New Procs_Notas_Credito
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnIncidenteTicket_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIncidenteTicket.ItemClick
        Dim oForm As New Man_Incidente_Ticket
        ' Idmodulo, idmodulo and idModulo in these handlers are properties of different screen
        ' classes. VB resolves names without regard to case, so the spelling differences have no
        ' effect.
        oForm.Idmodulo = SoluPos.BusinessEntities.General.eModulo.Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnRPTVentaMayorista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRPTVentaMayorista.ItemClick
        Dim oForm As New AnalisisMayorista
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnPedidoAgencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPedidoAgencia.ItemClick
        Dim oForm As New Agencias
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnZonas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZonas.ItemClick
        Dim oForm As New Man_Zona_Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnAreas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAreas.ItemClick
        Dim oForm As New Man_Area_Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnModulos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnModulos.ItemClick
        Dim oForm As New Man_Modulo_Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnBandejaCierreCaja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBandejaCierreCaja.ItemClick
        Dim oForm As New BandejaCierreCaja
        ' The cash-close tray gets the commercial module id before launch, so it opens in that
        ' module's context.
        oForm.idmodulo = SoluPos.BusinessEntities.General.eModulo.Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnCambioClave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim oForm As New CambioClave
        ' ShowDialog blocks until the password dialog closes. A form shown modally is not disposed
        ' when it closes, so the explicit Dispose releases it once it has returned.
        oForm.ShowDialog()
        oForm.Dispose()
    End Sub

    Private Sub btnBuscarActualizacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscarActualizacion.ItemClick
        ' An administrator window is created only to call its update routine. It is never shown
        ' and is disposed as soon as the call returns.
        Dim oForm As New Main_Administrador
        oForm.InstallUpdateSyncWithInfo()
        oForm.Dispose()
    End Sub

    Private Sub btnGenerarDocMasivos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGenerarDocMasivos.ItemClick
        Dim oForm As New GeneraDocMasivos
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnSucursales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSucursales.ItemClick
        Dim oForm As New Sucursales
        ' Same pattern as the other module-aware screens: the branch screen's module id is set
        ' before it is passed to Util.launchRibbon.
        oForm.idModulo = SoluPos.BusinessEntities.General.eModulo.Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnLiquiConsignacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquiConsignacion.ItemClick
        Dim oForm As New LiquidacionConsignacion
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub RtpMotorPromocion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RtpMotorPromocion.ItemClick
        Dim oForm As New MotorPromocionesReporte
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnPersonaCampaniaRs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPersonaCampaniaRs.ItemClick
        Dim oForm As New RsCampania
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnPersonaRs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPersonaRs.ItemClick
        Dim oForm As New RsPersona
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnFacturarMasivos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFacturarMasivos.ItemClick
        Dim oForm As New FacturarGuiasMasiva
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnIGRptEncuesta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIGRptEncuesta.ItemClick
        Dim oForm As New AnalisisEncuesta
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnControlMuestras_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnControlMuestras.ItemClick
        Dim oForm As New ControlMuestrasEdit
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub RtpMotorVentas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RtpMotorVentas.ItemClick
        Dim oForm As New MotorPromocionesReporteVentas2
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub RptConcesionario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RptConcesionario.ItemClick
        Dim oForm As New ListaVentasC
        ' The dealer sales listing is also opened with the commercial module id, set before the
        ' launch call.
        oForm.idmodulo = SoluPos.BusinessEntities.General.eModulo.Comercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub MotorDescuentosManuales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles MotorDescuentosManuales.ItemClick
        Dim oForm As New MotorPromocionesReporteVentasManuales
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnRPTVentaMayoristaPed_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRPTVentaMayoristaPed.ItemClick
        Dim oForm As New AnalisisMayoristaPed
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnMillasBenefit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMillasBenefit.ItemClick
        Dim oForm As New MillasBenefit
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub GCCorporativo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GCCorporativo.ItemClick
        Dim oForm As New Mantenimientos.Win.GCCorporativo
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnConsignacionComercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsignacionComercial.ItemClick
        Dim oForm As New TransferenciasConsignacionComercial
        Util.launchRibbon(Me, oForm)
    End Sub

    Private Sub btnPromedioSerie_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPromedioSerie.ItemClick
        Dim oForm As New PromedioSerie
        ' Tag and Text are both set to the same fixed caption before the form is passed to
        ' Util.launchRibbon, so the caption shown and the tag carried by the screen always match.
        oForm.Tag = "Promedio Series"
        oForm.Text = "Promedio Series"
        Util.launchRibbon(Me, oForm)
    End Sub
End Class
