' Runs a database update after the user confirms it: a fixed sequence of calls on Seguridad_BL
' runs on a BackgroundWorker so the window stays responsive. Control passes from the confirmation
' in Procesar to RunWorkerAsync, then to Procesar_Inicio and Seguridad_Inicio on the worker
' thread, and finally back to Procesar_Fin on the UI thread through RunWorkerCompleted. The two
' threads share only the Msje_Error field: an empty string means success, and any other text is an
' exception message shown to the user. Cancellation is cooperative and is checked only between
' groups of calls, and closing the window while the worker runs is routed through that
' cancellation.
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports System.Math
Imports System.ComponentModel

''' <summary>
''' Form that drives the update; the worker's own e.Error and e.Cancelled are not used, so every
''' outcome reaches the UI through Msje_Error.
''' </summary>
Public Class Actualizar_BD_Accesos
    ''' <summary>
    ''' Result of the last background run. The worker sets it to "" at the start and to an exception
    ''' message on failure, and Procesar_Fin reads it after DoWork has returned, so the two threads
    ''' never touch it at the same time.
    ''' </summary>
    Dim Msje_Error As String

    ''' <summary>
    ''' Every exit path passes through here, because both Salir buttons call Me.Close, so the busy
    ''' check covers all of them.
    ''' </summary>
    Private Sub Actualizar_BD_Accesos_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' When no update is running, the form closes with no prompt.
        If BackgroundWorker1.IsBusy = True Then
            ' Only an explicit Yes lets the close go ahead; No, Cancel or dismissing the box sets
            ' e.Cancel and keeps the window open while the worker continues.
            If MessageBox.Show("¿Desea Cancelar la Actualización de Base de Datos?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
            Else
                ' This only requests cancellation. The worker sees the request at its next
                ' Verificar_Cancelacion checkpoint, so the calls already under way in the current
                ' group still finish, and the form closes without waiting for them.
                BackgroundWorker1.CancelAsync()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Both exit controls share Salir, so they get the same closing prompt.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    ''' <summary>
    ''' The toolbar button is the only handler shown that starts an update, and it always goes
    ''' through the confirmation in Procesar.
    ''' </summary>
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Procesar()
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread, so nothing called from here may touch form controls; results
    ''' are passed back only through Msje_Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Procesar_Inicio()
    End Sub

    ''' <summary>
    ''' Raised on the UI thread after DoWork returns, whether the run succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' If the user confirmed closing during the run, the form is already disposed when the
        ' worker finishes. Calling Procesar_Fin would then update and show alerts on disposed
        ' controls, so completion is ignored.
        If Me.IsDisposed Then Exit Sub
        Procesar_Fin()
    End Sub

    Private Sub btnMin_Click(sender As System.Object, e As System.EventArgs) Handles btnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Actualizar_BD_Accesos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ValidaUsuario()
    End Sub

    Sub ValidaUsuario()

        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation in a modal Mensaje_Confirmacion dialog and starts the worker only on a
    ''' positive answer.
    ''' </summary>
    Sub Procesar()
        Dim Con As New Mantenimientos.Win.Mensaje_Confirmacion
        Con.Titulo = "Actualizar la Base de Datos"
        Con.Mensaje = "¿Esta seguro que desea Actualizar la Base de Datos?"
        Con.ShowDialog()
        ' Both conditions must hold: the dialog must have set Tag to "1" and Respuesta must be
        ' True. Closing the dialog in any other way leaves the form unchanged and starts nothing.
        If Con.Tag = "1" Then
            If Con.Respuesta Then
                ' The button is disabled before the worker starts because RunWorkerAsync throws
                ' InvalidOperationException if the worker is already busy. This blocks a second
                ' click until Procesar_Fin enables the button again.
                btnActualizar.Enabled = False
                MarqueeProgressBarControl1.Visible = True
                ' Returns at once; the work continues in BackgroundWorker1_DoWork.
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same start sequence as Procesar but without the confirmation dialog. A caller must make sure
    ''' the worker is not already busy, because RunWorkerAsync throws in that case.
    ''' </summary>
    Sub Iniciar()
        btnActualizar.Enabled = False
        MarqueeProgressBarControl1.Visible = True
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Worker-thread entry point, which wraps Seguridad_Inicio in its own Try so that no exception
    ''' escapes DoWork.
    ''' </summary>
    Sub Procesar_Inicio()

        ' Cleared on every run so that a message left by an earlier failed run is not shown again
        ' after a retry that succeeds.
        Msje_Error = ""

        Try

            Seguridad_Inicio()

        Catch ex As Exception
            ' Only the message text is kept; the exception type and stack trace are dropped, and
            ' Procesar_Fin shows this text in the error alert.
            Msje_Error = ex.Message

        End Try

    End Sub

    ''' <summary>
    ''' Cancellation checkpoint. It turns a pending CancelAsync request into an exception, so the
    ''' rest of Seguridad_Inicio is skipped in one step instead of testing a flag after every call.
    ''' </summary>
    Private Sub Verificar_Cancelacion()
        If BackgroundWorker1.CancellationPending Then
            ' This exception is caught by Seguridad_Inicio's general Catch like any other failure,
            ' so a cancelled run ends with Msje_Error holding this exception's message, not with
            ' e.Cancelled set.
            Throw New OperationCanceledException()
        End If
    End Sub

    ''' <summary>
    ''' Calls the Seguridad_BL methods one after another in a fixed order, grouped mostly by name
    ''' suffix with a cancellation checkpoint before most groups. The first exception, whether a
    ''' real failure or a cancellation, skips every later call. This code does not undo the calls
    ''' that already ran, so a retry runs the whole list again from the top.
    ''' </summary>
    Sub Seguridad_Inicio()

        ' Also reset here, so this method leaves a clean result even if it is called without
        ' Procesar_Inicio.
        Msje_Error = ""

        Try
            SoluPos.BusinessLogic.Seguridad_BL.Con_Analisis_Membresia_Asistencia_Academia()
            SoluPos.BusinessLogic.Seguridad_BL.Con_Analisis_Membresia_Forma_Pago_Academia()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Feriado_Academia()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Admision_Academia()
            SoluPos.BusinessLogic.Seguridad_BL.Tran_Matricula_Curso_Academia()
            SoluPos.BusinessLogic.Seguridad_BL.Tran_Membresia_Academia()
            SoluPos.BusinessLogic.Seguridad_BL.Tran_Membresia_Asistencia_Academia()

            ' The _Administrador calls run straight after the first group, still before the first
            ' cancellation check.
            SoluPos.BusinessLogic.Seguridad_BL.Man_Estado_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Erp_Grupo_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Erp_Acceso_Grupo_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Parametro_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Empresa_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Documento_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Tipo_Identidad_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Centro_Costo_Cabecera_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Centro_Costo_Empresa_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_SRI_Autorizacion_Administrador()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Plantilla_Administrador()

            ' These _comercial calls run ahead of the main comercial block further down, and
            ' pedidos_comercial is also called again there, so it runs twice in one update.
            SoluPos.BusinessLogic.Seguridad_BL.afiliadosComercial()
            SoluPos.BusinessLogic.Seguridad_BL.liquidacionRipley_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.ImportarPedidoRipley_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.pedidos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.formaPagoPos_comercial()

            ' Last calls before the first checkpoint. If CancelAsync was requested at any earlier
            ' point, the next line throws and none of the purchasing calls run.
            SoluPos.BusinessLogic.Seguridad_BL.PlaneamientoBA()
            SoluPos.BusinessLogic.Seguridad_BL.PlannerBA()
            SoluPos.BusinessLogic.Seguridad_BL.CostoBA()
            SoluPos.BusinessLogic.Seguridad_BL.BrandManagerBA()

            ' Checkpoint before the purchasing group; the calls from solicitud through
            ' OC_PackingList follow without any further check.
            Verificar_Cancelacion()
            'compra
            SoluPos.BusinessLogic.Seguridad_BL.solicitud()
            SoluPos.BusinessLogic.Seguridad_BL.solicitudPorUsuario()
            SoluPos.BusinessLogic.Seguridad_BL.solicitudMRP()
            SoluPos.BusinessLogic.Seguridad_BL.aprobacionSolicitudes()
            SoluPos.BusinessLogic.Seguridad_BL.recepcionSolicitudes()
            SoluPos.BusinessLogic.Seguridad_BL.proformas()
            SoluPos.BusinessLogic.Seguridad_BL.compraDirecta()
            SoluPos.BusinessLogic.Seguridad_BL.aprobacionOrdenCompra()
            SoluPos.BusinessLogic.Seguridad_BL.ordenCompra()
            SoluPos.BusinessLogic.Seguridad_BL.AcuerdosProveedor()
            SoluPos.BusinessLogic.Seguridad_BL.historialPrecios()
            SoluPos.BusinessLogic.Seguridad_BL.analisisCompras()
            SoluPos.BusinessLogic.Seguridad_BL.proveedores_compras()
            SoluPos.BusinessLogic.Seguridad_BL.almacenes_compras()
            SoluPos.BusinessLogic.Seguridad_BL.movimientosAlmacenes_compras()
            SoluPos.BusinessLogic.Seguridad_BL.formaPago_compras()
            SoluPos.BusinessLogic.Seguridad_BL.productos_compras()
            SoluPos.BusinessLogic.Seguridad_BL.marcas_compras()
            SoluPos.BusinessLogic.Seguridad_BL.familiaProductos_compras()

            SoluPos.BusinessLogic.Seguridad_BL.unidadMedida_compras()
            SoluPos.BusinessLogic.Seguridad_BL.areaTrabajo_compras()

            SoluPos.BusinessLogic.Seguridad_BL.ordenCompraPorUsuario()
            SoluPos.BusinessLogic.Seguridad_BL.aprobacionOrdenCompraMultriple()

            SoluPos.BusinessLogic.Seguridad_BL.gruposAprobaciones()
            SoluPos.BusinessLogic.Seguridad_BL.aprobacionOrdenCompraPPTO()
            SoluPos.BusinessLogic.Seguridad_BL.aprobacionAcuerdo()
            SoluPos.BusinessLogic.Seguridad_BL.gruposAprobadores()
            SoluPos.BusinessLogic.Seguridad_BL.lugaresEntrega()
            SoluPos.BusinessLogic.Seguridad_BL.familiaCuentaContable_compras()
            SoluPos.BusinessLogic.Seguridad_BL.parametros_compras()
            SoluPos.BusinessLogic.Seguridad_BL.tendenciaPrecios_compras()
            SoluPos.BusinessLogic.Seguridad_BL.resumenCompras_compras()
            SoluPos.BusinessLogic.Seguridad_BL.firmas_compras()
            SoluPos.BusinessLogic.Seguridad_BL.rankingProveedor_compras()
            SoluPos.BusinessLogic.Seguridad_BL.rankingProductos_compras()
            SoluPos.BusinessLogic.Seguridad_BL.tipoCambio_compras()
            SoluPos.BusinessLogic.Seguridad_BL.ABCCompras_compras()
            SoluPos.BusinessLogic.Seguridad_BL.importaciones_compras()
            SoluPos.BusinessLogic.Seguridad_BL.desAprobacionOC_compras()
            SoluPos.BusinessLogic.Seguridad_BL.seguimientoSC_compras()
            SoluPos.BusinessLogic.Seguridad_BL.ConceptoImportaciones_compras()
            SoluPos.BusinessLogic.Seguridad_BL.ComprasPorFamilia_compras()
            SoluPos.BusinessLogic.Seguridad_BL.ProcesamientoSCOC_compras()
            SoluPos.BusinessLogic.Seguridad_BL.DistribucionUnidades()
            SoluPos.BusinessLogic.Seguridad_BL.Compras_Importaciones_Cerradas()
            SoluPos.BusinessLogic.Seguridad_BL.Compras_Detalle_Importaciones()
            SoluPos.BusinessLogic.Seguridad_BL.Edicion_Rapida_OC()
            SoluPos.BusinessLogic.Seguridad_BL.OC_PackingList()

            Verificar_Cancelacion()
            SoluPos.BusinessLogic.Seguridad_BL.entradaConOC_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.parteEntrada_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.guiaIngreso_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.guiaRemision_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.salidaConRequerimiento_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.parteSalida_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.recepcionRequemientos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.consumoMaquinaria_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.devoluciones_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.solicitudes_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.aprobacionSolicitudes_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.analisisMovimientos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.analisisStock_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.stockSucursales_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.stock_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.stockALaFecha_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.bindCard_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.kardexProducto_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.tomaInventario_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.aperturaInvetarioInicial_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.inventarioInicial_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.requerimientos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.recepcionParteSalida_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.separaciones_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.analisisSeparacion_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.aprobacionOrdenCompra_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.ordenCompra_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.guiasAutomaticas_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.impresionMasiva_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.impresionEtiquetas_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.recalcularStock_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.proveedores_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.almacenes_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.movimientoAlmacenes_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.minimosMaximos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.productos_inventarios()

            SoluPos.BusinessLogic.Seguridad_BL.marcas_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.familiaProductos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.transportistas_inventarios()

            SoluPos.BusinessLogic.Seguridad_BL.unidadMedida_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.familiaCuentaContable_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.parametros_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.liquidacionSeparaciones_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.stockALaFechaCostos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.kardexProductoCostos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.stockCostos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.fichaTecnicaTelas_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.caracteristicas_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.firmas_inventarios()

            SoluPos.BusinessLogic.Seguridad_BL.busquedaAvanzada_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.trabajadores_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.transformaciones_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.skuClientes_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.maquinarias_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.solicitudesPorUsuario_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.preparaDespacho_inventarios()

            SoluPos.BusinessLogic.Seguridad_BL.anulacionMasiva_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.impresoras_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.generarAnulados_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.consumoPartidas_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.detalleMovimientos_inventarios()

            SoluPos.BusinessLogic.Seguridad_BL.tipoCambio_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.bindCardCosto_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.inventarioUnidades_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.inventarioValorizado_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.kardexAlmacen_inventarios()

            SoluPos.BusinessLogic.Seguridad_BL.lineaContable_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.recepcionDespachos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.guiasCorporativas_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.transferencias_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.Localtransferencias_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.ColoresTransferencias_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.CurvasTransferencias_inventarios()

            SoluPos.BusinessLogic.Seguridad_BL.CubicajesTransferencias_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.ImportarParametrosTransferencias_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.ListarParametrosTransferencias_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.analisisTransferencias_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.SFVsSIPorAlmacen_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.SFvsSI_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.MovNoValidos_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.MovimientosSaldoCero_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.VariacionCostoUnit_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.CodigoAjusteCosto_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.TransferenciasInconsistentes_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.TransferenciaAlmacenes_inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.Privilegios_Almacenes()
            SoluPos.BusinessLogic.Seguridad_BL.Mantenimiento_Zonas()
            SoluPos.BusinessLogic.Seguridad_BL.Rpl_inventarios()

            SoluPos.BusinessLogic.Seguridad_BL.CruceSaldos_compras()

            SoluPos.BusinessLogic.Seguridad_BL.Consulta_KPI()
            SoluPos.BusinessLogic.Seguridad_BL.Corte_Inventario()
            SoluPos.BusinessLogic.Seguridad_BL.Transferencia_Telas()
            SoluPos.BusinessLogic.Seguridad_BL.Transferencia_Suministros()
            SoluPos.BusinessLogic.Seguridad_BL.TRF_PreD_Por_Aprobar()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Interfaces()
            SoluPos.BusinessLogic.Seguridad_BL.Man_Canal()

            SoluPos.BusinessLogic.Seguridad_BL.Rep_Auto_Parametro_Maximo()
            SoluPos.BusinessLogic.Seguridad_BL.Rep_Auto_Analisis_Venta()
            SoluPos.BusinessLogic.Seguridad_BL.Rep_Auto_Parametro_Tienda_Linea()
            SoluPos.BusinessLogic.Seguridad_BL.Rep_Auto_Calculo_SOQ()
            SoluPos.BusinessLogic.Seguridad_BL.Rep_Auto_Maestro_Rutas()
            SoluPos.BusinessLogic.Seguridad_BL.Rep_Auto_Maestro_Repo()
            SoluPos.BusinessLogic.Seguridad_BL.Transferencias_Parametros()
            SoluPos.BusinessLogic.Seguridad_BL.Edicion_Rapida_Inventarios()
            SoluPos.BusinessLogic.Seguridad_BL.DevolucionCD()

            ' Checkpoint before the four crear calls.
            Verificar_Cancelacion()
            SoluPos.BusinessLogic.Seguridad_BL.crearPT()
            SoluPos.BusinessLogic.Seguridad_BL.crearTelas()
            SoluPos.BusinessLogic.Seguridad_BL.crearAvios()
            SoluPos.BusinessLogic.Seguridad_BL.crearOtros()

            ' Checkpoint before the _distribucion group.
            Verificar_Cancelacion()
            SoluPos.BusinessLogic.Seguridad_BL.liquidacionVentas_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.liquidacionComodato_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.liquidacionCaja_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.cuentaCorriente_Distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.adelantos_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.regularizacion_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.transferenciaDinero_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.transferenciaCheques_distribucion()

            SoluPos.BusinessLogic.Seguridad_BL.AnalisisDistribucion_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.RegistroVentas_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.RegistroComodato_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.RegistroDepositosGarantia_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.RegistroControlActivos_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.RegistroContratoPrestamos_distribucion()

            SoluPos.BusinessLogic.Seguridad_BL.EntradaConOC_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.ParteEntrada_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.GuiaIngreso_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.GuiaRemision_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.ParteSalida_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.DevolucionAlmacen_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.OrdenDistribucion_distribucion()

            SoluPos.BusinessLogic.Seguridad_BL.AnalisisLiquidacion_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.AnalisisStock_distribucion()

            SoluPos.BusinessLogic.Seguridad_BL.Stock_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.SerieDocumentos_distribucion()

            SoluPos.BusinessLogic.Seguridad_BL.Productos_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.Clientes_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.ListaPrecios_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.TipoPrecio_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.TipoCambio_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.Vendedores_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.FormaPago_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.Zonas_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.Rutas_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.Modulos_distribucion()

            SoluPos.BusinessLogic.Seguridad_BL.OrdenCompra_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.BandejaAprobacionOC_distribucion()

            SoluPos.BusinessLogic.Seguridad_BL.AnalisisVenta_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.VentaVendedor_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.RankingProducto_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.RankingCliente_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.LiquidacionCajaDiario_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.recordClientes_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.recordVendedores_distribucion()
            SoluPos.BusinessLogic.Seguridad_BL.contabilizarVentas_distribucion()

            ' Checkpoint before the main _comercial group, which ends with the client, wholesale,
            ' cash-closing, branch and miles calls.
            Verificar_Cancelacion()
            SoluPos.BusinessLogic.Seguridad_BL.registroVentas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.facturas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.boletas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.notaCredito_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.notaDebito_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.notaVenta_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.cotizaciones_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.guiaRemision_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.consignaciones_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.liquidacionConsignaciones_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.resumenVentas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.analisisVentas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.VentasVendedor_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.rankingProducto_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.rankingCliente_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.puntosVencidos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.analisisPuntos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.serieDocumentos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.productos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.TipoCambio_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.Vendedores_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.FormaPago_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.cajas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.cajasVentas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.Clientes_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.afiliados_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.ListaPrecios_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.TipoPrecio_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.cajasRegistradora_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.tarjetaPuntos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.evaluacionClientesPuntos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.tarjetaTipo_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.pedidos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.FacturarPedidos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.Letras_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.BandejaAprobacionnPedidos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.analisisPedidos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.parametrosPuntos_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.costoVentas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.contabilizarVentas_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.giftCard_comercial()
            SoluPos.BusinessLogic.Seguridad_BL.descuentosPreferenciales_comercial()

            SoluPos.BusinessLogic.Seguridad_BL.Man_Cliente_Comercial()
            SoluPos.BusinessLogic.Seguridad_BL.ReporteMayorista()
            SoluPos.BusinessLogic.Seguridad_BL.BandejaCierreCaja()
            SoluPos.BusinessLogic.Seguridad_BL.Comercial_Sucursales()
            SoluPos.BusinessLogic.Seguridad_BL.Comercial_Millas_Benefit()

            ' Checkpoint before the POS Online group; the two discount calls at the end of this
            ' group are covered by the same check.
            Verificar_Cancelacion()
            'SOLUPOS
            SoluPos.BusinessLogic.Seguridad_BL.ventaRapida_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.listaVentas_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.movimientoCaja_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.cierreCaja_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.notaCredito_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.devolucionDinero_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.listaConsignaciones_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.StockDocumentos_posOnline()

            SoluPos.BusinessLogic.Seguridad_BL.analisisVentas_posOnline()

            SoluPos.BusinessLogic.Seguridad_BL.VentasPorVendedor_posOnline()

            SoluPos.BusinessLogic.Seguridad_BL.VentasPorVendedorRDC_posOnline()

            SoluPos.BusinessLogic.Seguridad_BL.rankingPorProducto_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.rankingPorCliene_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.parteEntrada_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.giftcard_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.SerieDocumentos_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.listaPrecios_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.tipoPrecios_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.tipoCambio_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.formaPago_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.Vendedores_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.Proveedores_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.Productos_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.Parametros_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.transferenciaTiendas_posOnline()
            SoluPos.BusinessLogic.Seguridad_BL.Con_Ranking_Cliente_POS_Online()
            SoluPos.BusinessLogic.Seguridad_BL.AvanceMeta_POS_Online()
            SoluPos.BusinessLogic.Seguridad_BL.SeguimientoTRF_POS_Online()
            'Descuentos
            SoluPos.BusinessLogic.Seguridad_BL.CuponDescuento()
            SoluPos.BusinessLogic.Seguridad_BL.DescuentoGlobal()


            ' Checkpoint before the _gerencial and BI calls.
            Verificar_Cancelacion()
            SoluPos.BusinessLogic.Seguridad_BL.analisisVentas_gerencial()
            SoluPos.BusinessLogic.Seguridad_BL.VentasVendedor_gerencial()
            SoluPos.BusinessLogic.Seguridad_BL.rankingProducto_gerencial()
            SoluPos.BusinessLogic.Seguridad_BL.rankingCliene_gerencial()
            SoluPos.BusinessLogic.Seguridad_BL.movimientoCaja_gerencial()
            SoluPos.BusinessLogic.Seguridad_BL.analisisMovimientos_gerencial()
            SoluPos.BusinessLogic.Seguridad_BL.analisisStock_gerencial()
            SoluPos.BusinessLogic.Seguridad_BL.stockALaFecha_gerencial()
            SoluPos.BusinessLogic.Seguridad_BL.costoVentas_gerencial()

            SoluPos.BusinessLogic.Seguridad_BL.SeguimientoTRF_gerencial_Ventas()
            SoluPos.BusinessLogic.Seguridad_BL.DMVentas_BI()
            SoluPos.BusinessLogic.Seguridad_BL.DMMovimientos_BI()
            SoluPos.BusinessLogic.Seguridad_BL.Profundidad_BI()

            SoluPos.BusinessLogic.Seguridad_BL.BI_DMClientes()

            ' Checkpoint before the attendance and RRHH calls.
            Verificar_Cancelacion()
            SoluPos.BusinessLogic.Seguridad_BL.Registro_Asistencia()
            SoluPos.BusinessLogic.Seguridad_BL.Analisis_Asistencia()
            SoluPos.BusinessLogic.Seguridad_BL.Registro_Asistencia_Manual()
            SoluPos.BusinessLogic.Seguridad_BL.Datos_Complementarios()
            SoluPos.BusinessLogic.Seguridad_BL.Asignar_Horario()
            SoluPos.BusinessLogic.Seguridad_BL.Registrar_Horario()
            SoluPos.BusinessLogic.Seguridad_BL.RRHH_Division()
            SoluPos.BusinessLogic.Seguridad_BL.RRHH_Gerencia()
            SoluPos.BusinessLogic.Seguridad_BL.RRHH_Area()
            SoluPos.BusinessLogic.Seguridad_BL.RRHH_Cargo()
            SoluPos.BusinessLogic.Seguridad_BL.RRHH_Modalidad()
            SoluPos.BusinessLogic.Seguridad_BL.Aprobacion_Incidentes()

            ' Checkpoint before the btn-prefixed calls, the Documento calls and
            ' Gift_Card_Corporativo.
            Verificar_Cancelacion()
            SoluPos.BusinessLogic.Seguridad_BL.btnOT()
            SoluPos.BusinessLogic.Seguridad_BL.btnOD()
            SoluPos.BusinessLogic.Seguridad_BL.btnPresupuestadoEjecutado()
            SoluPos.BusinessLogic.Seguridad_BL.btnHistoricoOP()
            SoluPos.BusinessLogic.Seguridad_BL.btnAnalisisODs()
            SoluPos.BusinessLogic.Seguridad_BL.btnRptOD()
            SoluPos.BusinessLogic.Seguridad_BL.btnRptOP()
            SoluPos.BusinessLogic.Seguridad_BL.btnReporteColecciones()
            SoluPos.BusinessLogic.Seguridad_BL.btnFase()
            SoluPos.BusinessLogic.Seguridad_BL.btnResponsables()
            SoluPos.BusinessLogic.Seguridad_BL.btnAuditores()
            SoluPos.BusinessLogic.Seguridad_BL.btnColeccion()
            SoluPos.BusinessLogic.Seguridad_BL.btnMarcas()
            SoluPos.BusinessLogic.Seguridad_BL.btntalleres()
            SoluPos.BusinessLogic.Seguridad_BL.btnPatronistas()
            SoluPos.BusinessLogic.Seguridad_BL.btnCaracteristicas()

            SoluPos.BusinessLogic.Seguridad_BL.Registro_Documento()

            SoluPos.BusinessLogic.Seguridad_BL.Documento_Almacen()

            SoluPos.BusinessLogic.Seguridad_BL.Documento_Zona()

            SoluPos.BusinessLogic.Seguridad_BL.Documento_Area()

            SoluPos.BusinessLogic.Seguridad_BL.Documento_Fila()

            SoluPos.BusinessLogic.Seguridad_BL.Documento_Ubicacion()

            SoluPos.BusinessLogic.Seguridad_BL.Documento_Tipo()


            SoluPos.BusinessLogic.Seguridad_BL.Gift_Card_Corporativo()

            ' Checkpoint before the Help_Desk calls.
            Verificar_Cancelacion()
            'Help Desk
            SoluPos.BusinessLogic.Seguridad_BL.Help_Desk_Sucursales()

            SoluPos.BusinessLogic.Seguridad_BL.Help_Desk_Clientes()

            SoluPos.BusinessLogic.Seguridad_BL.Help_Desk_Usuarios()

            SoluPos.BusinessLogic.Seguridad_BL.Help_Desk_NC_Pendientes_Fusion()

            SoluPos.BusinessLogic.Seguridad_BL.Help_Desk_Registro_Ventas()

            SoluPos.BusinessLogic.Seguridad_BL.Help_Desk_Vales_Consumo()

            SoluPos.BusinessLogic.Seguridad_BL.Help_Desk_Almacenes()

            SoluPos.BusinessLogic.Seguridad_BL.Help_Desk_Privilegios_Almacenes()

            ' Last checkpoint; after it only Inventarios_Externo_Accesos remains, so a
            ' cancellation requested during that call has no effect.
            Verificar_Cancelacion()
            'Inventarios externo
            SoluPos.BusinessLogic.Seguridad_BL.Inventarios_Externo_Accesos()

        Catch ex As Exception
            ' Example: if the user confirms closing while the _distribucion calls run, that group
            ' finishes, Verificar_Cancelacion throws at the next check, and this line stores the
            ' cancellation message. RunWorkerCompleted then exits early because the form is
            ' already disposed.
            Msje_Error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after every run; it restores the controls that Procesar changed and
    ''' reports the result stored in Msje_Error.
    ''' </summary>
    Sub Procesar_Fin()

        ' Enabled again whatever the result, so that after an error the user can start another
        ' full run from the same window.
        btnActualizar.Enabled = True
        MarqueeProgressBarControl1.Visible = False

        ' Any non-empty text counts as a failure, including a cancellation message when the form
        ' is still open.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' Success is reported only when every call in Seguridad_Inicio returned without
            ' throwing.
            AlertControl1.Show(Me, "OK", "Se termino el Proceso de la actualizacion de la BD con exito", "Ok", My.Resources.ok)
            ' Closes the window after a successful run. The worker is no longer busy at this
            ' point, so FormClosing does not prompt; after an error the window stays open.
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Goes through Me.Close so that FormClosing can still ask for confirmation, or block the
    ''' close, while an update is running.
    ''' </summary>
    Sub Salir()
        Me.Close()
    End Sub

End Class
