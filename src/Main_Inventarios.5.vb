' Opens the Inventarios window's screens from ribbon clicks, in three ways: through
' Util.launchRibbon with this window as host, as a modal dialog that is disposed once it closes,
' or by calling Show on the form directly. The handlers keep no state between clicks. The only
' window members they read are comboEmpresa, which supplies the company for RPL_Mayorista, and
' AlertControl1, which reports the outcome of the fabric import. Properties such as Costos,
' Filtrar_usuario, Idmodulo, IdEmpresa, Tag and Text are always set before the launch or show
' call, so the new form has them from its first moment. The Imports line lets Mantenimientos.Win
' types be used unqualified, though three handlers still write the full namespace.
Imports Mantenimientos.Win

Partial Public Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Botones> Inventarios"

    ''' <summary>
    ''' Each handler is joined to its ribbon item by its Handles clause.
    ''' Most create a new screen on every click and pass it to
    ''' Util.launchRibbon with this window as the host.
    ''' </summary>
    Private Sub btnFichaTecnicaTelas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFichaTecnicaTelas.ItemClick
        ' No property is set before launch, so the technical sheet screen opens in whatever state
        ' its constructor leaves it.
        Dim fichaTecnica As New FichaTecnicaTelas()
        Util.launchRibbon(Me, fichaTecnica)
    End Sub

    ''' <summary>
    ''' Shares the BindCard type with btnBinCardValorizado_ItemClick further down. This handler sets
    ''' Costos to False, and that one sets it to True and also changes Tag and Text. Any change to
    ''' BindCard therefore reaches both ribbon items.
    ''' </summary>
    Private Sub btnBindCard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBindCard.ItemClick
        Dim frmBindCard As New BindCard
        ' Costos is assigned explicitly here rather than left at its default, so this item opens
        ' the non-costed variant even if BindCard's default for Costos changes.
        frmBindCard.Costos = False
        Util.launchRibbon(Me, frmBindCard)
    End Sub

    ''' <summary>
    ''' Unlike most handlers, this one does not use launchRibbon. ShowDialog blocks this handler
    ''' until the password dialog closes.
    ''' </summary>
    Private Sub btnCambioClave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim Frm_CambiarClave As New CambioClave
        Frm_CambiarClave.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so Dispose is called here
        ' to release it right after the dialog returns.
        Frm_CambiarClave.Dispose()
    End Sub

    Private Sub btnImpresoras_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresoras.ItemClick
        Dim Frm_Impresora As New Impresoras
        Util.launchRibbon(Me, Frm_Impresora)
    End Sub

    Private Sub btnImpresionEtiquetas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresionEtiquetas.ItemClick
        Dim Frm_impresionEtiquetas As New ImpresionEtiquetas()
        Util.launchRibbon(Me, Frm_impresionEtiquetas)
    End Sub

    ''' <summary>
    ''' The method name does not match its item: the Handles clause ties it to btnFirmas, and it
    ''' opens the Firmas screen. Renaming the method leaves the wiring unchanged.
    ''' </summary>
    Private Sub btnImagenes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFirmas.ItemClick
        Dim Frm_imagenes As New Firmas()
        Util.launchRibbon(Me, Frm_imagenes)
    End Sub

    Private Sub btnBusquedaAvanzada_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBusquedaAvanzada.ItemClick
        Dim Frm_BsAvz As New BusquedaAvanzada()
        Util.launchRibbon(Me, Frm_BsAvz)
    End Sub

    Private Sub btnActualizacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizacion.ItemClick
        ' This Main_Administrador instance is never shown. It exists only so that
        ' InstallUpdateSyncWithInfo can run on it.
        Dim nFrm As New Main_Administrador
        nFrm.InstallUpdateSyncWithInfo()
        ' The administrator form is disposed as soon as the update call returns, so it lives only
        ' for the length of that call.
        nFrm.Dispose()
    End Sub

    Private Sub btnTrabajadores_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTrabajadores.ItemClick
        Dim Frm_trabajador As New Man_Trabajador()
        Util.launchRibbon(Me, Frm_trabajador)
    End Sub

    Private Sub btnTransformaciones_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransformaciones.ItemClick
        Dim Frm_transformaciones As New Transformaciones()
        Util.launchRibbon(Me, Frm_transformaciones)
    End Sub

    Private Sub btnSkuClientes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSkuClientes.ItemClick
        Dim Frm_SkuClientes As New SkuClientes()
        Util.launchRibbon(Me, Frm_SkuClientes)
    End Sub

    Private Sub btnRecepcionDespachos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionDespachos.ItemClick
        Dim Frm_RD As New RecepcionDespachos()

        ' Module id eModulo.Inventarios is assigned before launch. The same value is used for Solicitudes,
        ' Tran_Requerimiento_Kardex_TRF and PrivilegiosAlmacen in this window, so changing it here
        ' alone would make them disagree.
        Frm_RD.Idmodulo = SoluPos.BusinessEntities.General.eModulo.Inventarios
        Util.launchRibbon(Me, Frm_RD)
    End Sub

    Private Sub btnMaquinaria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMaquinaria.ItemClick
        Dim Frm_Maquinaria As New Maquinarias()
        Util.launchRibbon(Me, Frm_Maquinaria)
    End Sub

    Private Sub btnSolicitudesUsuario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSolicitudesUsuario.ItemClick
        Dim frm As New Solicitudes()
        ' The same Solicitudes form is shown filtered to the current user. Tag marks this variant.
        ' The module id matches the other screens opened with eModulo.Inventarios.
        frm.Filtrar_usuario = True
        frm.Tag = "SolicitudesPorUsuario"
        frm.Idmodulo = SoluPos.BusinessEntities.General.eModulo.Inventarios
        Util.launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' Bound by its Handles clause to btnImportacionNathan, whatever the method name says. Every
    ''' exception raised while building, showing or disposing the import dialog is caught below, so
    ''' none leaves this handler.
    ''' </summary>
    Private Sub btnImportacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportacionNathan.ItemClick
        Try

            ' The declaration and the construction sit inside the outer Try, so a failure in the
            ' ImportacionTelasSylelix constructor is also reported through the error alert.
            Dim frm_importar_Telas As ImportacionTelasSylelix
            frm_importar_Telas = New ImportacionTelasSylelix
            ' The inner Try/Finally disposes the dialog whether ShowDialog returns normally or
            ' throws. The exception then still reaches the outer Catch after the dispose.
            Try
                frm_importar_Telas.ShowDialog()
                ' The dialog's Tag is an Object compared with the integer 1. This comparison needs
                ' Option Strict Off. If Tag is 1 after the dialog closes, the success alert
                ' appears; if it is Nothing or any other value, nothing is shown.
                If frm_importar_Telas.Tag = 1 Then
                    ' The alert is raised over this window with the accept icon from the project
                    ' resources. No further action is taken after a successful import.
                    AlertControl1.Show(Me, "Éxito", "Proceso terminado.", "", My.Resources.accept)
                End If
            Finally
                frm_importar_Telas.Dispose()
            End Try


        Catch ex As Exception
            ' The fixed support message is the alert's main text and ex.Message goes in the third
            ' text argument. The handler then ends without rethrowing.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnConsumoPartidas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsumoPartidas.ItemClick
        Dim frm_Analisis As New AnalisisPartidas()
        Util.launchRibbon(Me, frm_Analisis)
    End Sub

    Private Sub btnDetalleMovimientos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetalleMovimientos.ItemClick
        Dim frm_Movimientos As New Movimientos()
        Util.launchRibbon(Me, frm_Movimientos)
    End Sub

    Private Sub btnTipoCambio_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoCambio.ItemClick
        Dim frm_tc As New TipoCambio()
        Util.launchRibbon(Me, frm_tc)
    End Sub

    Private Sub btnBinCardValorizado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBindCardCostos.ItemClick
        ' Same BindCard type as btnBindCard_ItemClick, but with Costos True. Its Tag and Text are
        ' set here before launch, so this instance carries its own tag and caption.
        Dim frmBindCard As New BindCard
        frmBindCard.Costos = True
        frmBindCard.Tag = "BindCardValorizado"
        frmBindCard.Text = "Bind Card Valorizado"
        Util.launchRibbon(Me, frmBindCard)
    End Sub

    Private Sub btnInventarioUnidades_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInventarioUnidades.ItemClick
        ' Opened with Show rather than launchRibbon, so no host window is passed. The form appears
        ' as a separate modeless window, and the handler returns at once.
        Dim frm As New Mantenimientos.Win.Rpt_Sunat_12_Inventario_Permanente_Unidad_Fisica_Edit()
        frm.Show()
    End Sub

    Private Sub btnInventarioValorizado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInventarioValorizado.ItemClick
        ' Follows the same direct Show pattern as the unit inventory report just above, here with
        ' the valued inventory report form.
        Dim frm As New Mantenimientos.Win.Rpt_Sunat_13_Inventario_Permanente_Valorizado_Edit()
        frm.Show()
    End Sub

    Private Sub btnKardexAlmacen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKardexAlmacen.ItemClick
        Dim Frm_Kardex_Inve As New KardexAlmacen
        Util.launchRibbon(Me, Frm_Kardex_Inve)
    End Sub

    Private Sub btnLineaContable_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLineaContable.ItemClick
        Dim Frm_Linea As New LineaContable()
        Util.launchRibbon(Me, Frm_Linea)
    End Sub

    Private Sub btnCostoVenta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostoVenta.ItemClick
        Dim Frm_Tran As New CostoVentas()
        Util.launchRibbon(Me, Frm_Tran)
    End Sub

    ''' <summary>
    ''' This handler and the three after it each open a different screen through the same launch
    ''' call. They pass nothing besides the new instance and this window.
    ''' </summary>
    Private Sub btnSFvsSI_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSFvsSI.ItemClick
        Dim Frm_Tran As New SaldoFinalVsSaldoInicial()
        Util.launchRibbon(Me, Frm_Tran)
    End Sub

    Private Sub btnMovNoValidos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovNoValidos.ItemClick
        Dim Frm_Tran As New MovimientosNoValorizados()
        Util.launchRibbon(Me, Frm_Tran)
    End Sub

    Private Sub btnSFVsSIPorAlmacen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSFVsSIPorAlmacen.ItemClick
        Dim Frm_Tran As New SaldoFinalVsSaldoInicialPorAlmcen()
        Util.launchRibbon(Me, Frm_Tran)
    End Sub

    Private Sub btnMovimientosSaldoCero_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimientosSaldoCero.ItemClick
        Dim Frm_Tran As New MovimientosConSaldoCero()
        Util.launchRibbon(Me, Frm_Tran)
    End Sub

    Private Sub btnVariacionCostoUnit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVariacionCostoUnit.ItemClick
        Dim Frm_Tran As New VariacionCostoUnitario()
        Util.launchRibbon(Me, Frm_Tran)
    End Sub

    Private Sub btnCodigoAjusteCosto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCodigoAjusteCosto.ItemClick
        Dim Frm_Tran As New CodigosAjusteCosto()
        Util.launchRibbon(Me, Frm_Tran)
    End Sub

    Private Sub btnTransferenciasInconsistentes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferenciasInconsistentes.ItemClick
        Dim Frm_Tran As New TransferenciasInconsistentes()
        Util.launchRibbon(Me, Frm_Tran)
    End Sub

    ''' <summary>
    ''' The Reposiciones screens from here down to btnListarParametros take no settings before
    ''' launch. The difference between them lies entirely in which form type is constructed.
    ''' </summary>
    Private Sub btnReposicionesLocal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReposicionesLocal.ItemClick
        Dim Frm_Re As New ReposicionesLocal()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnReposicionesLocalColor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReposicionesLocalColor.ItemClick
        Dim Frm_Re As New ReposicionesLocalColor()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnReposicionesCubicajeLocal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReposicionesCubicajeLocal.ItemClick
        Dim Frm_Re As New ReposicionesCubicajeLocal()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnReposicionesPlantillaCurvas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReposicionesPlantillaCurvas.ItemClick
        Dim Frm_Re As New ReposicionesPlantillaCurvas()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnImportar_Parametros_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar_Parametros.ItemClick
        Dim Frm_Re As New ReposicionesImportarParametros()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnImportarReposiciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportarReposiciones.ItemClick
        Dim Frm_Re As New ReposicionesImportar()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnTransferencias_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferencias.ItemClick
        Dim Frm_Re As New ReposicionesTransferencias()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnListarParametros_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListarParametros.ItemClick
        Dim Frm_Re As New ReposicionesParametros()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnRPL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRPL.ItemClick
        Dim Frm_Re As New RPL()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnCruceSaldos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCruceSaldos.ItemClick
        ' CruceSaldosDinet is opened with no parameters, like the surrounding reposiciones and
        ' audit screens.
        Dim Frm_Re As New CruceSaldosDinet()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnGuiaCorporativas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiaCorporativas.ItemClick
        Dim Frm_Re As New GuiaRemisionCorporativo()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnAnalisisTRF_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisTRF.ItemClick
        Dim Frm_Re As New analisisTRF()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnTransferenciaAlmacenes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferenciaAlmacenes.ItemClick
        Dim Frm_Re As New AuditoriaTransferencias()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnNivelStockTienda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNivelStockTienda.ItemClick
        Dim Frm_Re As New NivelesStockTienda()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnTRFPredistPorAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTRFPredistPorAprobar.ItemClick
        Dim Frm_Re As New ReposicionesBandejaPredistribuida()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnGenerarAnulados_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGenerarAnulados.ItemClick

    End Sub

    Private Sub btnAnalisisRQ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisRQ.ItemClick
        Dim Frm_Re As New AnalisisRQ()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnInterfaces_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInterfaces.ItemClick
        ' Written with the full namespace and without parentheses. Both forms call the same
        ' parameterless constructor that the Imports line would reach.
        Dim Frm_Re As New Mantenimientos.Win.Man_Interfaces
        Util.launchRibbon(Me, Frm_Re)
    End Sub
    Private Sub btnRequerimientoTela_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRequerimientoTela.ItemClick
        ' Here the property is spelled IdModulo rather than Idmodulo as on the other screens. VB
        ' names are case-insensitive, so the spelling alone has no effect.
        Dim frm_Requerimientos As New Tran_Requerimiento_Kardex_TRF

        ' Module id is set before launch, with the same value, eModulo.Inventarios, used by the other screens of this
        ' window.
        frm_Requerimientos.IdModulo = SoluPos.BusinessEntities.General.eModulo.Inventarios
        Util.launchRibbon(Me, frm_Requerimientos)
    End Sub
    Private Sub btnTransferenciasTelas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferenciasTelas.ItemClick
        Dim Frm_Re As New ReposicionesTransferenciasTelas()
        Util.launchRibbon(Me, Frm_Re)
    End Sub
    Private Sub btnZona_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZona.ItemClick
        ' The variable holds a Man_Zona screen despite its name. Only the constructed type decides
        ' what opens.
        Dim frmContador As New Man_Zona
        Util.launchRibbon(Me, frmContador)
    End Sub


    Private Sub btnTransferenciasSuministros_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferenciasSuministros.ItemClick
        Dim Frm_Re As New ReposicionesTransferenciasSuministros()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnCorteInventario_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCorteInventario.ItemClick
        Dim frm As New CorteInventario()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnPrivilegiosAlmacenes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrivilegiosAlmacenes.ItemClick
        Dim frm As New PrivilegiosAlmacen
        ' Module id is set before launch, with the same value, eModulo.Inventarios, as the other screens of this
        ' window.
        frm.Idmodulo = SoluPos.BusinessEntities.General.eModulo.Inventarios
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnKpis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKpis.ItemClick
        ' DespachoDistribucion opens from btnKpis. btnKPIs2 further down opens a different type,
        ' DespachoDistribucion_Mensual.
        Dim frm_KPI As New DespachoDistribucion
        Util.launchRibbon(Me, frm_KPI)
    End Sub

    Private Sub btnCanal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCanal.ItemClick
        Dim frmCanal As New Man_Canal
        Util.launchRibbon(Me, frmCanal)
    End Sub
    Private Sub btnParametroMax_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametroMax.ItemClick
        Dim frmparametros As New Man_ParametroMax
        Util.launchRibbon(Me, frmparametros)
    End Sub
    Private Sub btnParametroTiendaLinea_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametroTiendaLinea.ItemClick
        Dim frmparametrostiendalinea As New Man_ParametroTiendaLinea
        Util.launchRibbon(Me, frmparametrostiendalinea)
    End Sub

    Private Sub btnAnalisisVentas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVentas.ItemClick
        Dim frm_AnalisisVentas As New ReposicionesAnalisisVentas
        Util.launchRibbon(Me, frm_AnalisisVentas)
    End Sub
    Private Sub btnCalculoSOQ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalculoSOQ.ItemClick
        Dim frm_CalculoSOQ As New Man_Reposiciones_SOQ
        Util.launchRibbon(Me, frm_CalculoSOQ)
    End Sub

    Private Sub btnMaestroRutas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMaestroRutas.ItemClick
        ' Routes are maintained in a modal dialog, so the ribbon window cannot be used until it
        ' closes. Like the password dialog, it is disposed explicitly afterwards.
        Dim ObjFrm As New Man_MaestroRutas
        ObjFrm.ShowDialog()
        ObjFrm.Dispose()
    End Sub


    ''' <summary>
    ''' Bound by its Handles clause to btnTrfParametros despite the designer-style method name. The
    ''' transfer parameter form is shown modally and disposed once it closes.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTrfParametros.ItemClick
        Dim Frm_Parametro_Tp As New Transferencias_Parametro()
        Frm_Parametro_Tp.ShowDialog()
        Frm_Parametro_Tp.Dispose()

    End Sub


    Private Sub btnMaestroRepo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMaestroRepo.ItemClick
        Dim Frm_Re As New MaestroRepo()
        Util.launchRibbon(Me, Frm_Re)
    End Sub

    Private Sub btnAnlisisSurtido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnlisisSurtido.ItemClick
        Dim Frm As New AnalisisSurtido()
        Util.launchRibbon(Me, Frm)
    End Sub

    Private Sub btnSeparacionStock_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeparacionStock.ItemClick
        Dim frm As New SeparacionStock()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnDevolucionCD_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevolucionCD.ItemClick
        Dim Frm As New DevolucionCD()
        Util.launchRibbon(Me, Frm)
    End Sub

    Private Sub btnControlAbastecimientos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnControlAbastecimientos.ItemClick
        Dim frm As New ControlAbastecimientos()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnConfigConsignaciones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConfigConsignaciones.ItemClick
        Dim frm As New ConfiguracionConsignaciones()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnRPLM_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRPLM.ItemClick
        Dim frm_RPLM As New RPL_Mayorista
        ' The company is read from comboEmpresa once, at click time; a later change in the combo
        ' does not reach this already created screen. CInt turns an EditValue of Nothing into 0
        ' and an EditValue of "3" into 3. A value that cannot be converted throws
        ' InvalidCastException, which this handler does not catch.
        frm_RPLM.IdEmpresa = CInt(comboEmpresa.EditValue)

        Util.launchRibbon(Me, frm_RPLM)
    End Sub

    Private Sub btnKPIs2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKPIs2.ItemClick
        ' Opens the monthly distribution screen, a separate type from the one behind btnKpis.
        ' Nothing is configured before launch.
        Dim frm_KPI As New DespachoDistribucion_Mensual
        Util.launchRibbon(Me, frm_KPI)
    End Sub

    Private Sub btnDevCd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevCd.ItemClick
        ' btnDevCd opens TransferenciaCD, while btnDevolucionCD above opens DevolucionCD. The two
        ' similar-looking items launch different form types.
        Dim Frm As New TransferenciaCD()
        Util.launchRibbon(Me, Frm)
    End Sub

    Private Sub btnObsolescencia_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnObsolescencia.ItemClick
        Dim frm As New Obsolescencia()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnDetalleProductos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetalleProductos.ItemClick
        Dim frm As New DetalleCodigos()
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnAuditoriaSaldo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoriaSaldo.ItemClick
        Dim frm As New AuditoriaCosto()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnAnalisisDetallado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisDetallado.ItemClick
        Dim frm As New AnalisisTRFDetallado()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnKardexVsAsiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKardexVsAsiento.ItemClick
        Dim frm As New KardexVsAsientos()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnFamiliaSUNAT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFamiliaSUNAT.ItemClick
        ' Opened without parameters. It is one of several Man_ screens launched through the same
        ' host call.
        Dim frm As New Man_Familia_SUNAT()
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnPedidosECEnviadosDinet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPedidosECEnviadosDinet.ItemClick
        ' The last handler in this region follows the common pattern: a new instance on every
        ' click passed straight to launchRibbon, so repeated clicks each hand over a separate
        ' form.
        Dim frm As New PedidosECEnviadosDinet()
        Util.launchRibbon(Me, frm)
    End Sub

#End Region

End Class
