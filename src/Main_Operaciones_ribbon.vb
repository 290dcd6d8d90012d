' Handles ribbon button clicks on the MDI parent: each handler builds a child form, sets mode or
' module properties on it, and shows it inside this window. Most handlers pass the parent and the
' new form to Util.launchRibbon. The two points handlers and the expense report handler attach the
' child themselves, first searching MdiChildren so that an open window is focused instead of a
' second one being shown. Both points buttons use the same tag string for that search, so they
' share one window.
Imports System.Windows.Forms
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports Mantenimientos.Win
Imports Utilitarios
Imports System.Deployment
Imports System.Data.SqlClient
Partial Public Class Main_Operaciones
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    'Puntos
    Private Sub btnConsultaSaldosPuntos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsultaSaldosPuntos.ItemClick
        ' The form is built before the duplicate check, so if a matching window is already open
        ' this instance is never shown.
        Dim frm As New PuntosChicGaldabex
        Dim strCredencial As String
        frm.Saldos = True
        frm.Movimientos = True
        Dim frmChild As Form
        For Each frmChild In Me.MdiChildren
            ' The match is by Tag alone, so the window keeps the Saldos, Movimientos and
            ' BotonImpresion settings from whichever points button opened it first.
            If frmChild.Tag = "PuntosChicGaldabex" Then
                frmChild.Focus()
                Exit Sub
            End If
        Next
        frm.Tag = "PuntosChicGaldabex"
        strCredencial = General.CredencialSistema.ToString
        ' InStr returns a 1-based position, or 0 when there is no match. Any nonzero value
        ' converts to True here, so the caption changes when the marker appears anywhere in the
        ' credential.
        If InStr(strCredencial, "The_Cult_") Then
            frm.Text = "Puntos TH"
        End If
        ' MdiParent is set before Show, so the form opens as a child inside this window.
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub btnMovimientosPuntos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimientosPuntos.ItemClick
        Dim frm As New PuntosChicGaldabex
        Dim strCredencial As String
        ' Only this handler sets BotonImpresion; apart from that it matches the balances handler.
        ' If the balances window is already open, clicking this button focuses that window without
        ' this setting.
        frm.BotonImpresion = "S"
        frm.Movimientos = True
        frm.Saldos = True
        Dim frmChild As Form
        For Each frmChild In Me.MdiChildren
            If frmChild.Tag = "PuntosChicGaldabex" Then
                frmChild.Focus()
                Exit Sub
            End If
        Next
        frm.Tag = "PuntosChicGaldabex"
        strCredencial = General.CredencialSistema.ToString
        If InStr(strCredencial, "The_Cult_") Then
            frm.Text = "Puntos TH"
        End If

        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub btnPuntosChic2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPuntosChic2.ItemClick
        ' This handler does no Tag search; the parent and the form go straight to launchRibbon.
        Dim frm As New Mantenimientos.Win.PuntosChicGaldabex
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnRecepcionDespachos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionDespachos.ItemClick
        Dim frm As New RecepcionDespachos
        frm.Idmodulo = General.eModulo.Pos
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnGiftCard_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGiftCard.ItemClick
        Dim frm As New Tran_GiftCard
        frm.idmodulo = General.eModulo.Pos
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnCuentasXCobrar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuentasXCobrar.ItemClick
        Dim frm As New Tran_Cuentas_x_Cobrar
        frm.idmodulo = General.eModulo.Pos
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnEntreTiendas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEntreTiendas.ItemClick
        Dim frm As New LiquidacionConsignacion
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnAvanceMeta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAvanceMeta.ItemClick
        Dim frm As New AvanceMeta
        frm.idmodulo = General.eModulo.Pos
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnSeguimientoTRF_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeguimientoTRF.ItemClick
        Dim frm As New SeguimientoTransferencias
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnRegAsistencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegAsistencia.ItemClick
        Dim frm As New RegAsistencia
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnIncidentes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIncidentes.ItemClick
        Dim frm As New Man_Incidente_Ticket
        frm.From_Operaciones_Documento = "1"
        ' The module is set with the literal 5004 rather than a General.eModulo member; the
        ' concepts handler below uses the same number.
        frm.Idmodulo = 5004
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnConceptosGastos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConceptosGastos.ItemClick
        Dim frmConceptoGasto As New Man_Conceptos_Gastos
        frmConceptoGasto.Idmodulo = 5004
        Util.launchRibbon(Me, frmConceptoGasto)
    End Sub
    Private Sub btnReporteGastos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReporteGastos.ItemClick
        ' A report window that is already open is focused instead of opening another.
        For Each frmAbierto As Form In Me.MdiChildren
            ' This handler matches by form type rather than by Tag, so any open AnalisisGastos
            ' window counts, however it was opened.
            If TypeOf frmAbierto Is AnalisisGastos Then
                frmAbierto.Focus()
                Exit Sub
            End If
        Next
        Dim frmReporte As New AnalisisGastos
        ' MdiParent is set before the form is shown, so it appears inside this window like the
        ' points forms.
        frmReporte.MdiParent = Me
        If frmReporte.Visible Then
            frmReporte.Focus()
        Else
            frmReporte.Show()
        End If
    End Sub

End Class
