' Ribbon event handlers for the point-of-sale main window, plus three setup routines that load
' shared settings. Most handlers build a new maintenance or report form, mark it with the Pos
' module and parent it to this MDI window, either directly or through Util.launchRibbon. Pto_Vta,
' Lista_Precios and Caja_Reg read company, branch, price-list and cash-register data through the
' business-logic classes and write selected values into ConfigurationManager.AppSettings, which
' acts as process-wide shared state. Those routines read idempresa, idsucursal and idlista from
' the same settings, and the quick-sale handler hands this window's cached tables to the sale
' form, so it sees whatever those fields hold at click time.
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities.General
Imports System.Configuration

Partial Public Class Main_Pos_Oline
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Declaraciones"

#End Region

#Region " Eventos "

    ''' <summary>
    ''' Opens the customer form as an MDI child of this window. The form is constructed on every
    ''' click, so Visible is still False at the check and Show is what runs; a repeated click opens
    ''' another window instead of focusing the first.
    ''' </summary>
    Private Sub btnClienes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClienes.ItemClick
        Dim fTran As New Mantenimientos.Win.Clientes()
        fTran.MdiParent = Me
        fTran.Idmodulo = eModulo.Pos
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    ''' <summary>
    ''' This Sub has no Handles clause, so it runs only if it is attached to an event in some other
    ''' way; the same holds for the other handlers here that lack one.
    ''' </summary>
    Private Sub btnComodato_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim fTran As New Mantenimientos.Win.Comodato()
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnLiquidacionVentas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidacionVentas.ItemClick
        ' LiquidacionesTalratro serves two ribbon buttons; the Codigo_documento and Titulo
        ' assigned before Show select its mode, here "001" with the sales title.
        Dim fTran As New Mantenimientos.Win.LiquidacionesTalratro()
        fTran.MdiParent = Me
        fTran.Codigo_documento = "001"
        fTran.Titulo = "LIQUIDACIÓN DE VENTAS"
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnliquidacionComodato_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnliquidacionComodato.ItemClick
        ' Same form as btnLiquidacionVentas, switched to its other mode by passing "comodato" as
        ' the document code.
        Dim fTran As New Mantenimientos.Win.LiquidacionesTalratro()
        fTran.MdiParent = Me
        fTran.Codigo_documento = "comodato"
        fTran.Titulo = "LIQUIDACIÓN DE COMODATO"
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnAnalisisLiquidacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim fTran As New Mantenimientos.Win.AnalisisLiquidacion()
        fTran.MdiParent = Me

        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
#End Region

    Private Sub btnFormaPago_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFormaPago.ItemClick
        ' Payment-method maintenance; unlike the neighbouring handlers it does not set a module
        ' id.
        Dim fTran As New Mantenimientos.Win.ManFormaPago
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnVendedores_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVendedores.ItemClick
        ' Idmodulo is assigned before the form is shown so the form can filter for the POS module
        ' from its first load.
        Dim fTran As New Mantenimientos.Win.Vendedores
        fTran.idmodulo = eModulo.Pos
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnSerieDocumentos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSerieDocumento.ItemClick
        Dim fTran As New Mantenimientos.Win.SerieDocumento()
        fTran.idmodulo = eModulo.Pos
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnTipoCambio_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoCambio.ItemClick
        Dim fTran As New Mantenimientos.Win.TipoCambio()
        fTran.Idmodulo = eModulo.Pos
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnGuiasRemision_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiasRemision.ItemClick
        Dim fTran As New Mantenimientos.Win.GuiaRemision()
        fTran.Idmodulo = eModulo.Pos
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnFactura_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Tran_Documento_Venta is shared by four handlers that differ only in the Codigo_documento
        ' set before Show: "001", "002", "003" and "004".
        Dim fTran As New Mantenimientos.Win.Tran_Documento_Venta()
        fTran.MdiParent = Me
        fTran.Codigo_documento = "001"
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnBoleta_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim fTran As New Mantenimientos.Win.Tran_Documento_Venta()
        fTran.MdiParent = Me
        fTran.Codigo_documento = "002"
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnNotaCredito_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim fTran As New Mantenimientos.Win.Tran_Documento_Venta()
        fTran.MdiParent = Me
        fTran.Codigo_documento = "003"
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnNotaDebito_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim fTran As New Mantenimientos.Win.Tran_Documento_Venta()
        fTran.MdiParent = Me
        fTran.Codigo_documento = "004"
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnCotizaciones_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
    Private Sub btnListaPrecios_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaPrecios.ItemClick
        ' Price-list maintenance, scoped to the Pos module like the other catalogue forms.
        Dim fTran As New Mantenimientos.Win.ListaPrecio()
        fTran.idmodulo = eModulo.Pos
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnTipoPrecio_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoPrecio.ItemClick
        Dim fTran As New Mantenimientos.Win.TipoPrecio()
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnVentaRapida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentaRapida.ItemClick
        ' Assigns this window's cached tables and the branch brand code to the sale form before
        ' Show. The payment-method table comes from Pto_Vta, so clicking before Pto_Vta has run
        ' hands over whatever TBFormaPagoVenta held then. TbImages goes to the TBTarjeta property.
        Dim fTran As New Mantenimientos.Win.VentaRapidaRetail()
        fTran.BEParametrosPuntos = Me.BEParametrosPuntos
        fTran.TBFormaPagoVenta = Me.TBFormaPagoVenta
        fTran.TBPuntosSucursales = Me.TBPuntosSucursales
        fTran.TBPromociones = TBPromociones
        fTran.TBLiquidaciones = TBLiquidaciones
        fTran.codigo_marca_sucursal = codigo_marca_sucursal
        fTran.TBValesAutomaticos = TBValesAutomaticos
        fTran.TBValesXAplicar = TBValesXAplicar
        fTran.TBValesXAplicarCategoria = TBValesXAplicarCategoria
        fTran.TBValesXAplicarTemporada = TBValesXAplicarTemporada
        fTran.TBTarjeta = TbImages
        ' No MdiParent is assigned here, so unless VentaRapidaRetail sets one itself, it opens
        ' outside the MDI client area.
        fTran.IdModulo = eModulo.Pos
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnLiquidarConsignaciones_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim fTran As New Mantenimientos.Win.LiquidiacionConsignaciones()
        fTran.MdiParent = Me
        If fTran.Visible Then
            fTran.Focus()
        Else
            fTran.Show()
        End If
    End Sub
    Private Sub btnParametros_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametros.ItemClick
        ' The parameter editor is modal. A form shown with ShowDialog is not disposed when it
        ' closes, so Dispose is called explicitly to release it.
        Dim fTran As New Mantenimientos.Win.ParametrosComercialVentaEdit()
        fTran.ShowDialog()
        fTran.Dispose()
    End Sub

    ''' <summary>
    ''' Loads POS-wide settings: payment methods, company identity, branch type and brand filter,
    ''' and the note-of-sale document code. It reads idempresa and idsucursal from AppSettings, so
    ''' both must be set before it is called.
    ''' </summary>
    Public Sub Pto_Vta()
        Dim BE_ParametrosComercialVenta As New Mantenimientos.Win.ParametrosComercialVentaEdit()
        ' Runs the parameter editor's Pto_Vta routine without ever showing the editor form.
        BE_ParametrosComercialVenta.Pto_Vta()
        Dim BLFormaPago As New FormaPagoComercial_BL()
        ' Stored in a field so btnVentaRapida can pass the same table to the sale form.
        TBFormaPagoVenta = BLFormaPago.ListarTodosPos()

        ' If several payment methods carry flag_gift_card='S', each Set overwrites the previous
        ' one and the last row wins; with none, codigo_gift_card_pos keeps whatever value it
        ' already had.
        For Each MRow As DataRow In TBFormaPagoVenta.Select("flag_gift_card='S'")
            ConfigurationManager.AppSettings.Set("codigo_gift_card_pos", MRow("codigo_forma_pagoventa"))
        Next


        Dim Empresa As New Empresa_BE()
        ' CInt of a missing key (Nothing) yields 0, while a non-numeric value throws
        ' InvalidCastException before any setting is written.
        Empresa = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings("idempresa")), False)
        ConfigurationManager.AppSettings.Set("ruc_pos", Empresa.RUC)
        ConfigurationManager.AppSettings.Set("razon_social_pos", Empresa.Empresa)

        Dim sucursal As New Sucursal_BE()
        sucursal = Sucursal_BL.traerSucursalPorID(CInt(ConfigurationManager.AppSettings("idsucursal")))
        ConfigurationManager.AppSettings.Set("idtipo_sucursal", sucursal.tipo_sucursal)

        ' When flag_filtro_marca is a String, VB's = Nothing is also True for an empty string, so
        ' both cases store String.Empty and only real values pass through.
        If sucursal.flag_filtro_marca = Nothing Then
            ConfigurationManager.AppSettings.Set("flag_filtro_marca", String.Empty)
        Else
            ConfigurationManager.AppSettings.Set("flag_filtro_marca", sucursal.flag_filtro_marca)
        End If

        ' Branch type 4 sets sucursal_concesionario to True, shows BarButtonItem2 and makes
        ' RibbonPageGroup4 visible. Any other type hides the button but leaves RibbonPageGroup4 as
        ' it was.
        If sucursal.tipo_sucursal = 4 Then
            ConfigurationManager.AppSettings.Set("sucursal_concesionario", True)
            Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.RibbonPageGroup4.Visible = True
        Else
            ConfigurationManager.AppSettings.Set("sucursal_concesionario", False)
            Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        Dim dt_Documento As New DataTable
        ' The list call is already filtered on flag_notaventa, and the Select below applies the
        ' same filter again to the returned rows.
        dt_Documento = Documento_BL.Listar_Todos("flag_notaventa='S'")

        ' As with the gift card, the last matching document wins; with no match, codigo_notaventa
        ' is left unchanged.
        For Each Drow As DataRow In dt_Documento.Select("flag_notaventa='S'")
            ConfigurationManager.AppSettings.Set("codigo_notaventa", Drow("codigo_documento"))
        Next


    End Sub

    ''' <summary>
    ''' Reads the price-list header for the idlista setting into BE_Lta_Prec and publishes its
    ''' price-edit and discount-edit flags and currency code as settings. A missing idlista becomes
    ''' 0 through CInt.
    ''' </summary>
    Public Sub Lista_Precios()

        BE_Lta_Prec = ListaPrecio_BL.Obtener_Cabecera(CInt(ConfigurationManager.AppSettings("idlista")))
        ConfigurationManager.AppSettings.Set("flag_precio_editable", Me.BE_Lta_Prec.Flag_Precio_Editable)
        ConfigurationManager.AppSettings.Set("flag_descuento_editable", Me.BE_Lta_Prec.Flag_Descuento_Editable)
        ConfigurationManager.AppSettings.Set("codigo_moneda", Me.BE_Lta_Prec.Codigo_Moneda)

    End Sub

    ''' <summary>
    ''' Picks the POS cash account for the current branch. More than one account opens a chooser
    ''' dialog and this method writes nothing itself. None shows an error alert and opens the
    ''' register setup form. Exactly one row copies its bank, account, series, printer and
    ''' touch-panel values into AppSettings.
    ''' </summary>
    Public Sub Caja_Reg()
        ' The filter string is built by concatenating the idsucursal setting inside quotes, so it
        ' must hold a plain branch id.
        Dim dt As DataTable = CuentaBanco_BL.Lista_CB(False, "a.flag_pos='S' and a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'")
        If dt.Rows.Count > 1 Then
            ' The chooser is modal and is disposed after it closes; whatever it selects is left
            ' for that form to apply.
            Dim Frm As New Mantenimientos.Win.Man_Caja_Registradora_CB
            Frm.ShowDialog()
            Frm.Dispose()
        ElseIf dt.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Error", "No ha inicializado ninguna Caja", "error", My.Resources.problema)
            ' No MdiParent is assigned, so this setup form opens outside the MDI area, and Exit
            ' Sub stops further setup for this call.
            Dim fCaja As New Mantenimientos.Win.Man_Caja_Registradora()
            If fCaja.Visible Then
                fCaja.Focus()
            Else
                fCaja.Show()
            End If
            Exit Sub
        Else
            ' Only reached when exactly one row exists, so the loop body runs once.
            For Each row As DataRow In dt.Rows
                ConfigurationManager.AppSettings.Set("codigo_banco", row("codigo_banco"))
                ConfigurationManager.AppSettings.Set("cuenta_banco", row("cuenta_banco"))
                ConfigurationManager.AppSettings.Set("serie_documento", row("serie_documento"))
                ' A null printer series is stored as an empty string, since IIf swaps DBNull for
                ' "" before Set.
                ConfigurationManager.AppSettings.Set("serie_impresora_pos", IIf(IsDBNull(row("serie_impresora")) = True, "", row("serie_impresora")))
                ConfigurationManager.AppSettings.Set("observacion_documentos", row("observacion_documentos"))

                ' The print port is only overwritten when the row has a non-empty value that
                ' differs from the current one. Example: setting "COM1", row "COM3" gives "COM3";
                ' row DBNull or "" keeps "COM1".
                If IIf(IsDBNull(row("puerto_impresion")) = True, "", row("puerto_impresion")) <> "" Then
                    If ConfigurationManager.AppSettings("puerto_impresion_pos") <> IIf(IsDBNull(row("puerto_impresion")) = True, "", row("puerto_impresion")) Then
                        ConfigurationManager.AppSettings.Set("puerto_impresion_pos", IIf(IsDBNull(row("puerto_impresion")) = True, "", row("puerto_impresion")))
                    End If
                End If

                ' Only the exact value "S" turns the touch panel on; DBNull, "N" or any other text
                ' stores False.
                If IIf(IsDBNull(row("flag_touch_panel")) = True, "", row("flag_touch_panel")) = "S" Then
                    ConfigurationManager.AppSettings.Set("flag_touch_panel", True)
                Else
                    ConfigurationManager.AppSettings.Set("flag_touch_panel", False)
                End If

            Next
        End If
    End Sub

    Private Sub btnCajaRegistradora_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCajaRegistradora.ItemClick
        ' launchRibbon receives this window and the new form and handles showing it.
        Dim fCaja As New Mantenimientos.Win.CajaRegistradora()
        Mantenimientos.Win.Util.launchRibbon(Me, fCaja)
    End Sub
    Private Sub btnListaVentas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaVentas.ItemClick

        ' List-of-sales form, kept to a single instance per main window.
        Dim fTran As New Mantenimientos.Win.ListaVentas()
        fTran.idmodulo = eModulo.Pos
        fTran.TBTarjeta = TbImages

        ' Scans the open MDI children for the "ListaVentas" tag; if one exists it is focused and
        ' the freshly built form is discarded without being shown.
        For Each mChildForm As Form In Me.MdiChildren
            If mChildForm.Tag = "ListaVentas" Then
                mChildForm.Focus()
                Return
            End If
        Next
        ' The tag must be set before launch so the scan above finds this window on later clicks.
        fTran.Tag = "ListaVentas"
        Mantenimientos.Win.Util.launchRibbon(Me, fTran)
        fTran.MdiParent = Me
        fTran.Show()

    End Sub
    Private Sub btnCierreCaja_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCierreCaja.ItemClick
        Dim fCaja As New Mantenimientos.Win.BandejaCierreCaja()
        fCaja.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fCaja)
    End Sub
    Private Sub btnStock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockDocumentos.ItemClick
        Dim fStock As New Mantenimientos.Win.Stock()
        fStock.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fStock)
    End Sub
    Private Sub btnMovimientoCaja_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimientoCaja.ItemClick
        ' Flag_pos makes the bank-movement query run in its POS mode before it is launched.
        Dim fmov As New Mantenimientos.Win.Con_Movimiento_Cuenta_Banco()
        fmov.Flag_pos = True
        fmov.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fmov)
    End Sub
    ''' <summary>
    ''' Credit-note workflow built from chained modal dialogs; each step continues only when the
    ''' previous dialog left Tag = "1", so cancelling any step ends the flow silently.
    ''' Flag_Origen_NC and Origen_NC are class fields and keep the last chosen values after the flow
    ''' ends.
    ''' </summary>
    Private Sub btnNotaCredito_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNotaCredito.ItemClick
        Dim fBoleta As New Mantenimientos.Win.FacturaBoleta()
        ' The first dialog picks the document type and whether it is manual; its Codigo_Documento
        ' and flag_docManual feed every later step.
        fBoleta.ShowDialog()
        If fBoleta.Tag = "1" Then
            Dim fLocalOrigen As New Mantenimientos.Win.LocalOrigen()
            fLocalOrigen.ShowDialog()
            If fLocalOrigen.Tag = "1" Then
                Flag_Origen_NC = fLocalOrigen.FlagOrigen
                ' FlagOrigen "S" takes the local-store path labelled "LOCAL"; any other value
                ' takes the other-store path labelled "OTRO LOCAL".
                If fLocalOrigen.FlagOrigen = "S" Then
                    Origen_NC = "LOCAL"
                    Dim fFacturaNotaCreditoLocal As New Mantenimientos.Win.FacturaBoletaNotaCreditoLocal()
                    ' The local path passes the manual flag from the first dialog and later reuses
                    ' that same value as Flag_DocManual_Ref.
                    fFacturaNotaCreditoLocal.FlagDocManual = fBoleta.flag_docManual
                    fFacturaNotaCreditoLocal.Codigo_Documento = fBoleta.Codigo_Documento
                    fFacturaNotaCreditoLocal.ShowDialog()
                    If fFacturaNotaCreditoLocal.Tag = "1" Then
                        ' The new credit-note form receives the referenced document's series,
                        ' number, code, transaction id and type, plus the origin fields and the
                        ' code chosen in the first dialog.
                        Dim fVentaNuevaNC As New Mantenimientos.Win.VentaRapidaNuevaNCLocal()
                        fVentaNuevaNC.serie_Ref = fFacturaNotaCreditoLocal.serie_documento
                        fVentaNuevaNC.Documento_Ref = fFacturaNotaCreditoLocal.Documento
                        fVentaNuevaNC.Codigo_Documento_Ref = fFacturaNotaCreditoLocal.Codigo_Documento
                        fVentaNuevaNC.Flag_DocManual_Ref = fBoleta.flag_docManual
                        fVentaNuevaNC.Idtransaccion = fFacturaNotaCreditoLocal.Idtransaccion
                        fVentaNuevaNC.tipo_doc_Ref = fFacturaNotaCreditoLocal.tipo_doc_ref
                        fVentaNuevaNC.Flag_Origen_NC = Flag_Origen_NC
                        fVentaNuevaNC.Origen_NC = Origen_NC
                        fVentaNuevaNC.Codigo_Doc = fBoleta.Codigo_Documento
                        fVentaNuevaNC.ShowDialog()
                    End If
                Else
                    Origen_NC = "OTRO LOCAL"
                    Dim fFacturaNotaCreditoRemoto As New Mantenimientos.Win.FacturaBoletaNotaCreditoRemoto()
                    ' The remote search form receives the manual flag before it is shown and is
                    ' read back afterwards, so any change it makes reaches Flag_DocManual_Ref.
                    fFacturaNotaCreditoRemoto.Codigo_Documento = fBoleta.Codigo_Documento
                    fFacturaNotaCreditoRemoto.FlagDocManual = fBoleta.flag_docManual
                    fFacturaNotaCreditoRemoto.ShowDialog()
                    If fFacturaNotaCreditoRemoto.Tag = "1" Then
                        ' Both paths open the same VentaRapidaNuevaNCLocal form; only the source
                        ' of the reference data differs.
                        Dim fVentaNuevaNC As New Mantenimientos.Win.VentaRapidaNuevaNCLocal()
                        fVentaNuevaNC.serie_Ref = fFacturaNotaCreditoRemoto.Numero_Serie
                        fVentaNuevaNC.Documento_Ref = fFacturaNotaCreditoRemoto.Numero_Documento
                        fVentaNuevaNC.Flag_DocManual_Ref = fFacturaNotaCreditoRemoto.FlagDocManual
                        fVentaNuevaNC.Codigo_Documento_Ref = fFacturaNotaCreditoRemoto.Codigo_Documento
                        fVentaNuevaNC.Idtransaccion = fFacturaNotaCreditoRemoto.idtransaccion
                        fVentaNuevaNC.tipo_doc_Ref = fFacturaNotaCreditoRemoto.tipo_doc_ref
                        fVentaNuevaNC.Flag_Origen_NC = Flag_Origen_NC
                        fVentaNuevaNC.Origen_NC = Origen_NC
                        fVentaNuevaNC.Codigo_Doc = fBoleta.Codigo_Documento
                        fVentaNuevaNC.ShowDialog()
                    End If
                End If
            End If

        End If
    End Sub

    Private Sub btnAnalisisVenta_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVenta.ItemClick
        ' Sales analysis report for the POS module, launched through launchRibbon like the reports
        ' below.
        Dim fAnalisis As New Mantenimientos.Win.AnalisisVentas()
        fAnalisis.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fAnalisis)
    End Sub
    Private Sub btnVentaVenderes_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentaVenderes.ItemClick
        Dim fAnalisis As New Mantenimientos.Win.VentasVendedor()
        fAnalisis.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fAnalisis)
    End Sub
    Private Sub btnRankingProducto_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingProducto.ItemClick
        Dim fRanking As New Mantenimientos.Win.RankingProductosComercial()
        fRanking.Idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fRanking)
    End Sub
    Private Sub btnRankingCliente_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingCliente.ItemClick
        Dim fRanking As New Mantenimientos.Win.RankingClientes()
        fRanking.Idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fRanking)
    End Sub

    Private Sub btnParteEntrada_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteEntrada.ItemClick
        ' Stock entry movement; ParteSalida below is the matching exit movement and is set up the
        ' same way.
        Dim fMovimiento As New Mantenimientos.Win.ParteEntrada()
        fMovimiento.Idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fMovimiento)
    End Sub
    Private Sub btnParteSalida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteSalida.ItemClick
        Dim fMovimiento As New Mantenimientos.Win.ParteSalida()
        fMovimiento.Idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fMovimiento)
    End Sub
    Private Sub btnProveedores_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProveedores.ItemClick
        Dim fProveedor As New Mantenimientos.Win.Man_Proveedor()
        fProveedor.Idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fProveedor)
    End Sub
    Private Sub btnStockFecha_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockFecha.ItemClick
        Dim fStock As New Mantenimientos.Win.StockFecha()
        fStock.Idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fStock)
    End Sub
    Private Sub btnStock2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStock2.ItemClick
        ' Opens the same Stock form as btnStock, so two ribbon buttons lead to one screen.
        Dim fStock As New Mantenimientos.Win.Stock()
        fStock.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fStock)
    End Sub

    Private Sub btnAnalisisMovimiento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMovimiento.ItemClick
        Dim fAnalisis As New Mantenimientos.Win.AnalisisMovimientos()
        fAnalisis.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fAnalisis)
    End Sub
    Private Sub btnAnalisisStock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisStock.ItemClick
        Dim fAnalisis As New Mantenimientos.Win.AnalisisStock()
        fAnalisis.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fAnalisis)
    End Sub
    Private Sub btnTomaInventario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTomaInventario.ItemClick
        ' Physical inventory count form, scoped to the POS module.
        Dim fTomaInventario As New Mantenimientos.Win.Inventario()
        fTomaInventario.idmodulo = eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, fTomaInventario)
    End Sub


End Class
