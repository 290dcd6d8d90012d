' Wires each ribbon button of the commercial main form to the screen it opens, with one click
' handler per button. Twenty-six handlers create a new form and hand it, together with this ribbon
' form, to launchRibbon. The other three open their form modally with ShowDialog and dispose of it
' once the user closes it. Handlers share no state and need no order of clicks, because each click
' builds its own instance. Two handlers prepare their form before showing it: one sets a caption
' and tag, the other sets a document code.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Mantenimientos.Win.Util

Partial Public Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Every handler follows one pattern: build a new form instance on each click and pass it, with
    ''' this ribbon form, to launchRibbon. A second click on the same button therefore passes a
    ''' second, separate instance. Each handler is joined to its ribbon item by its Handles
    ''' clause.
    ''' </summary>
    Private Sub btnPedidosComerciales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPedidosComerciales.ItemClick
        Dim frmmain As New Mantenimientos.Win.PedidosComercial
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnBA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBA.ItemClick
        ' The button and form names differ here; the form actually opened is PlanLista.
        Dim frmmain As New Mantenimientos.Win.PlanLista
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub RptTarjetas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RptTarjetas.ItemClick
        Dim frmmain As New Mantenimientos.Win.TarjetaAPReporte
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnDashboard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDashboard.ItemClick
        Dim frmmain As New Mantenimientos.Win.DashboardBA
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnFormasPago_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFormasPago.ItemClick
        Dim frmmain As New Mantenimientos.Win.VentasFormasPago
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnPedidosOnline_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPedidosOnline.ItemClick
        Dim frmmain As New Mantenimientos.Win.PedidosOnline
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnFacturarPedidosLinio_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFacturarPedidosLinio.ItemClick
        Dim frmmain As New Mantenimientos.Win.FacturarPedidosLinio
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnVisorNC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVisorNC.ItemClick
        Dim frmmain As New Mantenimientos.Win.HD_Visor_NC
        ' Tag and Text both get the same caption before launchRibbon is called, so launchRibbon
        ' receives a form that already carries them. This is the only handler here that sets
        ' either property.
        frmmain.Tag = "Visor NC"
        frmmain.Text = "Visor NC"
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnTransferencias_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferencias.ItemClick
        Dim frmmain As New Mantenimientos.Win.ReposicionesTransferencias
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnAnalisisTRF_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisTRF.ItemClick
        Dim frmmain As New Mantenimientos.Win.analisisTRF
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnMaestroRutas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMaestroRutas.ItemClick
        Dim frmmain As New Mantenimientos.Win.Man_MaestroRutas
        ' ShowDialog blocks this handler until the user closes the form. The ribbon form cannot be
        ' used meanwhile, and the Dispose below runs only after the dialog has closed.
        frmmain.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        ' Without this call, its handles and controls would stay allocated until the garbage
        ' collector finalizes them.
        frmmain.Dispose()
    End Sub
    Private Sub btnParametrosSurtido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametrosSurtido.ItemClick
        ' This parameters screen goes through launchRibbon, whereas the reposición parameters in
        ' the next handler open as a modal dialog.
        Dim frmmain As New Mantenimientos.Win.MaestroRepo
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnParametrosReposicion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametrosReposicion.ItemClick
        Dim frmmain As New Mantenimientos.Win.Transferencias_Parametro
        ' Modal like the rutas master above: this line returns only when the user closes the form,
        ' and the form is then disposed immediately.
        frmmain.ShowDialog()
        frmmain.Dispose()
    End Sub
    Private Sub btnParametrosMaximos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametrosMaximos.ItemClick
        ' Opened through launchRibbon like most screens here, not modally like the reposición
        ' parameters just above.
        Dim frmmain As New Mantenimientos.Win.Man_ParametroMax
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnAnalisisSurtido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisSurtido.ItemClick
        Dim frmmain As New Mantenimientos.Win.AnalisisSurtido
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnAnalisisVentasRA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVentasRA.ItemClick
        Dim frmmain As New Mantenimientos.Win.ReposicionesAnalisisVentas
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnAnalisisTiendaLinea_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisTiendaLinea.ItemClick
        ' The button name says análisis, but the form created is the tienda línea parameters
        ' maintenance form.
        Dim frmmain As New Mantenimientos.Win.Man_ParametroTiendaLinea
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnCalculoSOQ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalculoSOQ.ItemClick
        Dim frmmain As New Mantenimientos.Win.Man_Reposiciones_SOQ
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnDevolucionCD_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevolucionCD.ItemClick
        Dim frmmain As New Mantenimientos.Win.DevolucionCD
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnPedidosECEnviadosDinet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPedidosECEnviadosDinet.ItemClick
        Dim frmmain As New Mantenimientos.Win.PedidosECEnviadosDinet
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnAnalisisDist_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisDist.ItemClick
        ' The empty parentheses after New are optional in Visual Basic, so this call behaves the
        ' same as the handlers that omit them.
        Dim frmMain As New Mantenimientos.Win.AnalisisDistribucionPorOC()
        launchRibbon(Me, frmMain)
    End Sub
    Private Sub btnAsignacionGR_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAsignacionGR.ItemClick
        ' The button is named for GR assignment, but the form created is ReporteImportaciones.
        Dim frmMain As New Mantenimientos.Win.ReporteImportaciones()
        launchRibbon(Me, frmMain)
    End Sub
    Private Sub btnDetalleImportaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetalleImportaciones.ItemClick
        Dim frmMain As New Mantenimientos.Win.ReporteImportacionesGeneral()
        launchRibbon(Me, frmMain)
    End Sub
    Private Sub btnGCorporativasComercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGCorporativasComercial.ItemClick
        Dim frmMain As New Mantenimientos.Win.GuiaRemisionCorporativo
        launchRibbon(Me, frmMain)
    End Sub
    Private Sub btnImpresionMasivaComercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresionMasivaComercial.ItemClick
        Dim frm As New Mantenimientos.Win.ImpresionMasivaDocumentos()
        ' The document code has to be set before ShowDialog. ShowDialog does not return until the
        ' form closes, so an assignment after it would never reach the open form.
        frm.Codigo_documento = "005"
        frm.ShowDialog()
        ' As in the other modal handlers, the dialog form is disposed right after it closes,
        ' because closing it does not release it.
        frm.Dispose()
    End Sub
    Private Sub btnImpresionEtiquetasComercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresionEtiquetasComercial.ItemClick
        Dim frmMain As New Mantenimientos.Win.ImpresionEtiquetas
        launchRibbon(Me, frmMain)
    End Sub
    Private Sub btnDetalleProductosComercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetalleProductosComercial.ItemClick
        Dim frmmain As New Mantenimientos.Win.DetalleCodigos
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnAnalisisCompras_Comercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisCompras_Comercial.ItemClick
        Dim frmmain As New Mantenimientos.Win.AnalisisCompra
        launchRibbon(Me, frmmain)
    End Sub
    Private Sub btnRPL_Comercial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRPL_Comercial.ItemClick
        ' This is the last of the launchRibbon handlers; it builds a fresh RPL instance on every
        ' click, with no check for one already open.
        Dim frmmain As New Mantenimientos.Win.RPL
        launchRibbon(Me, frmmain)
    End Sub
End Class
