' Ribbon click handlers for the point-of-sale main window each build one form from
' Mantenimientos.Win and open it in one of three ways: as an MDI child of this window, as a modal
' dialog, or through Util.launchRibbon. Most of them first tag the form with General.eModulo.Pos.
' Three setup routines, Pto_Vta, Lista_Precios and Caja_Reg, load payment methods, company,
' branch, price-list and cash-register data and write them into ConfigurationManager.AppSettings
' under fixed keys. They also fill form-level tables such as TBFormaPagoVenta. The quick-sale and
' credit-note handlers hand those tables and settings to the forms they open, so what those forms
' see depends on what the setup routines last stored.
Imports System.Data.SqlClient

Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports System.Configuration

Partial Public Class Main_Operaciones
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Procesos Punto de Venta"
#Region "BOTONES RIBBON PRINCIPAL (FACTURAR,BOLETA,COTIZACION,NOTADEBITO,NOTACREDITO)"
    ''' <summary>
    ''' Creates a new sales-document form for every click and sets it as a child of this MDI window.
    ''' The four document handlers that follow differ only in the Codigo_documento string they pass.
    ''' Because the form is built just before the check, the Focus branch runs only if construction
    ''' itself made the form visible; otherwise each click opens another window.
    ''' </summary>
    Private Sub btnFactura_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.Tran_Documento_Venta
        frm.MdiParent = Me
        frm.Codigo_documento = "001"
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the factura handler, but passes document code "002" to the shared
    ''' sales-document form.
    ''' </summary>
    Private Sub btnBoleta_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.Tran_Documento_Venta
        frm.MdiParent = Me
        frm.Codigo_documento = "002"
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the factura handler with code "003"; the ribbon's credit-note button is wired
    ''' to btnNotaCredito_ItemClick_1 instead, which runs a multi-step dialog chain.
    ''' </summary>
    Private Sub btnNotaCredito_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.Tran_Documento_Venta
        frm.MdiParent = Me
        frm.Codigo_documento = "003"
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the factura handler with code "004".
    ''' </summary>
    Private Sub btnNotaDebito_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.Tran_Documento_Venta
        frm.MdiParent = Me
        frm.Codigo_documento = "004"
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    Private Sub btnCotizaciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
#End Region

#Region "BOTONES RIBBON PARAMETROS"
    ''' <summary>
    ''' Opens the price-list maintenance form as an MDI child, scoped to the POS module through
    ''' idmodulo before it is shown.
    ''' </summary>
    Private Sub btnListaPrecios_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaPrecios.ItemClick
        Dim frm As New Mantenimientos.Win.ListaPrecio
        frm.idmodulo = General.eModulo.Pos

        frm.MdiParent = Me
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    Private Sub btnTipoPrecio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoPrecio.ItemClick
        Dim frm As New Mantenimientos.Win.TipoPrecio
        frm.MdiParent = Me
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Hands the quick-sale form the tables and values this window cached, including those loaded
    ''' by Pto_Vta. The form receives references to whatever those fields hold at click time, so it
    ''' sees stale or empty data if setup has not run. No MdiParent is set, so this form opens as a
    ''' top-level window rather than inside the ribbon frame.
    ''' </summary>
    Private Sub btnVentaRapida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentaRapida.ItemClick
        Dim frm As New Mantenimientos.Win.VentaRapidaRetail
        frm.BEParametrosPuntos = BEParametrosPuntos

        frm.TBFormaPagoVenta = TBFormaPagoVenta
        frm.TBPuntosSucursales = TBPuntosSucursales
        frm.TBPromociones = TBPromociones
        frm.TBLiquidaciones = TBLiquidaciones
        frm.codigo_marca_sucursal = codigo_marca_sucursal
        frm.TBValesAutomaticos = TBValesAutomaticos
        frm.TBValesXAplicar = TBValesXAplicar
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Opens the consignment-settlement form as an MDI child without a module id;
    ''' btnLiquidarConsignaciones_ItemClick_1, which carries the Handles clause, opens the same form
    ''' through launchRibbon with the POS module id.
    ''' </summary>
    Private Sub btnLiquidarConsignaciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.LiquidiacionConsignaciones
        frm.MdiParent = Me
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Parameters are edited modally, so the ribbon is blocked until the dialog closes.
    ''' </summary>
    Private Sub btnParametros_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametros.ItemClick
        Dim frm As New Mantenimientos.Win.Man_ParametrosEdit
        frm.ShowDialog()
    End Sub
#End Region


    ''' <summary>
    ''' Loads session-wide POS settings in a fixed order: commercial parameters, payment methods,
    ''' gift-card code, company tax id and name, branch brand filter, and the nota-de-venta document
    ''' code. Each value goes into AppSettings for other forms to read.
    ''' </summary>
    Sub Pto_Vta()
        Dim frm As New Mantenimientos.Win.ParametrosComercialVentaEdit
        frm.Pto_Vta()

        Dim BLFormaPagocomercial As New FormaPagoComercial_BL
        ' The result is kept in the form-level TBFormaPagoVenta, which the quick-sale handler
        ' later passes on, so this call is the source of that table.
        TBFormaPagoVenta = BLFormaPagocomercial.ListarTodosPos()
        Dim dr As DataRow
        ' Every row flagged as gift card overwrites the same key, so with several flagged rows the
        ' last one in Select order wins. With none, the key keeps any earlier value.
        For Each dr In TBFormaPagoVenta.Select("flag_gift_card='S'")
            ConfigurationManager.AppSettings.Set("codigo_gift_card_pos", dr.Item("codigo_forma_pagoventa"))
        Next
        Dim be_empresa As New Empresa_BE
        ' CInt throws if the idempresa setting is missing or not numeric, which aborts the rest of
        ' this routine.
        be_empresa = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings("idempresa")), False)
        ConfigurationManager.AppSettings.Set("ruc_pos", be_empresa.RUC)
        ConfigurationManager.AppSettings.Set("razon_social_pos", be_empresa.Empresa)
        Dim be_sucursal As New Sucursal_BE
        be_sucursal = Sucursal_BL.traerSucursalPorID(CInt(ConfigurationManager.AppSettings("idsucursal")))
        ' A brand filter that is not set is stored as String.Empty, so readers of
        ' flag_filtro_marca get an empty value rather than nothing.
        If be_sucursal.flag_filtro_marca = Nothing Then
            ConfigurationManager.AppSettings.Set("flag_filtro_marca", String.Empty)
        Else
            ConfigurationManager.AppSettings.Set("flag_filtro_marca", be_sucursal.flag_filtro_marca)
        End If

        Dim dtdocnotaventa As New DataTable
        ' The business-layer query already filters on flag_notaventa. The Select below re-applies
        ' the same filter, and as with the gift card the last matching row sets codigo_notaventa.
        dtdocnotaventa = Documento_BL.Listar_Todos("flag_notaventa='S'")
        Dim dr_consulta As DataRow
        For Each dr_consulta In dtdocnotaventa.Select("flag_notaventa='S'")
            ConfigurationManager.AppSettings.Set("codigo_notaventa", dr_consulta.Item("codigo_documento"))
        Next
    End Sub
    ''' <summary>
    ''' Reads the header of the price list whose id is in the idlista setting. It publishes the
    ''' price-editable flag, the discount-editable flag and the currency code as settings, and keeps
    ''' the header in BE_Lta_Prec. CInt throws on a missing or non-numeric id.
    ''' </summary>
    Sub Lista_Precios()
        BE_Lta_Prec = ListaPrecio_BL.Obtener_Cabecera(CInt(ConfigurationManager.AppSettings("idlista")))
        ConfigurationManager.AppSettings.Set("flag_precio_editable", BE_Lta_Prec.Flag_Precio_Editable)
        ConfigurationManager.AppSettings.Set("flag_descuento_editable", BE_Lta_Prec.Flag_Descuento_Editable)
        ConfigurationManager.AppSettings.Set("codigo_moneda", BE_Lta_Prec.Codigo_Moneda)
    End Sub

    ''' <summary>
    ''' Chooses the active cash register from the bank accounts flagged for POS in the current
    ''' branch. It branches on how many rows come back: several open a chooser dialog, none shows an
    ''' error and opens register setup, and exactly one is copied straight into settings.
    ''' </summary>
    Sub Caja_Reg()
        ' The branch id is concatenated into a filter string. Doubling single quotes keeps a quote
        ' inside the id from ending the literal early.
        Dim dt As DataTable = CuentaBanco_BL.Lista_CB(False, "a.flag_pos='S' and idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'")
        ' For example, two matching accounts open the modal chooser, and this routine itself sets
        ' no register keys in that case.
        If dt.Rows.Count > 1 Then
            Dim frm As New Mantenimientos.Win.Man_Caja_Registradora_CB
            frm.ShowDialog()
        ElseIf dt.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Error", "No ha inicializado ninguna Caja", "error", My.Resources.problema)
            Dim frm1 As New Mantenimientos.Win.Man_Caja_Registradora
            If frm1.Visible Then
                frm1.Focus()
            Else
                frm1.Show()
            End If
            Exit Sub
        Else
            ' Reached only when exactly one row matched, so this loop body runs once.
            For Each dr As DataRow In dt.Rows
                ConfigurationManager.AppSettings.Set("codigo_banco", dr.Item("codigo_banco"))
                ConfigurationManager.AppSettings.Set("cuenta_banco", dr.Item("cuenta_banco"))
                ConfigurationManager.AppSettings.Set("serie_documento", dr.Item("serie_documento"))

                ' DBNull printer series becomes an empty string. IIf evaluates both arms, but each
                ' arm here is just a column read, so that is harmless.
                ConfigurationManager.AppSettings.Set("serie_impresora_pos", IIf(IsDBNull(dr.Item("serie_impresora")) = True, "", dr.Item("serie_impresora")))
                ConfigurationManager.AppSettings.Set("observacion_documentos", dr.Item("observacion_documentos"))
                ' The print port setting is changed only when the row has a non-empty port that
                ' differs from the current value; an empty or null port leaves the existing
                ' setting in place.
                If IIf(IsDBNull(dr.Item("puerto_impresion")) = True, "", dr.Item("puerto_impresion")) <> "" Then
                    If System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") <> IIf(IsDBNull(dr.Item("puerto_impresion")) = True, "", dr.Item("puerto_impresion")) Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("puerto_impresion_pos", IIf(IsDBNull(dr.Item("puerto_impresion")) = True, "", dr.Item("puerto_impresion")))
                    End If
                End If

                ' Only the text "S" turns the touch-panel mode on. DBNull maps to "" and any other
                ' value maps to False, and the Boolean is stored in the setting as its text form.
                If IIf(IsDBNull(dr.Item("flag_touch_panel")) = True, "", dr.Item("flag_touch_panel")) = "S" Then
                    ConfigurationManager.AppSettings.Set("flag_touch_panel", True)
                Else
                    ConfigurationManager.AppSettings.Set("flag_touch_panel", False)
                End If

            Next
        End If
    End Sub
#End Region

#Region "BOTONES RIBBON OPERACIONES"

    ''' <summary>
    ''' Opens the location maintenance form as an MDI child.
    ''' </summary>
    Private Sub btnLocalizacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLocalizacion.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Localizacion
        frm.MdiParent = Me
        If frm.Visible Then
            frm.Focus()
        Else
            frm.Show()
        End If
    End Sub
    Private Sub btnListaVentas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaVentas.ItemClick
    End Sub


#End Region

#Region "BOTONES RIBBON POS"
    ''' <summary>
    ''' launchRibbon takes the host window and the prepared form. Every handler that uses it sets
    ''' the form's module id first, except the stock-recalculation button.
    ''' </summary>
    Private Sub btnCierreCaja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCierreCaja.ItemClick
        Dim frm As New Mantenimientos.Win.CierreCaja
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnStock_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockDocumentos.ItemClick
        Dim frm As New Mantenimientos.Win.Stock
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub
    ''' <summary>
    ''' Flag_pos switches the bank-account movement form to its point-of-sale view, in addition to
    ''' the module id.
    ''' </summary>
    Private Sub btnMovimientoCaja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimientoCaja.ItemClick
        Dim frm As New Mantenimientos.Win.Con_Movimiento_Cuenta_Banco
        frm.Flag_pos = True
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub
#End Region

    ''' <summary>
    ''' Runs the credit-note wizard as a chain of modal dialogs. Each step continues only if the
    ''' previous dialog set its Tag to "1". Closing a dialog any other way ends the chain with
    ''' nothing created.
    ''' </summary>
    Private Sub btnNotaCredito_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNotaCredito.ItemClick
        Dim Frm_FacturaBoleta As New Mantenimientos.Win.FacturaBoleta
        Frm_FacturaBoleta.ShowDialog()
        If Frm_FacturaBoleta.Tag = "1" Then
            Dim Frm_Origen As New Mantenimientos.Win.LocalOrigen
            Frm_Origen.ShowDialog()
            ' FlagOrigen "S" routes to the local-document lookup; any other value, including
            ' empty, takes the remote lookup.
            If Frm_Origen.Tag = "1" Then
                If Frm_Origen.FlagOrigen = "S" Then
                    Dim Frm_NotaCreditoLocal As New Mantenimientos.Win.FacturaBoletaNotaCreditoLocal
                    ' The local lookup receives the manual-document flag and document code chosen
                    ' in the first dialog.
                    Frm_NotaCreditoLocal.FlagDocManual = Frm_FacturaBoleta.flag_docManual
                    Frm_NotaCreditoLocal.Codigo_Documento = Frm_FacturaBoleta.Codigo_Documento
                    Frm_NotaCreditoLocal.ShowDialog()
                    If Frm_NotaCreditoLocal.Tag = "1" Then
                        ' The final quick-sale credit-note form gets the series, number, code,
                        ' transaction id and type of the referenced document from the local
                        ' lookup. The manual flag still comes from the first dialog.
                        Dim Frm_VentaRapidaNuevaNCLocal As New Mantenimientos.Win.VentaRapidaNuevaNCLocal
                        Frm_VentaRapidaNuevaNCLocal.serie_Ref = Frm_NotaCreditoLocal.serie_documento
                        Frm_VentaRapidaNuevaNCLocal.Documento_Ref = Frm_NotaCreditoLocal.Documento
                        Frm_VentaRapidaNuevaNCLocal.Codigo_Documento_Ref = Frm_NotaCreditoLocal.Codigo_Documento
                        Frm_VentaRapidaNuevaNCLocal.Flag_DocManual_Ref = Frm_FacturaBoleta.flag_docManual
                        Frm_VentaRapidaNuevaNCLocal.Idtransaccion = Frm_NotaCreditoLocal.Idtransaccion
                        Frm_VentaRapidaNuevaNCLocal.tipo_doc_Ref = Frm_NotaCreditoLocal.tipo_doc_ref
                        Frm_VentaRapidaNuevaNCLocal.ShowDialog()
                    End If
                Else
                    ' The remote lookup gets only the document code. It reports its own manual
                    ' flag, which is passed on below in place of the first dialog's flag.
                    Dim Frm_NotaCreditoRemoto As New Mantenimientos.Win.FacturaBoletaNotaCreditoRemoto
                    Frm_NotaCreditoRemoto.Codigo_Documento = Frm_FacturaBoleta.Codigo_Documento
                    Frm_NotaCreditoRemoto.ShowDialog()
                    If Frm_NotaCreditoRemoto.Tag = "1" Then
                        Dim Frm_VentaRapidaNuevaNCLocal As New Mantenimientos.Win.VentaRapidaNuevaNCLocal
                        Frm_VentaRapidaNuevaNCLocal.serie_Ref = Frm_NotaCreditoRemoto.Numero_Serie
                        Frm_VentaRapidaNuevaNCLocal.Documento_Ref = Frm_NotaCreditoRemoto.Numero_Documento
                        Frm_VentaRapidaNuevaNCLocal.Flag_DocManual_Ref = Frm_NotaCreditoRemoto.FlagDocManual
                        Frm_VentaRapidaNuevaNCLocal.Codigo_Documento_Ref = Frm_NotaCreditoRemoto.Codigo_Documento
                        Frm_VentaRapidaNuevaNCLocal.Idtransaccion = Frm_NotaCreditoRemoto.idtransaccion
                        Frm_VentaRapidaNuevaNCLocal.tipo_doc_Ref = Frm_NotaCreditoRemoto.tipo_doc_ref
                        Frm_VentaRapidaNuevaNCLocal.ShowDialog()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sales analysis opens through launchRibbon scoped to POS; the btnAnalisisVenta2 handler below
    ''' opens the same form the same way from a second ribbon button.
    ''' </summary>
    Private Sub btnAnalisisVenta_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVenta.ItemClick
        Dim frm As New Mantenimientos.Win.AnalisisVentas
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub
    ''' <summary>
    ''' Sales-by-seller report, POS module, launched into the ribbon frame.
    ''' </summary>
    Private Sub btnVentaVenderes_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentaVenderes.ItemClick
        Dim frm As New Mantenimientos.Win.VentasVendedor
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Product ranking report; this form's property is spelled Idmodulo but receives the same POS
    ''' module value.
    ''' </summary>
    Private Sub btnRankingProducto_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingProducto.ItemClick
        Dim frm As New Mantenimientos.Win.RankingProductosComercial
        frm.Idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnRankingCliente_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingCliente.ItemClick
        Dim frm As New Mantenimientos.Win.RankingClientes
        frm.Idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Goods-entry documents for the POS module. The goods-exit handler that follows has the same
    ''' shape.
    ''' </summary>
    Private Sub btnParteEntrada_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteEntrada.ItemClick
        Dim frm As New Mantenimientos.Win.ParteEntrada
        frm.Idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnParteSalida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteSalida.ItemClick
        Dim frm As New Mantenimientos.Win.ParteSalida
        frm.Idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnProveedores_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProveedores.ItemClick
        Dim frm As New Mantenimientos.Win.Man_Proveedor
        frm.Idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Stock-at-date report for the POS module.
    ''' </summary>
    Private Sub btnStockFecha_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockFecha.ItemClick
        Dim frm As New Mantenimientos.Win.StockFecha
        frm.Idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Same form and setup as btnStock_ItemClick, reached from a second ribbon button.
    ''' </summary>
    Private Sub btnStock2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStock2.ItemClick
        Dim frm As New Mantenimientos.Win.Stock
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnAnalisisMovimiento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMovimiento.ItemClick
        Dim frm As New Mantenimientos.Win.AnalisisMovimientos
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnAnalisisStock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisStock.ItemClick
        Dim frm As New Mantenimientos.Win.AnalisisStock
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnTomaInventario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTomaInventario.ItemClick
        Dim frm As New Mantenimientos.Win.Inventario
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Stock recalculation goes through launchRibbon with no module id set, whereas
    ''' btnRecalcular_ItemClick opens the same form directly with Idmodulo set to POS.
    ''' </summary>
    Private Sub btnRecalcularStock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcularStock.ItemClick
        Dim frm As New Mantenimientos.Win.Recalcularkardex
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub
    ''' <summary>
    ''' Opening balances for inventory are set up in a modal dialog that blocks the ribbon until
    ''' closed.
    ''' </summary>
    Private Sub btnAperturaInventario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAperturaInventario.ItemClick
        Dim frm As New Mantenimientos.Win.AperturarSaldosIniciales
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Initial-inventory maintenance for the POS module, launched into the ribbon frame.
    ''' </summary>
    Private Sub btnInventarioInicial_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInventarioInicial.ItemClick
        Dim frm As New Mantenimientos.Win.SaldosIniciales
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub
    ''' <summary>
    ''' Consignment list for the POS module.
    ''' </summary>
    Private Sub btnListaConsignaciones_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaConsignaciones.ItemClick
        Dim frm As New Mantenimientos.Win.consignaciones
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnLiquidarConsignaciones_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidarConsignaciones.ItemClick
        Dim frm As New Mantenimientos.Win.LiquidiacionConsignaciones
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub
    ''' <summary>
    ''' Stock report joined with price lists, POS module.
    ''' </summary>
    Private Sub btnStockConListaPrecios_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockConListaPrecios.ItemClick
        Dim frm As New Mantenimientos.Win.StockConListaPrecios
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' ManProductos set to True together with the POS module id tells the product form how to open.
    ''' </summary>
    Private Sub btnProductos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Mantenimientos.Win.Man_Producto
        frm.Idmodulo = General.eModulo.Pos
        frm.ManProductos = True
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnAnalisisVenta2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVenta2.ItemClick
        Dim frm As New Mantenimientos.Win.AnalisisVentas
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnVentaVendedor2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentaVendedor2.ItemClick
        Dim frm As New Mantenimientos.Win.VentasVendedor
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnRankingVenta2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingproductos2.ItemClick
        Dim frm As New Mantenimientos.Win.RankingProductosComercial
        frm.Idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnRankingCliente2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingCliente2.ItemClick
        Dim frm As New Mantenimientos.Win.RankingClientes
        frm.Idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Label printing form for the POS module.
    ''' </summary>
    Private Sub btnImpresionEtiquetas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresionEtiquetas.ItemClick
        Dim frm As New Mantenimientos.Win.ImpresionEtiquetas
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' A form shown with ShowDialog is not disposed when it closes, so Dispose is called here once
    ''' the dialog returns.
    ''' </summary>
    Private Sub btnCambioClave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim Frm_CambioClave As New Mantenimientos.Win.CambioClave
        Frm_CambioClave.ShowDialog()
        Frm_CambioClave.Dispose()
    End Sub

    ''' <summary>
    ''' An administrator window is created only to run its update routine. It is never shown and is
    ''' disposed right after the call returns.
    ''' </summary>
    Private Sub btnActualización_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualización.ItemClick
        Dim frm As New Main_Administrador
        frm.InstallUpdateSyncWithInfo()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Product kardex report for the POS module.
    ''' </summary>
    Private Sub btnKardexProducto_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKardexProducto.ItemClick
        Dim frm As New Mantenimientos.Win.KardexProducto
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Sold-products report for the POS module.
    ''' </summary>
    Private Sub btnProductosVendidos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProductosVendidos.ItemClick
        Dim frm As New Mantenimientos.Win.ProductosVendidos
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Money-refund form for the POS module.
    ''' </summary>
    Private Sub btnDevolucionDinero_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevolucionDinero.ItemClick
        Dim frm As New Mantenimientos.Win.DevolucionDinero
        frm.idmodulo = General.eModulo.Pos
        Mantenimientos.Win.Util.launchRibbon(Me, frm)
    End Sub
    ''' <summary>
    ''' Opens the recalculation form as a plain top-level window with Show, bypassing launchRibbon
    ''' and MdiParent.
    ''' </summary>
    Private Sub btnRecalcular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        Dim frm As New Mantenimientos.Win.Recalcularkardex
        frm.Idmodulo = General.eModulo.Pos
        frm.Show()
    End Sub
    ''' <summary>
    ''' Loyalty-card creation runs as a modal dialog and is not disposed afterward, unlike the
    ''' password-change dialog above.
    ''' </summary>
    Private Sub btnNuevaTarjeta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevaTarjeta.ItemClick
        Dim frm As New Mantenimientos.Win.PuntosSolviLio_edit
        frm.ShowDialog()
    End Sub
End Class
