' Wires the point-of-sale ribbon buttons to forms in Mantenimientos.Win and runs a background
' queue-checking loop. Most handlers build a form, tag it with the Pos module and pass it to
' Util.launchRibbon; others show it modally, as a plain window, or as an MDI child guarded by its
' Tag. Hilo1 sleeps a random interval between passes. Each pass runs ValidarRefreshData, which
' checks that the Refresh_Data process is open, and then ValidarColas. ValidarColas reloads the
' shared TbArchivos table, re-sends queue messages not confirmed and marks confirmed ones in the
' local SQL Compact store.
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports System.Threading

Partial Public Class Main_Pos_Oline
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "Funciones de invocación"
    ''' <summary>
    ''' This button sets no module on Recalcularkardex and opens it through the ribbon launcher,
    ''' whereas btnRecalcular sets Idmodulo and opens it as a standalone window.
    ''' </summary>
    Private Sub btnRecalcularStock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcularStock.ItemClick
        Dim mForm As New Mantenimientos.Win.Recalcularkardex
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnAperturaInventario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAperturaInventario.ItemClick
        Dim mForm As New Mantenimientos.Win.AperturarSaldosIniciales
        ' Modal, so the main ribbon is blocked until the opening-balance form is closed.
        mForm.ShowDialog()
    End Sub

    Private Sub btnInventarioInicial_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInventarioInicial.ItemClick
        Dim mForm As New Mantenimientos.Win.SaldosIniciales
        ' The module must be set before the call to launchRibbon, because the launcher receives
        ' the form already configured.
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnListaConsignaciones_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaConsignaciones.ItemClick
        Dim mForm As New Mantenimientos.Win.consignaciones
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnLiquidarConsignaciones_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidarConsignaciones.ItemClick
        Dim mForm As New Mantenimientos.Win.LiquidiacionConsignaciones
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)

    End Sub

    Private Sub btnStockConListaPrecios_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockConListaPrecios.ItemClick
        Dim mForm As New Mantenimientos.Win.StockConListaPrecios
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnProductos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProductos.ItemClick
        Dim mForm As New Mantenimientos.Win.Man_Producto
        mForm.Idmodulo = General.eModulo.Pos
        ' Besides the module, the product form gets ManProductos set to True before launch.
        mForm.ManProductos = True
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnAnalisisVenta2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVenta2.ItemClick
        Dim mForm As New Mantenimientos.Win.AnalisisVentas
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnVentaVendedor2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentaVendedor2.ItemClick
        Dim mForm As New Mantenimientos.Win.VentasVendedor
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    ''' <summary>
    ''' Wired to btnRankingproductos2 even though the method name says RankingVenta2.
    ''' </summary>
    Private Sub btnRankingVenta2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingproductos2.ItemClick
        Dim mForm As New Mantenimientos.Win.RankingProductosComercial
        mForm.Idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)

    End Sub

    Private Sub btnRankingCliente2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingCliente2.ItemClick
        Dim mForm As New Mantenimientos.Win.RankingClientes
        mForm.Idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnImpresionEtiquetas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresionEtiquetas.ItemClick
        Dim mForm As New Mantenimientos.Win.ImpresionEtiquetas
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnCambioClave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim mForm As New Mantenimientos.Win.CambioClave
        mForm.ShowDialog()
        ' Disposed right after the modal dialog returns, since nothing reads the form afterwards.
        mForm.Dispose()
    End Sub

    Private Sub btnActualización_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualización.ItemClick
        ' A Main_Administrador instance is created only to run its update routine, then disposed,
        ' and it is never shown.
        Dim mUpdateMedulo As New Main_Administrador

        mUpdateMedulo.InstallUpdateSyncWithInfo()
        mUpdateMedulo.Dispose()
    End Sub

    Private Sub btnKardexProducto_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKardexProducto.ItemClick
        Dim mForm As New Mantenimientos.Win.KardexProducto
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnProductosVendidos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProductosVendidos.ItemClick
        Dim mForm As New Mantenimientos.Win.ProductosVendidos
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnDevolucionDinero_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevolucionDinero.ItemClick
        Dim mForm As New Mantenimientos.Win.DevolucionDinero
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

#End Region


    Private Sub btnRecalcular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        Dim mForm As New Mantenimientos.Win.Recalcularkardex
        mForm.Idmodulo = General.eModulo.Pos
        ' Shown without MdiParent or launchRibbon, so it opens as a separate top-level window and
        ' each click opens another copy.
        mForm.Show()
    End Sub

    Private Sub btnNuevaTarjeta_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevaTarjeta.ItemClick
        Dim mForm As New Mantenimientos.Win.PuntosChicMarefa_edit
        mForm.ShowDialog()
    End Sub

    Private Sub btnConsultaSaldosPuntos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsultaSaldosPuntos.ItemClick

        Dim mForm As New Mantenimientos.Win.PuntosChicMarefa
        mForm.Saldos = True
        mForm.Movimientos = True

        ' The Tag is the uniqueness key: if an MDI child already carries "PuntosChicMarefa", it is
        ' focused and the new instance is dropped unshown.
        For Each bForm In Me.MdiChildren
            If bForm.Tag = "PuntosChicMarefa" Then
                bForm.Focus()
                Exit Sub
            End If
        Next
        ' Tagging before Show lets later clicks on this button or on btnMovimientosPuntos find
        ' this window, so only one points window exists across both handlers.
        mForm.Tag = "PuntosChicMarefa"
        Dim mBase As String
        mBase = General.CredencialSistema.ToString
        ' InStr returns 0 when the text is absent, so the title changes whenever "The_Cult_"
        ' appears anywhere in the credential string.
        If InStr(mBase, "The_Cult_") <> 0 Then
            mForm.Text = "Puntos TH"
        End If
        mForm.MdiParent = Me
        mForm.Show()

    End Sub

    Private Sub btnMovimientosPuntos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimientosPuntos.ItemClick
        Dim mForm As New Mantenimientos.Win.PuntosChicMarefa
        ' This handler differs from the balance handler only in BotonImpresion "S". If a tagged
        ' points window is already open, that window is focused with whatever flags it was opened
        ' with.
        mForm.BotonImpresion = "S"
        mForm.Movimientos = True
        mForm.Saldos = True

        For Each bForm In Me.MdiChildren
            If bForm.Tag = "PuntosChicMarefa" Then
                bForm.Focus()
                Exit Sub
            End If
        Next
        mForm.Tag = "PuntosChicMarefa"
        Dim mBase As String
        mBase = General.CredencialSistema.ToString
        If InStr(mBase, "The_Cult_") <> 0 Then
            mForm.Text = "Puntos TH"
        End If

        mForm.MdiParent = Me
        mForm.Show()

    End Sub

    Private Sub btnPuntosChic2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPuntosChic2.ItemClick
        Dim mForm As New Mantenimientos.Win.PuntosChicMarefa
        ' No flags or Tag are set here, so this launch takes no part in the tag check of the two
        ' handlers above.
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)

    End Sub

    Private Sub btnRecepcionDespachos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionDespachos.ItemClick
        ' The chooser gets three dispatch variants, each with an "S" flag and a pre-built form. It
        ' also receives this main form and the module, and then runs modally.
        Dim mForm As New Mantenimientos.Win.TipoDespacho
        mForm.Flag_regular = "S"
        mForm.Form_regular = New Mantenimientos.Win.RecepcionDespachos
        mForm.Flag_consignacion = "S"
        mForm.Form_consignacion = New Mantenimientos.Win.TransferenciasConsignacion
        mForm.Flag_merma = "S"
        mForm.Form_merma = New Mantenimientos.Win.RecepcionDespachosMerma
        mForm.Formulario = Me
        mForm.Idmodulo = General.eModulo.Pos
        mForm.ShowDialog()

    End Sub

    Private Sub btnGiftCard_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGiftCard.ItemClick
        Dim mForm As New Mantenimientos.Win.Tran_GiftCard
        mForm.idmodulo = General.eModulo.Pos
        ' The gift card form receives this form's TbImages table.
        mForm.TBTarjeta = TbImages

        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnCuentasXCobrar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuentasXCobrar.ItemClick
        Dim mForm As New Mantenimientos.Win.Tran_Cuentas_x_Cobrar
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnEntreTiendas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEntreTiendas.ItemClick
        Dim mForm As New Mantenimientos.Win.TransferenciasTiendas
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnAvanceMeta_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAvanceMeta.ItemClick
        Dim mForm As New Mantenimientos.Win.AvanceMeta
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnSeguimientoTRF_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeguimientoTRF.ItemClick
        Dim mForm As New Mantenimientos.Win.SeguimientoTransferencias
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnRegAsistencia_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegAsistencia.ItemClick
        Dim mForm As New Mantenimientos.Win.RegAsistencia
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnincidentes_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnincidentes.ItemClick
        Dim mForm As New Mantenimientos.Win.Man_Incidente_Ticket
        mForm.Idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnEntradaOC_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEntradaOC.ItemClick
        Dim mForm As New Mantenimientos.Win.ProductosOC_Ventas
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnActualizarSqlCompact_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizarSqlCompact.ItemClick
        Dim mExiste As Boolean = System.IO.File.Exists("C:\Torberio-Data\SQLCompact_Torberio.sdf")
        Dim mForm As Mantenimientos.Win.Mensaje_Confirmacion
        ' The handler acts only when the local database file already exists; if it is missing,
        ' nothing is created or downloaded.
        If mExiste Then
            mForm = New Mantenimientos.Win.Mensaje_Confirmacion
            mForm.Titulo = "Actualizacion de Base de Datos Local"
            mForm.Mensaje = "Ya existe la base de datos, Esta seguro que desea reeplazarlo?"
            mForm.ShowDialog()
            ' The replacement runs only when the dialog set Tag to "1" and Respuesta is True; any
            ' other close leaves the file untouched.
            If mForm.Tag = "1" Then
                If mForm.Respuesta Then
                    ' The current file is kept as a backup, renamed with a MiFecha timestamp whose
                    ' colons are removed and spaces become underscores, so a time such as 10:30
                    ' becomes 1030. Renaming first clears the original path for the download.
                    My.Computer.FileSystem.RenameFile("C:\Torberio-Data\SQLCompact_Torberio.sdf", "SQLCompact_Torberio_" & Definiciones.MiFecha(Now).Replace(":", "").Replace(" ", "_") & ".sdf")
                    ' The new file is fetched from the UrlAlmacenLocal app setting into the
                    ' original path.
                    My.Computer.Network.DownloadFile(System.Configuration.ConfigurationManager.AppSettings("UrlAlmacenLocal"), "C:\Torberio-Data\SQLCompact_Torberio.sdf")
                End If
            End If
        End If
    End Sub


    ' Inicios-Hilo-1
    Public Sub Hilo1()
        ' The loop has no exit of its own. An abort ends it quietly; any other exception ends
        ' only that pass's checks, and the loop waits and tries again.
        Try
            ' Seeds Rnd from the system timer, so separate running instances do not share the same
            ' sequence of waits.
            Randomize()
            Do
                Dim Numero As Integer
                ' Rnd returns a value from 0 up to just under 1, so the wait ranges from 0 to
                ' about 200000 ms (about 3 min 20 s). For example, 0.25 gives 50000 ms.
                Numero = CInt(200000.0F * Rnd())

                ' While MQ_EstadoBarridoColasLocales is True the checks are skipped, but the sleep
                ' still happens.
                If General.MQ_EstadoBarridoColasLocales = False Then
                    ' The machine named "PC-DEV-01" never runs the checks.
                    If Definiciones.Maquina() <> "PC-DEV-01" Then
                        Try
                            ' The process check runs first, and its message box blocks this thread
                            ' until it is dismissed. If it throws, ValidarColas is skipped for
                            ' that pass.
                            ValidarRefreshData()
                            ValidarColas()
                        Catch ex As Exception
                        End Try
                    End If
                End If

                Thread.Sleep(Numero) ' Tiempo de espera
            Loop
        Catch ex As System.Threading.ThreadAbortException
        End Try
    End Sub

    Public Sub ValidarRefreshData()
        ' Checked only when the INI key BOTONES_PRODUCCION under Configuracion reads "DESACTIVAR";
        ' the default "" means no check.
        If mINI.IniGet(General.RutaIni, "Configuracion", "BOTONES_PRODUCCION", "") = "DESACTIVAR" Then
            'Proceso
            Dim p As Process() = Process.GetProcessesByName("Refresh_Data")
            ' GetProcessesByName takes the name without ".exe"; an empty array means Refresh_Data
            ' is not running, and only then is the warning raised.
            If p.Length > 0 Then
            Else
                ' DefaultDesktopOnly shows the box on the active desktop with no owner window,
                ' which lets this background loop raise it.
                MessageBox.Show("ABRIR LA APLICACION REFRESH DATA DEL ESCRITORIO...!!", "APLICACION CERRADA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            End If
        End If

    End Sub


    Public Sub ValidarColas()
        ' TbArchivos is a shared field. Each pass clears the previous table and then replaces it
        ' with a fresh load.
        TbArchivos.Clear()
        ' The "NO" argument selects which rows come back from the local SQL Compact store.
        TbArchivos = Reposiciones_BL.TraerDataSqlCompact("NO")
        For Each Fila As DataRow In TbArchivos.Rows
            ' The check key joins queue, IDORDER and group with hyphens, for example queue "q",
            ' order 15 and group 2 give "q-15-2". Only the exact reply "OK" counts as confirmed.
            If Reposiciones_BL.VerificarCola(Fila("queue") & "-" & Fila("IDORDER") & "-" & Fila("group")) = "OK" Then
                ' The result is written into the loaded table's validado column, which the second
                ' loop then reads.
                Fila("validado") = "OK"
            Else
                Fila("validado") = "NO"
            End If
        Next
        ' Declared As Object, so sendQueueReenvioTransferencias is bound at run time rather than
        ' checked when compiled.
        Dim mEnvio As Object = New RabbitMQ.EnviarColaMQ
        For Each Fila As DataRow In TbArchivos.Rows
            ' A second pass acts only after every row is classified. Each row holds "OK" or "NO"
            ' by now, so the ElseIf covers all the rest.
            If Fila("validado") = "NO" Then
                'Enviar
                mEnvio.sendQueueReenvioTransferencias(Fila("queue"), Fila("txt"), Fila("IDORDER") & "," & Fila("group"), General.ConexionMQ(), Definiciones.Maquina())
            ElseIf Fila("validado") = "OK" Then
                ' Confirmed rows are updated in the local store by queue, IDORDER and group. Rows
                ' sent again are not updated here.
                Reposiciones_BL.ActualizaSqlCompact(Fila("queue"), Fila("IDORDER"), Fila("group"))
            End If
        Next

    End Sub
    ' Fin-Hilo-1 

#Region "Menus Proveedores"
    Private Sub BarButtonItem2_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Dim mForm As New Mantenimientos.Win.ListaVentasC
        ' The list form gets a fixed label in its Tag before launch.
        mForm.Tag = "Lista Concesionario Tortevex"
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub
#End Region

#Region "Reportes Concesionario"

    Private Sub btnVentasVendedorRDCDetalle_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentasVendedorRDCDetalle.ItemClick
        Dim mForm As New Mantenimientos.Win.VentasVendedorRDCDetalle
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

    Private Sub btnProductosVendidos1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProductosVendidos1.ItemClick
        ' Opens the same ProductosVendidos form as btnProductosVendidos, from the concesionario
        ' reports menu.
        Dim mForm As New Mantenimientos.Win.ProductosVendidos
        mForm.idmodulo = General.eModulo.Pos
        Call Mantenimientos.Win.Util.launchRibbon(Me, mForm)
    End Sub

#End Region


End Class
