Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessEntities.General
Imports Mantenimientos.Win
Imports SoluPos.BusinessLogic.Estado_BL

''' <summary>
''' Form that upgrades the database schema in one of two passes, TABLAS or CAMPOS, chosen in
''' rgTipoActualizacion. The pass runs on BackgroundWorker1 so the window keeps repainting while the
''' marquee bar shows. Procesar_Fin reports the result when the worker completes.
''' </summary>
Public Class Actualizar_BD
    ''' <summary>
    ''' Carries the outcome of a run from the worker thread to Procesar_Fin. An empty value means
    ''' the run finished without an exception; otherwise it holds that exception's message.
    ''' Procesar_Inicio writes it on the worker thread, and Procesar_Fin reads it on the UI thread
    ''' only after the worker has completed.
    ''' </summary>
    Dim Msje_Error As String

    ''' <summary>
    ''' Guards every way of closing the form, including Salir, ESC and the success path in
    ''' Procesar_Fin, while an upgrade is running. When no run is active, the close goes ahead
    ''' without a prompt.
    ''' </summary>
    Private Sub Actualizar_BD_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' IsBusy is already False by the time RunWorkerCompleted fires. The Me.Close in
        ' Procesar_Fin therefore never reaches this prompt.
        If BackgroundWorker1.IsBusy = True Then
            ' YesNoCancel gives three answers, but only Yes lets the window close. Both No and
            ' Cancel keep it open.
            If MessageBox.Show("¿Desea Cancelar la Actualizacion de Base de Datos?", "Salir", _
                            MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' CancelAsync needs WorkerSupportsCancellation = True, which the designer sets;
                ' without it this line throws InvalidOperationException. It only raises
                ' CancellationPending and does not wait for the worker, so the window stays open
                ' until the pass ends and RunWorkerCompleted closes it.
                BackgroundWorker1.CancelAsync()
                ' Setting e.Cancel here, even on Yes, keeps the form alive so that
                ' RunWorkerCompleted can still run. Procesar_Inicio never reads
                ' CancellationPending, so every remaining call of the chosen pass still runs
                ' before that event fires. A second Yes on a later prompt only sets the same flag
                ' again.
                e.Cancel = True
            Else
                ' Keeps the window open so the running pass can finish and Procesar_Fin can report
                ' it.
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The bar button shows "[ESC]" but has no shortcut of its own. The ESC key reaches Salir
    ''' through cmdSalir instead.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Routing through Salir instead of calling Close here gives the bar button and ESC one
        ' shared exit path. Both therefore meet the FormClosing prompt while a run is active.
        Salir()
    End Sub

    ''' <summary>
    ''' ESC arrives here because cmdSalir is the form's CancelButton. The button sits off-screen at
    ''' x = -26 with TabStop off, so in practice only the key uses it.
    ''' </summary>
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        ' This takes the same route as btnSalir. Salir asks the form to close, and FormClosing
        ' alone decides whether that may happen while the worker is busy.
        Salir()
    End Sub

    ''' <summary>
    ''' Handles both the click and the F5 shortcut of btnActualizar.
    ''' </summary>
    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        ' All confirmation and locking happens inside Procesar. A click and the F5 shortcut
        ' therefore behave identically, including being ignored once Procesar has disabled the
        ' button for a run.
        Procesar()
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread. Nothing in Procesar_Inicio may update controls, because only
    ''' the UI thread may touch them.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Procesar_Inicio catches every exception itself and keeps only its message. Nothing
        ' escapes this handler, so from BackgroundWorker's point of view the work always completes
        ' normally.
        Procesar_Inicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised on the thread that called RunWorkerAsync, which is the UI
    ''' thread here. This is why Procesar_Fin can change controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' This runs before the cancellation check, so the user still sees the success or error
        ' alert even after asking to quit in the middle of a run.
        Procesar_Fin()
        ' CancellationPending is True only if the user answered Yes in FormClosing during this
        ' run, and it stays set until the next RunWorkerAsync. Example: the user cancels and the
        ' pass then fails. Procesar_Fin shows the error and leaves the form open, so this branch
        ' closes it. If the pass succeeded instead, Procesar_Fin has already called Close.
        ' IsDisposed lets this second Close be skipped when that first Close has already disposed
        ' the form.
        If BackgroundWorker1.CancellationPending AndAlso Not Me.IsDisposed Then
            ' This passes through FormClosing again, but IsBusy is already False by then, so no
            ' prompt appears and the form closes.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Minimising changes only the window state. The worker keeps running, and Procesar_Fin still
    ''' runs when the pass ends, even while the form is minimised.
    ''' </summary>
    Private Sub btnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMin.Click
        ' The form has FormBorderStyle None and so no caption buttons. This button is the only way
        ' to minimise it from inside the window.
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Load fires once, before the form is first shown, and hands straight off to ValidaUsuario.
    ''' </summary>
    Private Sub Actualizar_BD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ValidaUsuario()
    End Sub

    ''' <summary>
    ''' Any exception raised inside the Try is shown through AlertControl1 instead of being
    ''' rethrown. A failure here therefore does not stop the form from finishing its load.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            ' This uses the same support wording and problema image as the failure branch of
            ' Procesar_Fin. The exception's own message goes in the fourth argument, where
            ' Procesar_Fin passes Msje_Error.
            Me.AlertControl1.Show(Me, "Error", _
                                "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, _
                                My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation and, only on a positive answer, locks the inputs and starts the
    ''' background pass.
    ''' </summary>
    Public Sub Procesar()
        ' A new dialog object is created on every call, so a Tag or Respuesta left by an earlier
        ' confirmation cannot carry over into this one.
        Dim obj As New Mensaje_Confirmacion
        obj.Titulo = "Actualizar la Base de Datos"
        obj.Mensaje = "¿Esta seguro que desea Actualizar la Base de Datos?"
        ' ShowDialog blocks this method until the dialog closes. The checks below therefore read
        ' Tag and Respuesta as the dialog left them when it closed.
        obj.ShowDialog()
        ' The run starts only when the dialog sets Tag to "1" and Respuesta is True. Any other way
        ' of leaving the dialog leaves the form unchanged and starts nothing.
        If obj.Tag = "1" Then
            ' Tag is an Object, so the comparison above it is late-bound. If the dialog leaves Tag
            ' as Nothing, Nothing = "1" evaluates to False, because Nothing compares like an empty
            ' string. This line is then never reached and the form stays as it was.
            If obj.Respuesta Then
                ' RunWorkerAsync throws InvalidOperationException while the worker is busy.
                ' Disabling the button until Procesar_Fin keeps a second click or F5 from starting
                ' another run.
                Me.btnActualizar.Enabled = False
                ' The marquee has no percentage. It only signals that work is in progress, because
                ' the pass reports no progress of its own while it runs.
                Me.MarqueeProgressBarControl1.Visible = True
                ' Procesar_Inicio reads rgTipoActualizacion.EditValue on the worker thread.
                ' Disabling the group keeps the choice fixed for the whole run.
                Me.rgTipoActualizacion.Enabled = False
                ' Returns at once; the pass itself runs in DoWork.
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a pass without the confirmation dialog, using whatever rgTipoActualizacion holds at
    ''' that moment. Like Procesar, it throws InvalidOperationException if a run is already in
    ''' progress.
    ''' </summary>
    Public Sub Iniciar()
        ' Disabling the button here means a click or F5 cannot call RunWorkerAsync on the worker
        ' while this run is still going.
        Me.btnActualizar.Enabled = False
        ' Procesar_Fin hides the bar again. It runs after a pass started here just as after one
        ' started by Procesar, because both start the same worker.
        Me.MarqueeProgressBarControl1.Visible = True
        ' Unlike Procesar, this leaves rgTipoActualizacion enabled, so the choice is read from
        ' whatever the group holds when Procesar_Inicio reaches the Select Case. Procesar_Fin sets
        ' the group Enabled again either way.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Body of the background pass: the chosen list, then the ERPCONFIG insert, then the Estados
    ''' steps. Every exception ends up in Msje_Error, so the worker never faults and
    ''' RunWorkerCompleted's e.Error stays Nothing. Procesar_Fin checks Msje_Error instead.
    ''' </summary>
    Public Sub Procesar_Inicio()
        ' Cleared at the start of each run so that an error from an earlier run is not reported
        ' after a later run succeeds.
        Msje_Error = ""
        ' One Try covers the chosen list, the ERPCONFIG insert and every Estados step. Nothing
        ' records which steps finished. A retry after a failure therefore calls every step again
        ' from the top of the chosen list, including those that completed in the failed run.
        Try


            ' Only one of the two lists runs per pass; the other needs a separate run. With no
            ' item chosen, neither case matches, and only the steps after End Select run.
            Select Case Me.rgTipoActualizacion.EditValue
                ' EditValue is an Object, so each Case compares it late-bound against the string
                ' literal. A value of Nothing, or any text other than these two literals, matches
                ' neither Case and skips both lists.
                Case "TABLAS"
                    ' Calls run one after another in the order listed. The first one that throws
                    ' ends the pass, and every later call, including the Estados steps, is skipped
                    ' for this run. Calls already made are not undone here.
                    Actualizar_BD_BL.Tabla_Add_Auditoria_Estados()
                    ' Example of a failure: this call throws. Tabla_Add_Auditoria_Estados has
                    ' already run, and everything from Tabla_Add_Auditoria_Movimientos onward is
                    ' skipped, including the ERPCONFIG insert and Estados_27 to Estados_40.
                    ' Msje_Error then receives the exception message for Procesar_Fin.
                    Actualizar_BD_BL.Tabla_Add_Auditoria_Tabla()
                    Actualizar_BD_BL.Tabla_Add_Auditoria_Movimientos()
                    Actualizar_BD_BL.Tabla_Add_M_TipoIdentidad()
                    ' No object is created for these calls. Each step is invoked on the
                    ' Actualizar_BD_BL name itself, so no state set up in this form is passed to
                    ' it.
                    Actualizar_BD_BL.Tabla_Add_M_CuentaBanco()
                    Actualizar_BD_BL.Tabla_Add_Movimiento_CajaVenta_Cuotas()
                    Actualizar_BD_BL.Tabla_Add_Cabecera_Pedido_Caja()
                    Actualizar_BD_BL.Tabla_Add_Detalle_Pedido_Caja()
                    ' The ERP_ calls through Tabla_Add_ERP_Programa_Acceso run back to back. A
                    ' call inserted among them runs at exactly that position in every TABLAS pass,
                    ' after all the calls above it.
                    Actualizar_BD_BL.Tabla_Add_ERP_Acceso()
                    Actualizar_BD_BL.Tabla_Add_ERP_Acceso_Det()
                    Actualizar_BD_BL.Tabla_Add_ERP_Grupos()
                    Actualizar_BD_BL.Tabla_Add_ERP_Grupo_Usuario()
                    Actualizar_BD_BL.Tabla_Add_ERP_Programas()
                    Actualizar_BD_BL.Tabla_Add_ERP_Programa_Acceso()
                    Actualizar_BD_BL.Tabla_Add_Area_Trabajo()
                    Actualizar_BD_BL.Tabla_Add_M_Partidas()
                    Actualizar_BD_BL.Tabla_Add_M_Partidas_Contable()
                    Actualizar_BD_BL.Tabla_Add_Concepto_Contable()
                    Actualizar_BD_BL.Tabla_Add_Concepto_Contable_Plan_Cuenta()
                    Actualizar_BD_BL.Tabla_Add_Proyectos()
                    Actualizar_BD_BL.Tabla_Add_Documentos_Recepcion_Programacion()
                    Actualizar_BD_BL.Tabla_Add_M_Admision()
                    Actualizar_BD_BL.Tabla_Add_Imagenes()
                    Actualizar_BD_BL.Tabla_Add_M_Programas()
                    Actualizar_BD_BL.Tabla_Add_M_Programas_Cursos()
                    Actualizar_BD_BL.Tabla_Add_M_Sedes()
                    Actualizar_BD_BL.Tabla_Add_M_Sede_Ubicacion()
                    Actualizar_BD_BL.Tabla_Add_M_Feriados()
                    Actualizar_BD_BL.Tabla_Add_Voucher_Egreso_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_M_Marcas_Modelo()
                    Actualizar_BD_BL.Tabla_Add_M_Colores()
                    Actualizar_BD_BL.Tabla_Add_Afiliados()
                    Actualizar_BD_BL.Tabla_Add_Afiliados_Cliente()
                    Actualizar_BD_BL.Tabla_Add_Afiliados_Vehiculos()
                    Actualizar_BD_BL.Tabla_Add_M_CajaBanco()
                    Actualizar_BD_BL.Tabla_Add_Matricula_Curso()
                    ' Visual Basic resolves names without regard to case, but M_CUENTA_BANCO
                    ' differs from M_CuentaBanco by its underscores. This is therefore a separate
                    ' member from Tabla_Add_M_CuentaBanco, which runs earlier in this list.
                    Actualizar_BD_BL.Tabla_Add_M_CUENTA_BANCO()
                    Actualizar_BD_BL.Tabla_Add_M_Disenos()
                    Actualizar_BD_BL.Tabla_Add_Matricula_Curso_Precio()

                    ' Part of the same TABLAS pass. The blank line above does not start a separate
                    ' step, and a failure above still skips everything from here on.
                    Actualizar_BD_BL.Tabla_Add_M_Personas()
                    ' Position in the list is the only ordering rule. Every call from here runs
                    ' only after all calls of the first block have returned without throwing.
                    Actualizar_BD_BL.Tabla_Add_Empresas()
                    Actualizar_BD_BL.Tabla_Add_Almacenes()
                    Actualizar_BD_BL.Tabla_Add_Almacenes_Movimientos()
                    Actualizar_BD_BL.Tabla_Add_M_Tipo_Producto()
                    Actualizar_BD_BL.Tabla_Add_Productos()
                    Actualizar_BD_BL.Tabla_Add_Compras_Solicitud_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_Compras_Solicitud_Detalle()
                    Actualizar_BD_BL.Tabla_Add_Compras_Solicitud_Detalle_Distribucion()
                    Actualizar_BD_BL.Tabla_Add_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_Documentos_Recepcion_Detalle()
                    Actualizar_BD_BL.Tabla_Add_Presupuesto_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_Presupuesto_Detalle()
                    Actualizar_BD_BL.Tabla_Add_Cabecera_Documento_Caja_Historial()
                    Actualizar_BD_BL.Tabla_Add_Movimiento_Documento_Caja_Historial()
                    Actualizar_BD_BL.Tabla_Add_M_Ubicaciones()
                    Actualizar_BD_BL.Tabla_Add_Detalle_Cierre_Caja()
                    Actualizar_BD_BL.Tabla_Add_Detalle_Cierre_Caja_Cambio_Moneda()
                    Actualizar_BD_BL.Tabla_Add_COMERCIAL_PARAMETROS()
                    Actualizar_BD_BL.Tabla_Add_M_PRECIOS()
                    Actualizar_BD_BL.Tabla_Add_LISTA_PRECIOS_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_LISTA_PRECIOS_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_LISTA_PRECIOS_DETALLE_ITEM()
                    Actualizar_BD_BL.Tabla_Add_CLIENTES_CANAL_VENTA()
                    Actualizar_BD_BL.Tabla_Add_EMPRESA_USUARIOS()
                    Actualizar_BD_BL.Tabla_Add_ACUERDO_PROVEEDOR_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_ACUERDO_PROVEEDOR_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_APROBACION_GRUPO_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_APROBACION_GRUPO_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_APROBACION_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_APROBACION_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_INVENTARIOS_PARAMETROS()
                    Actualizar_BD_BL.Tabla_Add_BANDEJA_APROBACION_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_BANDEJA_APROBACION_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_ORDEN_DETALLE_CENTROCOSTO()
                    Actualizar_BD_BL.Tabla_Add_SYS_PARAMETROS_COMERCIAL()
                    Actualizar_BD_BL.Tabla_Add_ALMACENES_TOPES()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_SOLICITUD_DETALLE_CENTROCOSTO()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_ORDEN_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_ALMACENES_EMPRESAS()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_HISTORIAL_PRECIOS()
                    Actualizar_BD_BL.Tabla_Add_SEPARACIONES_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_PROFORMA_LUGAR_ENTREGA()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
                    Actualizar_BD_BL.Tabla_Add_ALMACENES_USUARIOS()
                    Actualizar_BD_BL.Tabla_Add_INVENTARIOS_MAQUINARIAS()
                    Actualizar_BD_BL.Tabla_Add_SEPARACIONES_DESPACHO()
                    Actualizar_BD_BL.Tabla_Add_COMERCIAL_DEPOSITOS_GARANTIAS_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_CONTRATOS()
                    Actualizar_BD_BL.Tabla_Add_erp_plantilla_consultas()
                    Actualizar_BD_BL.Tabla_Add_SEPARACIONES_DEVOLUCION()
                    Actualizar_BD_BL.Tabla_Add_ALMACENES_INVENTARIO_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_PARAMETROS()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_ORDEN_DETALLE_DISTRIBUCION()
                    ' M_AREA_TRABAJO_EMPRESA, Area_Trabajo and M_AREA_TRABAJO are spelled
                    ' differently, not just in case. Each is its own call, and each runs at its
                    ' own place in this list.
                    Actualizar_BD_BL.Tabla_Add_M_AREA_TRABAJO_EMPRESA()
                    Actualizar_BD_BL.Tabla_Add_TRANSFORMACIONES_KARDEX()
                    Actualizar_BD_BL.Tabla_Add_IMPRESORAS()
                    Actualizar_BD_BL.Tabla_Add_FIRMAS_IMAGENES()
                    Actualizar_BD_BL.Tabla_Add_ALMACENES_CATEGORIAS()
                    Actualizar_BD_BL.Tabla_Add_ALMACENES_MOVIMIENTOS_VALIDOS()
                    Actualizar_BD_BL.Tabla_Add_LIQUIDACION_CONSIGNACION_RIPLEY()
                    Actualizar_BD_BL.Tabla_Add_M_PERSONAS_LOCALES()
                    Actualizar_BD_BL.Tabla_Add_PRODUCTOS_FICHA_TECNICA()
                    Actualizar_BD_BL.Tabla_Add_PRODUCTOS_SKU_CLIENTE()
                    Actualizar_BD_BL.Tabla_Add_PEDIDO_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_APROBACION_GRUPO_CUENTACONTABLE()
                    Actualizar_BD_BL.Tabla_Add_ALERTAS_SMTP()
                    Actualizar_BD_BL.Tabla_Add_FAMILIA_GRUPOS()
                    Actualizar_BD_BL.Tabla_Add_Compras_Proforma_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_Almacenes_Saldos()
                    Actualizar_BD_BL.Tabla_Add_ERP_Usuario_Proyecto()
                    Actualizar_BD_BL.Tabla_Add_Libro_Contable_Cierre_Anio()
                    Actualizar_BD_BL.Tabla_Add_Libro_Contable_Automatico()
                    Actualizar_BD_BL.Tabla_Add_Cuenta_Automatica()
                    Actualizar_BD_BL.Tabla_Add_Plan_Contable_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_Plan_Contable_Empresa_Anio()
                    Actualizar_BD_BL.Tabla_Add_Plan_Contable()
                    Actualizar_BD_BL.Tabla_Add_Compras_Solicitud_Detalle_Proforma()
                    Actualizar_BD_BL.Tabla_Add_Compras_Proforma_Proveedor()
                    Actualizar_BD_BL.Tabla_Add_Compras_Proforma_Proveedor_Detalle()
                    Actualizar_BD_BL.Tabla_Add_Compras_Orden_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_CentroCosto_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_CentroCosto_Empresa()
                    Actualizar_BD_BL.Tabla_Add_CentroCosto()
                    Actualizar_BD_BL.Tabla_Add_CentroCosto_Destino_Contable()
                    Actualizar_BD_BL.Tabla_Add_Plan_Contable_Cuenta_Automatica()
                    Actualizar_BD_BL.Tabla_Add_M_CuentaBanco_Cuenta()
                    Actualizar_BD_BL.Tabla_Add_Sunat_Detracciones_Tipo_Bien_Servicio()
                    Actualizar_BD_BL.Tabla_Add_M_Personas_Cuenta_Banco()
                    Actualizar_BD_BL.Tabla_Add_Liquidaciones_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_Liquidaciones_Detalle()
                    Actualizar_BD_BL.Tabla_Add_Plantillas()
                    Actualizar_BD_BL.Tabla_Add_Financiamiento_Cabecera()
                    Actualizar_BD_BL.Tabla_Add_Financiamiento_Cuotas()
                    Actualizar_BD_BL.Tabla_Add_Financiamiento_Detalle()
                    Actualizar_BD_BL.Tabla_Add_Plan_Contable_TipoAnexo()
                    Actualizar_BD_BL.Tabla_Add_Plan_Contable_Anexo()
                    Actualizar_BD_BL.Tabla_Add_Sys_Menus()
                    Actualizar_BD_BL.Tabla_Add_IMPORTACIONES_CABECERA()
                    Actualizar_BD_BL.Tabla_Add_IMPORTACIONES_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_IMPORTACIONES_CONCEPTOS()
                    Actualizar_BD_BL.Tabla_Add_IMPORTACIONES_GASTOS()
                    Actualizar_BD_BL.Tabla_Add_IMPORTACIONES_COMPRAS()
                    Actualizar_BD_BL.Tabla_Add_FAMILIA_SUBLINEAS()
                    ' The underscore between AREA and TRABAJO makes this name differ from
                    ' Tabla_Add_Area_Trabajo. The two are separate calls, and this one comes much
                    ' later in the pass.
                    Actualizar_BD_BL.Tabla_Add_M_AREA_TRABAJO()
                    Actualizar_BD_BL.Tabla_Add_LETRAS_SITUACION()
                    Actualizar_BD_BL.Tabla_Add_LETRAS_SITUACION_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_SYS_INCIDENCIAS()
                    Actualizar_BD_BL.Tabla_Add_DETALLE_KARDEX_MOVIMIENTO()
                    Actualizar_BD_BL.Tabla_Add_DETALLE_KARDEX_FACTURACION()
                    Actualizar_BD_BL.Tabla_Add_PRODUCTOS_IMAGENES()
                    Actualizar_BD_BL.Tabla_Add_ALMACENES_PROYECTOS()
                    Actualizar_BD_BL.Tabla_Add_PRODUCTOS_RECETA_PRODUCCION()
                    Actualizar_BD_BL.Tabla_Add_TARJETA_TIPO()
                    Actualizar_BD_BL.Tabla_Add_PUNTOS_PARAMETROS()
                    Actualizar_BD_BL.Tabla_Add_ALMACENES_FRENTES()
                    Actualizar_BD_BL.Tabla_Add_criterios_exterior()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_ORDEN_CRITERIOS_EXTERIOR()
                    Actualizar_BD_BL.Tabla_Add_ADJUNTAR_TABLA()
                    Actualizar_BD_BL.Tabla_Add_ADJUNTAR_ARCHIVO()
                    Actualizar_BD_BL.Tabla_Add_COMPRAS_ORDEN_AVANCE()
                    Actualizar_BD_BL.Tabla_Add_PUNTOS_SALDO_INICIAL()
                    Actualizar_BD_BL.Tabla_Add_PUNTOS_SUCURSALES()
                    Actualizar_BD_BL.Tabla_Add_CABECERA_DOCUMENTO_DETALLE_DESCUENTO()
                    Actualizar_BD_BL.Tabla_Add_PROMOCION_CAMPANIA()
                    Actualizar_BD_BL.Tabla_Add_PROMOCION_LIQUIDACIONES()
                    Actualizar_BD_BL.Tabla_Add_PROMOCION_PROMOCION_LIQUIDACIONES_DETALLE()
                    Actualizar_BD_BL.Tabla_Add_PROMOCION_LIQUIDACIONES_MARCA()
                    Actualizar_BD_BL.Tabla_Add_PROMOCION_VALE_AUTOMATICO()
                    Actualizar_BD_BL.Tabla_Add_PROMOCION_VALE_AUTOMATICO_MARCA()
                    ' This is the last TABLAS step. A new TABLAS call appended after it runs after
                    ' every step above it and before the ERPCONFIG check and the Estados steps.
                    Actualizar_BD_BL.Tabla_Add_REPOSICIONES_LOCAL_MARCA()

                ' This list runs only when the choice is exactly CAMPOS. TABLAS never runs in the
                ' same pass, so the order of a TABLAS run and a CAMPOS run is up to the user, who
                ' starts each one separately.
                Case "CAMPOS"
                    ' Besides the Campo_Add calls, this list also holds Campo_Update, Funcion_Add
                    ' and Registro_Update calls. All of them run in the same pass and stop at the
                    ' first exception, just as in TABLAS.
                    Actualizar_BD_BL.Campo_Add_Igv_Adelantado_Cabecera_Documento_Caja()
                    ' Example of a failure: this second call throws.
                    ' Campo_Add_Igv_Adelantado_Cabecera_Documento_Caja has already run, every
                    ' later CAMPOS step and all Estados steps are skipped, and the form stays open
                    ' showing the message.
                    Actualizar_BD_BL.Campo_Add_Codigo_Transaccion_Cabecera_Documento_Caja()
                    Actualizar_BD_BL.Campo_Add_Flag_Ddelivery_Cabecera_Documento_Caja()
                    Actualizar_BD_BL.Campo_Add_Codigo_Ubicacion_M_Familia_Categorias()
                    Actualizar_BD_BL.Campo_Add_Codigo_Inventario_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_Codigo_Movimiento_Caja_Ref_Movimiento_Documento()
                    Actualizar_BD_BL.Campo_Add_Codigo_Transaccion_Ref_Cabecera_Documento_Caja()
                    ' This Funcion_Add step sits among the column steps. It runs after the seven
                    ' calls above it and before Campo_Add_Flag_Tarjeta_Debito_M_Forma_PagoVenta,
                    ' and a failure here ends the pass exactly as a Campo_Add failure would.
                    Actualizar_BD_BL.Funcion_Add_FormatNum()
                    Actualizar_BD_BL.Campo_Add_Flag_Tarjeta_Debito_M_Forma_PagoVenta()
                    Actualizar_BD_BL.Campo_Add_Flag_Tarjeta_Credito_M_Forma_PagoVenta()
                    Actualizar_BD_BL.Campo_Add_Cheque_Dias_M_Forma_PagoVenta()
                    Actualizar_BD_BL.Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja()
                    Actualizar_BD_BL.Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja_Historial()
                    Actualizar_BD_BL.Campo_Add_EMail_Sys_Usuarios()
                    Actualizar_BD_BL.Campo_Add_Codigo_Sucursal_M_Sede_Central()
                    ' Campo_add_flag_venta_personal_m_formapago, further down, has a different
                    ' spelling from this member, not just a different case. It is therefore a
                    ' separate call that runs later in the same pass.
                    Actualizar_BD_BL.Campo_Add_Flag_Venta_Personal_M_Forma_PagoVenta()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Codigo_Moneda_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_IdProyecto_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Flag_Fondo_Garantia_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Codigo_Proyecto_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Partida_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Codigo_Concepto_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Flag_Utilizar_Partida_M_Parametros()
                    Actualizar_BD_BL.Campo_Add_Codigo_Recepcion_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Porc_Renta_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Codigo_Programacion_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Flag_Rechazado_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Obs_Rechazado_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Flag_Enviado_Documentos_Recepcion_Programacion()
                    Actualizar_BD_BL.Campo_Add_Codigo_Concepto_Detalle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_Partida_Detalle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_Id_Color_M_Estados()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Estados()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Documentos_Recepcion_Programacion()
                    Actualizar_BD_BL.Campo_Add_Obs_Procesado_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Obs_Aprobado_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Secuencia_Proyecto_Documentos_Recepcion_Programacion()
                    Actualizar_BD_BL.Campo_Add_Neto_Pagar_Soles_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Neto_Pagar_Dolares_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Neto_Pagar_Soles_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Neto_Pagar_Dolares_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Numeracion_Proyecto_Documentos_Recepcion_Programacion()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Chequera()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Detalle_Chequera()
                    Actualizar_BD_BL.Campo_Add_Responsable_Proyecto_Proyectos()
                    Actualizar_BD_BL.Campo_Add_Aprueba_Programacion_Pagos_Proyectos()
                    Actualizar_BD_BL.Campo_Add_Entrega_Programacion_Pagos_Proyectos()
                    Actualizar_BD_BL.Campo_Add_Recibe_Programacion_Pagos_Proyectos()
                    Actualizar_BD_BL.Campo_Add_Fecha_Inicio_Proyectos()
                    ' This Campo_Update step runs between two Campo_Add steps. Moving it changes
                    ' which column steps have already run when it is reached.
                    Actualizar_BD_BL.Campo_Update_Codigo_Auxiliar_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Flag_OPago_Documentos()
                    Actualizar_BD_BL.Campo_Add_Codigo_Documento_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Documento_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Adelanto_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Transferencia_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Codigo_Banco_Ref_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Cuenta_Banco_Ref_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_TipoIdentidad()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Admision()
                    Actualizar_BD_BL.Campo_Add_Codigo_Alumno_M_Admision()
                    Actualizar_BD_BL.Campo_Add_Codigo_Voucher_Egreso_Detalle_Chequera()
                    Actualizar_BD_BL.Campo_Add_IdProyecto_Detalle_Chequera()
                    Actualizar_BD_BL.Campo_Add_Glosa_Documentos_Recepcion_Programacion()
                    Actualizar_BD_BL.Campo_Add_Obs_Aprobado_Documentos_Recepcion_Programacion()
                    Actualizar_BD_BL.Campo_Add_Obs_ReEnviado_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Flag_Obra_M_Partidas()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Partidas()
                    Actualizar_BD_BL.Campo_Add_Glosa_Voucher_Egreso_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Nextel_M_Auxiliares()
                    Actualizar_BD_BL.Campo_Add_Representante_Legal_M_Auxiliares()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Movimiento_Provision()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Matricula_Curso()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_Matricula_Curso()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Sys_Usuarios()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Erp_Grupos()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Erp_Programas()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Erp_Acceso()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Empresas()
                    Actualizar_BD_BL.Campo_Add_Flag_Utilizar_Cuenta_M_Parametros()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Parametros()
                    Actualizar_BD_BL.Campo_Add_Flag_Dscto_Precio_Cabecera_Documento_Caja()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Documento_Separacion()
                    Actualizar_BD_BL.Campo_Add_Codigo_Documento_Movimiento_Documento_Separacion()
                    Actualizar_BD_BL.Campo_Add_Documento_Movimiento_Documento_Separacion()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Proforma_Cabecera()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Proforma_Proveedor()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Documento_Caja()
                    ' Campo_add_puerto_impresion_m_cuentabanco, much later in this list, is a
                    ' different member from this Campo_Update step, because M_Cuenta_Banco and
                    ' m_cuentabanco differ by an underscore.
                    Actualizar_BD_BL.Campo_Update_Puerto_Impresion_M_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Productos()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Detalle_chequera()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Detalle_chequera()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Detalle_chequera_Item()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Detalle_chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Area_Trabajo()
                    Actualizar_BD_BL.Campo_Add_Codigo_Moneda_Movimiento_Provision()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Detalle_Kardex()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Detalle_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Kardex()
                    ' The Registro_Update_M_Ubicacion_Geografica steps carry numeric suffixes.
                    ' Here _1 and _2 run back to back, while _3 and _4 come later, after
                    ' Campo_Update_Programa_Erp_Programas and the Cabecera_Kardex steps.
                    Actualizar_BD_BL.Registro_Update_M_Ubicacion_Geografica_1()
                    Actualizar_BD_BL.Registro_Update_M_Ubicacion_Geografica_2()
                    Actualizar_BD_BL.Campo_Add_Flag_Cancelado_Detraccion_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Documentos()
                    Actualizar_BD_BL.Campo_Add_Cantidad_Atendida_Orden_Compra_Detallle_Kardex()
                    Actualizar_BD_BL.Campo_Add_DTC_Detallle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Movimiento_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Movimiento_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Movimiento_Cuenta_Banco_Detalle()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco_Detalle()
                    Actualizar_BD_BL.Campo_Add_Codigo_Concepto_Movimiento_Cuenta_Banco_Detalle()
                    Actualizar_BD_BL.Campo_Add_Partida_Movimiento_Cuenta_Banco_Detalle()
                    Actualizar_BD_BL.Campo_Add_IdProyecto_Movimiento_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Transferencia_Banco()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Transferencia_Banco()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Transferencia_Banco()
                    Actualizar_BD_BL.Campo_Add_Cantidad_Atendida_Requerimiento_Detallle_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdRequerimiento_Detallle_Kardex()
                    ' This is another update step placed between Campo_Add calls. Like every other
                    ' step in the list, it runs only if all calls above it returned normally.
                    Actualizar_BD_BL.Campo_Update_Programa_Erp_Programas()
                    Actualizar_BD_BL.Campo_Add_Flag_Recepcionado_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_Obs_Recepcionado_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_Obs_Recepcionado_Cabecera_Kardex()
                    ' Steps _3 and _4 follow _1 and _2 from earlier in this list, so all four
                    ' Ubicacion_Geografica steps run in suffix order within a single CAMPOS run.
                    Actualizar_BD_BL.Registro_Update_M_Ubicacion_Geografica_3()
                    Actualizar_BD_BL.Registro_Update_M_Ubicacion_Geografica_4()
                    Actualizar_BD_BL.Campo_Add_Codigo_Producto_Productos()
                    Actualizar_BD_BL.Campo_Add_Obs_Aprobado_Compras_Solicitud_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Flag_Rechazado_Compras_Solicitud_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Obs_Rechazado_Compras_Solicitud_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Flag_Recepcionado_Compras_Solicitud_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Obs_Recepcionado_Compras_Solicitud_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Obs_ReEnviado_Compras_Solicitud_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Compras_Solicitud_Cabecera()
                    Actualizar_BD_BL.Campo_Add_cantidad_proforma_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_Cantidad_Atendida_Compras_Solicitud_Detalle()
                    Actualizar_BD_BL.Campo_Add_IdKardex_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdAlmacen_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdMovimiento_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdMovimiento_Detalle_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdOrden_Detalle_Kardex()
                    Actualizar_BD_BL.Campo_Add_Partida_Detalle_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdKardex_Detalle_Kardex()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_CajaBanco()
                    Actualizar_BD_BL.Campo_Add_Flag_NoIGV_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Proyectos()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Proyectos()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_Proyectos()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Productos()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Marcas()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Familia_Categorias()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Familia_Lineas()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Familia_SubLineas()
                    Actualizar_BD_BL.Campo_Add_Abreviado_M_Familia_Categorias()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Forma_PagoVenta()
                    Actualizar_BD_BL.Campo_Add_Codigo_Movimiento_Caja_Movimiento_Documento_Separacion()
                    Actualizar_BD_BL.Campo_Add_Codigo_Movimiento_Sep_Cabecera_Documento_Caja()
                    ' Campo_add_flag_venta_credito_cabecera_documento, later in the list, names
                    ' Cabecera_Documento without _Caja. It is therefore a different member from
                    ' this one.
                    Actualizar_BD_BL.Campo_Add_Flag_Venta_Credito_Cabecera_Documento_Caja()
                    Actualizar_BD_BL.Campo_Add_Actualizacion_Sys_Credencial()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdTransaccion_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdTransaccion_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_IdTransaccion_Movimiento_Documento()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Movimiento_Documento()
                    Actualizar_BD_BL.Campo_Add_Anio_Afiliado_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_Mes_Afiliado_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_Placa_Afiliado_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_IdAlmacen_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_IdTransaccion_Origen_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_Flag_Detraccion_M_Partidas()
                    Actualizar_BD_BL.Campo_Add_Centro_Costo_Proyectos()
                    Actualizar_BD_BL.Campo_Add_Codigo_Equivalente_M_Partidas()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_IdProvision_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_IdProsision_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_IdProvision_Ref_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_IdProvision_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_IdProvision_Movimiento_Provision()
                    Actualizar_BD_BL.Campo_Add_IdProvision_Detalle_chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Cabecera_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Cabecera_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Cabecera_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdCompensacion_Cabecera_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Detalle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Detalle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdCompensacion_Detalle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdProvision_Detalle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdTransaccion_Detalle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdCompensacion_Movimiento_Provision()
                    Actualizar_BD_BL.Campo_Add_IdCompensacion_Movimiento_Documento()
                    Actualizar_BD_BL.Campo_Add_Codigo_Concepto_Detalle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_Partida_Detalle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdProyecto_Cabecera_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_DTC_Detallle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdCompensacion_Detalle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Cabecera_Chequera()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Detalle_Chequera()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Detalle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_Codigo_Banco_Detallle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_Cuenta_Banco_Detallle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_Secuencia_Detallle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_Cheque_Detallle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_Nombre_Comercial_M_Personas()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Detalle_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Detalle_Voucher()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Detalle_Voucher()
                    Actualizar_BD_BL.Campo_Add_Codigo_Concepto_Detalle_Voucher()
                    Actualizar_BD_BL.Campo_Add_Partida_Detalle_Voucher()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_Area_Trabajo()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_Libro_Contable()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Libro_Contable()
                    Actualizar_BD_BL.Campo_Add_Codigo_Moneda_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdProyecto_Detalle_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdProvision_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Flag_Predeterminado_Cabecera_Chequera()
                    Actualizar_BD_BL.Campo_Add_Flag_Elige_Proyecto_Sys_Usuarios()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Cabecera_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdCompensacion_Cabecera_Voucher()
                    ' This Registro_Update step sits between the compensation and voucher steps.
                    ' It runs after Campo_Add_IdCompensacion_Cabecera_Voucher and before
                    ' Campo_Add_IdVoucher_Detalle_Chequera.
                    Actualizar_BD_BL.Registro_Update_M_Parametros_1()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Detalle_Chequera()
                    Actualizar_BD_BL.Campo_Add_Codigo_Banco_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_Cuenta_Banco_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_Secuencia_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_Cheque_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_Cheque_Item_Detallle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Libro_Contable_Automatico()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_Libro_Contable_Automatico()
                    ' This second Funcion_Add step of the list runs after the
                    ' Libro_Contable_Automatico steps and before the Compras_Proforma_Cabecera
                    ' steps.
                    Actualizar_BD_BL.Funcion_Add_Obtiene_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Fecha_Compras_Proforma_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Glosa_Compras_Proforma_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Cantidad_Proforma_Compras_Solicitud_Detalle_Proforma()
                    Actualizar_BD_BL.Campo_Add_Cantidad_Proforma_Solicitud_Compras_Solicitud_Detalle_Proforma()
                    Actualizar_BD_BL.Campo_Add_Cantidad_Aprobada_Compras_Proforma_Proveedor_Detalle()
                    Actualizar_BD_BL.Campo_Add_Obs_Compras_Proforma_Proveedor_Detalle()
                    ' This is the last Campo_Update step in the list. It runs between the
                    ' Compras_Proforma_Proveedor_Detalle column steps and the ICE steps.
                    Actualizar_BD_BL.Campo_Update_Fecha_Entrega_Compras_Proforma_Proveedor_Detalle()
                    Actualizar_BD_BL.Campo_Add_ICE_Soles_Detallle_Provision()
                    Actualizar_BD_BL.Campo_Add_ICE_Dolares_Detallle_Provision()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Cuenta_Automatica()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdKardex_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdTransaccion_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdTransaccion_Cabecera_Kardex()
                    Actualizar_BD_BL.Campo_Add_Cuenta_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_Partida_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_Codigo_Concepto_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_Numero_Establecimiento_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_Numero_Punto_Emision_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdVendedor_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdProyecto_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_Autorizacion_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Plan_Contable_Cuenta_Automatica()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_Plan_Contable_Cuenta_Automatica()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_M_CuentaBanco()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_M_CuentaBanco_Cuenta()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_CuentaBanco_Cuenta()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_M_Partidas_Contable()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_M_Partidas_Contable()
                    Actualizar_BD_BL.Campo_Add_Movimiento_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Movimiento_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_Codigo_Detraccion_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Codigo_Detraccion_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Codigo_Transferencia_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Transferencia_Banco()
                    Actualizar_BD_BL.Campo_Add_Flag_Pago_Masivo_M_CuentaBanco()
                    Actualizar_BD_BL.Campo_Add_Flag_Detraccion_M_Personas_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Movimiento_Provision()
                    Actualizar_BD_BL.Campo_Add_IdProyecto_Liquidaciones_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Importe_Liquidaciones_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Cuenta_Liquidaciones_Detalle()
                    Actualizar_BD_BL.Campo_Add_Partida_Liquidaciones_Detalle()
                    Actualizar_BD_BL.Campo_Add_Codigo_Concepto_Liquidaciones_Detalle()
                    Actualizar_BD_BL.Campo_Add_Analitico_Contable_Liquidaciones_Detalle()
                    Actualizar_BD_BL.Campo_Add_DTC_Liquidaciones_Detalle()
                    Actualizar_BD_BL.Campo_Add_IdLiquidacion_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdLiquidacion_Movimiento_Provision()
                    Actualizar_BD_BL.Campo_Add_IdLiquidacion_Detalle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Liquidaciones_Cabecera()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Liquidaciones_Cabecera()
                    Actualizar_BD_BL.Campo_Add_GLosa_Detalle_Documento()
                    Actualizar_BD_BL.Campo_Add_Flag_Afecta_Inventario_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_IdAlmacen_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_Flag_Igv_Diferido_Cabecera_Documento()
                    Actualizar_BD_BL.Campo_Add_Tipo_Cuenta_M_Personas_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_IdPlantilla_M_CajaBanco()
                    Actualizar_BD_BL.Campo_Add_Secuencia_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Cheque_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Flag_Agente_Retencion_Empresas()
                    Actualizar_BD_BL.Campo_Add_Flag_Fondo_Garantia_Detalle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdFinanciamiento_Cabecera_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdFinanciamiento_Movimiento_Provision()
                    Actualizar_BD_BL.Campo_Add_IdFinanciamiento_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_Anexo_Obligatorio_Plan_Contable()
                    Actualizar_BD_BL.Campo_Add_Flag_Migrado_Plan_Contable()
                    Actualizar_BD_BL.Campo_Add_IdTipoAnexo_Plan_Contable()
                    Actualizar_BD_BL.Campo_Add_IdAnexo_Detalle_Voucher()
                    Actualizar_BD_BL.Campo_Add_IdAnexo_Detalle_Provision()
                    Actualizar_BD_BL.Campo_Add_Flag_NoExtorno_Libro_Contable()
                    Actualizar_BD_BL.Campo_Add_Responsable_Voucher_Egresos_Empresas()
                    Actualizar_BD_BL.Campo_Add_Revisa_Voucher_Egresos_Empresas()
                    Actualizar_BD_BL.Campo_Add_Aprueba_Voucher_Egresos_Empresas()
                    Actualizar_BD_BL.Campo_Add_Redondeo_Soles_Detallle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_Redondeo_Dolares_Detallle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdAnexo_Movimiento_Cuenta_Banco_Detalle()
                    Actualizar_BD_BL.Campo_Add_IdAnexo_Detalle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdAnexo_Financiamiento_Detalle()
                    Actualizar_BD_BL.Campo_Add_Redondeo_Soles_Detallle_Provision()
                    Actualizar_BD_BL.Campo_Add_Redondeo_Dolares_Detallle_Provision()
                    Actualizar_BD_BL.Campo_Add_IdTransaccion_Detalle_Chequera_Item()
                    Actualizar_BD_BL.Campo_Add_IdLiquidacion_Movimiento_Documento()
                    Actualizar_BD_BL.Campo_Add_IdFinanciamiento_Movimiento_Documento()
                    Actualizar_BD_BL.Campo_Add_Secuencia_Movimiento_Documento()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Movimiento_Documento()
                    Actualizar_BD_BL.Campo_Add_Centro_Costo_Documentos_Recepcion_Cabecera()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Detalle_Caja_Banco()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Detalle_Caja_Banco()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Detalle_Caja_Banco()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Detalle_Caja_Banco()
                    Actualizar_BD_BL.Campo_Add_IdAuditoria_Detalle_Caja_Banco()
                    Actualizar_BD_BL.Campo_Add_IdEmpresa_Detalle_Caja_Banco_Item()
                    Actualizar_BD_BL.Campo_Add_IdPersona_Detalle_Caja_Banco_Item()
                    Actualizar_BD_BL.Campo_Add_Tipo_Persona_Detalle_Caja_Banco_Item()
                    Actualizar_BD_BL.Campo_Add_Codigo_Concepto_Detalle_Caja_Banco_Item()
                    Actualizar_BD_BL.Campo_Add_Partida_Detalle_Caja_Banco_Item()
                    Actualizar_BD_BL.Campo_Add_IdProyecto_Detalle_Caja_Banco()
                    Actualizar_BD_BL.Campo_Add_IdAnexo_Detalle_Caja_Banco_Item()
                    Actualizar_BD_BL.Campo_Add_IdLiquidacion_Movimiento_Cuenta_Banco()
                    Actualizar_BD_BL.Campo_Add_Ingreso_Liquidaciones_Detalle()
                    Actualizar_BD_BL.Campo_Add_IdAnexo_Liquidaciones_Detalle()
                    Actualizar_BD_BL.Campo_Add_Tope_Detraccion_Sunat_Detracciones_Tipo_Bien_Servicio()
                    Actualizar_BD_BL.Campo_Add_Codigo_Estado_CentroCosto_Destino_Contable()
                    Actualizar_BD_BL.Campo_Add_IdAnexo_Detallle_Compensaciones()
                    Actualizar_BD_BL.Campo_Add_IdVoucher_Anulado_Cabecera_Provision()
                    Actualizar_BD_BL.Campo_Add_comprador_Familia_categorias()
                    Actualizar_BD_BL.Campo_Add_comprador_Familia_lineas()
                    Actualizar_BD_BL.Campo_Add_comprador_Familia_sublineas()
                    Actualizar_BD_BL.Campo_Add_iddistribucion_cabecera_documento()
                    Actualizar_BD_BL.Campo_Add_idsolicitud_detalle_kardex()
                    Actualizar_BD_BL.Campo_Add_codigo_moneda_compras_solicitud_cabecera()
                    Actualizar_BD_BL.Campo_Add_usuario_creacion_compras_solicitud_cabecera()
                    Actualizar_BD_BL.Campo_Add_usuario_aprobacion_compras_solicitud_cabecera()
                    Actualizar_BD_BL.Campo_Add_numero_solicitud_compras_solicitud_cabecera()
                    Actualizar_BD_BL.Campo_Add_tipo_cambio_compras_solicitud_cabecera()
                    Actualizar_BD_BL.Campo_Add_titulo_uso_compras_solicitud_cabecera()
                    Actualizar_BD_BL.Campo_Add_area_trabajo_compras_solicitud_cabecera()
                    Actualizar_BD_BL.Campo_Add_importe_total_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_idalmacen_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_centro_costo_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_fecha_entrega_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_codigo_estado_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_idalmacen_orden_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_deadline_compras_proforma_cabecera()
                    Actualizar_BD_BL.Campo_Add_lugar_entrega_compras_proforma_cabecera()
                    Actualizar_BD_BL.Campo_Add_codigo_forpag_m_personas()
                    Actualizar_BD_BL.Campo_Add_idsolidictud_compras_proforma_proveedor_detalle()
                    Actualizar_BD_BL.Campo_Add_ciudad_m_personas_contacto()
                    Actualizar_BD_BL.Campo_Add_cantidad_atendida_solicitud_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_cantidad_proforma_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_Add_idmaquinaria_cabecera_kardex()
                    Actualizar_BD_BL.Campo_Add_iddistribucion_cabecera_kardex()
                    Actualizar_BD_BL.Campo_Add_codigo_referencia_productos()
                    Actualizar_BD_BL.Campo_Add_flag_planificacion_productos()
                    Actualizar_BD_BL.Campo_Add_idkardex_origen_cabecera_kardex()
                    Actualizar_BD_BL.Campo_Add_flag_permitir_compra_almacenes_movimientos()
                    ' The lower-case add is only a spelling. Visual Basic matches names without
                    ' regard to case, so these are ordinary Actualizar_BD_BL calls like the
                    ' Campo_Add ones above.
                    Actualizar_BD_BL.Campo_add_codigo_botella_productos()
                    Actualizar_BD_BL.Campo_add_codigo_caja_productos()
                    Actualizar_BD_BL.Campo_add_flag_retornable_productos()
                    Actualizar_BD_BL.Campo_add_factor_productos()
                    Actualizar_BD_BL.Campo_add_centro_costo_m_sucursales()
                    Actualizar_BD_BL.Campo_add_idsucursal_m_personas()
                    Actualizar_BD_BL.Campo_add_flag_comparativo_compras_orden_cabecera()
                    Actualizar_BD_BL.Campo_add_idpersona_clientes_vendedores()
                    Actualizar_BD_BL.Campo_add_direccion_entrega_m_personas()
                    Actualizar_BD_BL.Campo_add_iddistribucion_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_flag_retencion_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_documento_referencia_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_secuencia_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_add_usuario_aprobacion_acuerdo_proveedor_cabecera()
                    Actualizar_BD_BL.Campo_add_idempresa_m_transportistas()
                    Actualizar_BD_BL.Campo_add_idlista_m_personas_clientes_canal_venta()
                    Actualizar_BD_BL.Campo_add_idprecio_m_personas_clientes_canal_venta()
                    Actualizar_BD_BL.Campo_add_iddepartamento_m_personas_distribucion()
                    Actualizar_BD_BL.Campo_add_latitud_m_personas_distribucion()
                    Actualizar_BD_BL.Campo_add_longitud_m_personas_distribucion()
                    Actualizar_BD_BL.Campo_add_partida_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_add_partida_compras_solicitud_detalle_proforma()
                    Actualizar_BD_BL.Campo_add_partida_compras_proforma_comparativo_detalle()
                    Actualizar_BD_BL.Campo_add_partida_compras_proforma_proveedor_detalle()
                    Actualizar_BD_BL.Campo_add_partida_compras_orden_detalle()
                    Actualizar_BD_BL.Campo_add_flag_precio_editable_lista_precios_cabecera()
                    Actualizar_BD_BL.Campo_add_flag_descuento_editable_lista_precios_cabecera()
                    Actualizar_BD_BL.Campo_add_flag_nc_otro_pos_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_gift_card_otro_pos_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_gift_fecha_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_nc_saldo_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_nc_documento_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_nc_fecha_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_nc_origen_movimiento_documento()
                    ' This name lacks the _Caja suffix, so it is a different member from
                    ' Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja near the top of the list.
                    Actualizar_BD_BL.Campo_add_tarjeta_cuotas_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_idtransaccion_referencia_cabecera_documento()
                    Actualizar_BD_BL.Campo_add_flag_venta_credito_cabecera_documento()
                    Actualizar_BD_BL.Campo_add_flag_adelanto_cabecera_documento()
                    Actualizar_BD_BL.Campo_add_precio_unitario_real_detalle_documento()
                    Actualizar_BD_BL.Campo_add_porc_descuento_real_detalle_documento()
                    Actualizar_BD_BL.Campo_add_glosa_descuento_detalle_documento()
                    Actualizar_BD_BL.Campo_add_idtransportista_cabecera_kardex()
                    Actualizar_BD_BL.Campo_add_importe_transporte_cabecera_documento()
                    Actualizar_BD_BL.Campo_add_codigo_gift_cabecera_documento()
                    Actualizar_BD_BL.Campo_add_idmaquinaria_detalle_kardex()
                    Actualizar_BD_BL.Campo_add_caja_inventarios_orden_distribucion_cabecera()
                    Actualizar_BD_BL.Campo_add_total_efectivo_inventarios_orden_distribucion_cabecera()
                    Actualizar_BD_BL.Campo_add_total_noefectivo_inventarios_orden_distribucion_cabecera()
                    Actualizar_BD_BL.Campo_add_por_rendir_inventarios_orden_distribucion_cabecera()
                    Actualizar_BD_BL.Campo_add_idmovimiento_inventarios_orden_distribucion_cabecera()
                    Actualizar_BD_BL.Campo_add_fecha_liquidacion_inventarios_orden_distribucion_cabecera()
                    Actualizar_BD_BL.Campo_add_codigo_banco_inventarios_orden_distribucion_cabecera()
                    Actualizar_BD_BL.Campo_add_cuenta_banco_inventarios_orden_distribucion_cabecera()
                    Actualizar_BD_BL.Campo_add_idalmacen_destino_cabecera_kardex()
                    Actualizar_BD_BL.Campo_add_idkardex_destino_cabecera_kardex()
                    Actualizar_BD_BL.Campo_add_flag_itinerante_almacenes_movimientos()
                    Actualizar_BD_BL.Campo_add_idbandeja_compras_orden_cabecera()
                    Actualizar_BD_BL.Campo_add_flag_notaventa_documentos()
                    ' m_formapago is spelled differently from M_Forma_PagoVenta, so this is a
                    ' separate member from the Forma_PagoVenta step of the same flag earlier in
                    ' the pass.
                    Actualizar_BD_BL.Campo_add_flag_venta_personal_m_formapago()
                    Actualizar_BD_BL.Campo_add_flag_gift_card_m_formapago()
                    Actualizar_BD_BL.Campo_add_flag_vale_m_formapago()
                    Actualizar_BD_BL.Campo_add_idplantilla_documentos_series()
                    Actualizar_BD_BL.Campo_add_flag_predeterminado_documentos_series()
                    Actualizar_BD_BL.Campo_add_cuenta_banco_documentos_series()
                    Actualizar_BD_BL.Campo_add_codigo_banco_documentos_series()
                    Actualizar_BD_BL.Campo_add_operacion_banco_movimiento_cuenta_banco()
                    Actualizar_BD_BL.Campo_add_anticipo_regularizacion_movimiento_cuenta_banco()
                    Actualizar_BD_BL.Campo_add_gift_saldo_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_serie_impresora_m_cuentabanco()
                    Actualizar_BD_BL.Campo_add_serie_documento_m_cuentabanco()
                    Actualizar_BD_BL.Campo_add_numero_actual_m_cuentabanco()
                    Actualizar_BD_BL.Campo_add_puerto_impresion_m_cuentabanco()
                    Actualizar_BD_BL.Campo_add_flag_touch_panel_m_cuentabanco()
                    Actualizar_BD_BL.Campo_add_idsucursal_m_cuentabanco()
                    Actualizar_BD_BL.Campo_add_flag_pos_m_cuentabanco()
                    Actualizar_BD_BL.Campo_add_flag_ticket_m_cuentabanco()
                    Actualizar_BD_BL.Campo_add_flag_tiene_pos_SYS_PARAMETROS_COMERCIAL()
                    Actualizar_BD_BL.Campo_add_flag_tiene_ticket_SYS_PARAMETROS_COMERCIAL()
                    Actualizar_BD_BL.Campo_add_flag_numerador_caja_SYS_PARAMETROS_COMERCIAL()
                    Actualizar_BD_BL.Campo_add_idsucursal_documentos_series()
                    Actualizar_BD_BL.Campo_add_flag_cheque_m_formapago()
                    Actualizar_BD_BL.Campo_add_nc_saldo_movimiento_documento()
                    Actualizar_BD_BL.Campo_add_idvoucher_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
                    Actualizar_BD_BL.Campo_add_idvoucher_liquidacion_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
                    Actualizar_BD_BL.Campo_add_importe_anticipo_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
                    Actualizar_BD_BL.Campo_add_idobra_cabecera_kardex()
                    Actualizar_BD_BL.Campo_add_flag_maquinaria_productos()
                    Actualizar_BD_BL.Campo_add_idmaquinaria_requerimiento_kardex_detalle()
                    Actualizar_BD_BL.Campo_add_idproyecto_compras_orden_cabecera()
                    Actualizar_BD_BL.Campo_add_flag_complementario_compras_orden_detalle()
                    Actualizar_BD_BL.Campo_add_idmovimiento_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
                    Actualizar_BD_BL.Campo_add_cuenta_banco_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
                    Actualizar_BD_BL.Campo_add_codigo_banco_cheques_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
                    Actualizar_BD_BL.Campo_add_flag_transferido_cheques_recibidos()
                    Actualizar_BD_BL.Campo_add_codigo_banco_cheques_recibidos()
                    Actualizar_BD_BL.Campo_add_cuenta_banco_cheques_recibidos()
                    Actualizar_BD_BL.Campo_add_flag_consignacion_cabecera_kardex()
                    Actualizar_BD_BL.Campo_add_flag_consignacion_ALMACENES_MOVIMIENTOS()
                    Actualizar_BD_BL.Campo_add_porc_descuento_detalle_kardex()
                    Actualizar_BD_BL.Campo_add_importe_subtotal_detalle_kardex()
                    Actualizar_BD_BL.Campo_add_importe_impuesto_detalle_kardex()
                    Actualizar_BD_BL.Campo_add_importe_total_detalle_kardex()
                    Actualizar_BD_BL.Campo_add_flag_inafecto_detalle_kardex()
                    Actualizar_BD_BL.Campo_add_flag_consignacion_cabecera_documento()
                    Actualizar_BD_BL.Campo_add_mes_gasto_compras_orden_cabecera()
                    Actualizar_BD_BL.Campo_add_cuenta_compras_orden_detalle()
                    Actualizar_BD_BL.Campo_add_flag_efectivo_m_formapago()
                    Actualizar_BD_BL.Campo_add_tecla_tajo_m_formapago()
                    Actualizar_BD_BL.Campo_add_flag_notacredito_m_formapago()
                    Actualizar_BD_BL.Campo_add_flag_pagocredito_m_formapago()
                    Actualizar_BD_BL.Campo_add_flag_canje_m_formapago()
                    ' These two differ from the Flag_Tarjeta_Debito and Flag_Tarjeta_Credito steps
                    ' near the top of the list by their table spelling, so all four calls run.
                    Actualizar_BD_BL.Campo_add_flag_tarjeta_debito_m_formapago()
                    Actualizar_BD_BL.Campo_add_flag_tarjeta_credito_m_formapago()
                    Actualizar_BD_BL.Campo_add_idguia_detalle_kardex()
                    Actualizar_BD_BL.Campo_add_flag_ppto_compras_orden_cabecera()
                    Actualizar_BD_BL.Campo_add_usuario_aprobador_ppto_orden_cabecera()
                    Actualizar_BD_BL.Campo_add_flag_venta_guia_comercial_parametros()
                    Actualizar_BD_BL.Campo_add_cuenta_compras_solicitud_detalle()
                    Actualizar_BD_BL.Campo_add_constancia_inscripcion_m_transportistas()
                    Actualizar_BD_BL.Campo_add_glosa_detalle_detalle_kardex()
                    ' From here on the calls drop their parentheses. Visual Basic allows this for
                    ' a call without arguments, so they behave like the ones above.
                    Actualizar_BD_BL.Campo_add_usuario_comprador_familia_categorias
                    Actualizar_BD_BL.Campo_add_usuario_comprador_familia_lineas
                    Actualizar_BD_BL.Campo_add_usuario_comprador_familia_sublineas
                    Actualizar_BD_BL.Campo_add_codigo_forpag_compras_proforma_cabecera
                    Actualizar_BD_BL.Campo_add_tiempo_entrega_compras_proforma_cabecera
                    Actualizar_BD_BL.Campo_add_titulo_uso_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_flag_aprobado_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_usuario_aprobacion_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_area_trabajo_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_tipo_persona_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_referencia_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_importe_descuento_global_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_flag_ppto_aprobacion_grupo_cabecera
                    Actualizar_BD_BL.Campo_add_numero_solicitud_compras_orden_detalle
                    Actualizar_BD_BL.Campo_add_idmaquinaria_compras_orden_detalle
                    Actualizar_BD_BL.Campo_add_precio_referencial_compras_solicitud_detalle
                    Actualizar_BD_BL.Campo_add_idcentrogestion_compras_solicitud_detalle_distribucion
                    Actualizar_BD_BL.Campo_add_flag_venta_almacenes_movimientos
                    Actualizar_BD_BL.Campo_add_responsable_separaciones_cabecera
                    Actualizar_BD_BL.Campo_add_flag_recepcionado_requerimiento_kardex_cabecera
                    Actualizar_BD_BL.Campo_add_idproyecto_requerimiento_kardex_cabecera
                    Actualizar_BD_BL.Campo_add_flag_rechazado_requerimiento_kardex_cabecera
                    Actualizar_BD_BL.Campo_add_tipo_persona_requerimiento_kardex_cabecera
                    Actualizar_BD_BL.Campo_add_obs_aprobado_requerimiento_kardex_cabecera
                    Actualizar_BD_BL.Campo_add_obs_recepcionado_requerimiento_kardex_cabecera
                    Actualizar_BD_BL.Campo_add_idvendedor_cabecera_kardex
                    Actualizar_BD_BL.Campo_add_peso_compras_orden_detalle_centrocosto
                    Actualizar_BD_BL.Campo_add_peso_compras_solicitud_detalle_centrocosto
                    Actualizar_BD_BL.Campo_add_cuenta_gasto_FAMILIA_CATEGORIAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_costo_FAMILIA_CATEGORIAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_gasto_FAMILIA_LINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_costo_FAMILIA_LINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_gasto_FAMILIA_SUBLINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_costo_FAMILIA_SUBLINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_compra_FAMILIA_CATEGORIAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_activo_FAMILIA_CATEGORIAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_compra_FAMILIA_LINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_activo_FAMILIA_LINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_compra_FAMILIA_SUBLINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_activo_FAMILIA_SUBLINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_venta_FAMILIA_CATEGORIAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_venta_FAMILIA_LINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cuenta_venta_FAMILIA_SUBLINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_flag_solicitud_aprobacion_grupo_cabecera
                    Actualizar_BD_BL.Campo_add_obs_cerrado_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_idcategoria_FAMILIA_LINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_idcategoria_FAMILIA_SUBLINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_idlinea_FAMILIA_SUBLINEAS_PLAN_CONTABLE
                    Actualizar_BD_BL.Campo_add_cantidad_atendida_solicitud_compras_orden_detalle
                    Actualizar_BD_BL.Campo_add_cantidad_atendida_proforma_compras_orden_detalle
                    Actualizar_BD_BL.Campo_add_fecha_entrega_compras_orden_detalle

                    ' The blank lines between groups from here on only separate the text.
                    ' Execution goes straight from one call to the next, and one exception still
                    ' ends the whole pass.
                    Actualizar_BD_BL.Campo_add_flag_impresion_documento_documentos_series

                    Actualizar_BD_BL.Campo_add_IDEMPRESA_m_sucursales
                    Actualizar_BD_BL.Campo_add_NOMBRE_TIENDA_m_sucursales
                    Actualizar_BD_BL.Campo_add_GIRO_RUBRO_m_sucursales
                    Actualizar_BD_BL.Campo_add_DIRECCION1_m_sucursales
                    Actualizar_BD_BL.Campo_add_DIRECCION2_m_sucursales
                    Actualizar_BD_BL.Campo_add_TELEFONO_m_sucursales
                    Actualizar_BD_BL.Campo_add_IDALMACEN_m_sucursales
                    Actualizar_BD_BL.Campo_add_IDLISTA_m_sucursales
                    Actualizar_BD_BL.Campo_add_IDPRECIO_m_sucursales
                    Actualizar_BD_BL.Campo_add_IDCANAL_m_sucursales
                    Actualizar_BD_BL.Campo_add_PUERTO_TICKETERA_m_sucursales
                    Actualizar_BD_BL.Campo_add_TIPO_NEGOCIO_m_sucursales

                    Actualizar_BD_BL.Campo_add_flag_separacion_cabecera_kardex

                    Actualizar_BD_BL.Campo_add_obs_rechazado_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_obs_atendido_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_doc_ticket_boleta_comercial_parametros
                    Actualizar_BD_BL.Campo_add_doc_boleta_manual_comercial_parametros
                    Actualizar_BD_BL.Campo_add_doc_ticket_factura_comercial_parametros
                    Actualizar_BD_BL.Campo_add_doc_factura_manual_comercial_parametros
                    Actualizar_BD_BL.Campo_add_doc_ticket_notacredito_comercial_parametros
                    Actualizar_BD_BL.Campo_add_doc_notacredito_manual_comercial_parametros

                    Actualizar_BD_BL.Campo_add_idcolor_empresas
                    Actualizar_BD_BL.Campo_add_idkardex_produccion_costos

                    Actualizar_BD_BL.Campo_add_tipo_impresion_documentos
                    Actualizar_BD_BL.Campo_add_doc_ticket_comercial_parametros

                    Actualizar_BD_BL.Campo_add_flag_notacredito_cabecera_documento

                    Actualizar_BD_BL.Campo_add_flag_acuerdo_compras_orden_detalle
                    Actualizar_BD_BL.Campo_add_idkardex_consignacion_cabecera_kardex

                    Actualizar_BD_BL.Campo_add_flag_venta_inafecta_cabecera_documento
                    Actualizar_BD_BL.Campo_add_flag_transferencia_gratuita_cabecera_documento

                    Actualizar_BD_BL.Campo_add_fecha_cobranza_movimiento_documento

                    ' IDINVENTARIO_CABECERA_KARDEX and Codigo_Inventario_Cabecera_Kardex are
                    ' different names, so this is not a repeat of the earlier Kardex step.
                    Actualizar_BD_BL.Campo_add_IDINVENTARIO_CABECERA_KARDEX
                    Actualizar_BD_BL.Campo_add_flag_verdetallepe_inventarios_parametros
                    Actualizar_BD_BL.Campo_add_flag_verdetalleps_inventarios_parametros

                    Actualizar_BD_BL.Campo_add_cuenta_activo_productos
                    Actualizar_BD_BL.Campo_add_cuenta_gasto_productos
                    Actualizar_BD_BL.Campo_add_cuenta_costo_productos
                    Actualizar_BD_BL.Campo_add_tipo_compra_compras_solicitud_detalle
                    Actualizar_BD_BL.Campo_add_tipo_compra_compras_orden_detalle

                    Actualizar_BD_BL.Campo_add_idpersona_m_insumos_linea_proveedor
                    Actualizar_BD_BL.Campo_add_idpersona_M_DISENO_PROVEEDOR
                    Actualizar_BD_BL.Campo_add_comision_productos

                    Actualizar_BD_BL.Campo_add_minicodigo_m_personas
                    Actualizar_BD_BL.Campo_add_idpersona_productos

                    Actualizar_BD_BL.Campo_add_idempresa_cabecera_despacho
                    Actualizar_BD_BL.Campo_add_idauditoria_cabecera_despacho
                    Actualizar_BD_BL.Campo_add_idauditoria_M_DISENO_PROVEEDOR

                    Actualizar_BD_BL.Campo_add_flag_cuentacontablesc_COMPRAS_PARAMETROS
                    Actualizar_BD_BL.Campo_add_flag_cuentacontableoc_COMPRAS_PARAMETROS
                    Actualizar_BD_BL.Campo_add_flag_proyecto_almacenes_movimientos

                    Actualizar_BD_BL.Campo_add_idsucursal_referencia_cabecera_kardex
                    Actualizar_BD_BL.Campo_add_modo_impresion_cabecera_kardex

                    Actualizar_BD_BL.Campo_add_codigo_insumos_linea_proveedor_productos_ficha_tecnica
                    Actualizar_BD_BL.Campo_add_observacion_productos_ficha_tecnica

                    Actualizar_BD_BL.Campo_add_idsucursal_cabecera_documento

                    Actualizar_BD_BL.Campo_add_flag_requiere_costo_ALMACENES_MOVIMIENTOS

                    Actualizar_BD_BL.Campo_add_idsucursal_m_punto_emision
                    Actualizar_BD_BL.Campo_add_idcategoria_productos
                    Actualizar_BD_BL.Campo_add_idlinea_productos
                    Actualizar_BD_BL.Campo_add_idsublinea_productos

                    Actualizar_BD_BL.Campo_add_idcategoria_almacenes_categorias

                    Actualizar_BD_BL.Campo_add_doc_notaventa_comercial_parametros
                    Actualizar_BD_BL.Campo_add_idempresa_almacenes_usuarios

                    Actualizar_BD_BL.Campo_add_flag_proyectosc_compras_parametros
                    Actualizar_BD_BL.Campo_add_flag_proyectooc_compras_parametros

                    Actualizar_BD_BL.Campo_add_idproyecto_compras_solicitud_cabecera

                    Actualizar_BD_BL.Campo_add_secuencia_familia_categorias
                    Actualizar_BD_BL.Campo_add_secuencia_familia_lineas
                    Actualizar_BD_BL.Campo_add_secuencia_familia_sublineas
                    Actualizar_BD_BL.Campo_add_codigo_documento_compras_orden_cabecera
                    Actualizar_BD_BL.Campo_add_logo_empresas

                    Actualizar_BD_BL.Campo_add_flag_cambio_codigo_almacenes_movimientos
                    Actualizar_BD_BL.Campo_add_flag_usuario_referencia_almacenes_movimientos
                    Actualizar_BD_BL.Campo_add_idpersona_referencia_cabecera_kardex

                    Actualizar_BD_BL.Campo_add_idtransformacion_cabecera_kardex
                    Actualizar_BD_BL.Campo_add_tipo_cambio_TRANSFORMACIONES_KARDEX

                    Actualizar_BD_BL.Campo_add_IDLOCAL_CABECERA_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_FLAG_CONTROL_STOCK_M_PERSONAS_LOCAL
                    Actualizar_BD_BL.Campo_add_IDALMACEN_M_PERSONAS_LOCAL

                    Actualizar_BD_BL.Campo_add_IDLIQCONRIPLEY_CABECERA_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_IDLIQCONRIPLEY_CABECERA_KARDEX
                    Actualizar_BD_BL.Campo_add_FLAG_FACTURADO_LIQUIDACION_CONSIGNACION_RIPLEY

                    Actualizar_BD_BL.Campo_add_FECHA_PEDIDO_CABECERA
                    Actualizar_BD_BL.Campo_add_idlocal_PEDIDO_CABECERA
                    Actualizar_BD_BL.Campo_add_fecha_vencimiento_PEDIDO_CABECERA

                    Actualizar_BD_BL.Campo_add_idempresa_aprobacion_cabecera
                    Actualizar_BD_BL.Campo_add_idempresa_aprobacion_grupo_cabecera
                    Actualizar_BD_BL.Campo_add_idempresa_aprobacion_compras_parametros

                    Actualizar_BD_BL.Campo_add_impresoras_impresoras

                    Actualizar_BD_BL.Campo_add_idauditoria_m_formapago

                    Actualizar_BD_BL.Campo_add_idempresa_sys_usuarios_empresas

                    Actualizar_BD_BL.Campo_add_imagen_m_forma_pagoventa

                    Actualizar_BD_BL.Campo_add_idtransaccion_movimiento_cuenta_banco

                    Actualizar_BD_BL.Campo_add_ubigeo_m_personas

                    Actualizar_BD_BL.Campo_add_flag_requiere_aprobacion_almacenes_movimientos

                    Actualizar_BD_BL.Campo_add_idalmacen_transferencia_transito_almacenes_movimientos
                    Actualizar_BD_BL.Campo_add_flag_enviado_movimiento_documento

                    Actualizar_BD_BL.Campo_add_cumpleanio_m_personas

                    Actualizar_BD_BL.Campo_add_flag_transito_almacenes
                    Actualizar_BD_BL.Campo_add_idauditoria_inventarios_maquinarias

                    Actualizar_BD_BL.Campo_add_tolerancia_ingreso_productos

                    Actualizar_BD_BL.Campo_add_codigo_estado_puntos_cabecera
                    Actualizar_BD_BL.Campo_add_flag_secuencia_aprobacion_cabecera

                    ' The _tmp_ in this name makes it a separate member from
                    ' Campo_Add_IdAlmacen_Detalle_Documento earlier in the pass.
                    Actualizar_BD_BL.Campo_add_idalmacen_tmp_detalle_documento
                    Actualizar_BD_BL.Campo_add_idsucursal_tmp_detalle_documento

                    Actualizar_BD_BL.Campo_add_idempresa_cambio_dinero_caja

                    Actualizar_BD_BL.Campo_add_area_trabajo_equivalencia_m_area_trabajo
                    Actualizar_BD_BL.Campo_add_flag_disponible_m_area_trabajo

                    Actualizar_BD_BL.Campo_add_flag_dscto_primera_compra_TARJETA_TIPO

                    Actualizar_BD_BL.Campo_add_idcalificacion_m_personas

                    Actualizar_BD_BL.Campo_add_flag_filtro_proyecto_entrada_oc_inventarios_parametros
                    Actualizar_BD_BL.Campo_add_filtro_partidas_inventarios_inventarios_parametros
                    Actualizar_BD_BL.Campo_add_flag_doc_referencia_entrada_oc_inventarios_parametros
                    Actualizar_BD_BL.Campo_add_flag_items_con_stock_inventarios_parametros

                    Actualizar_BD_BL.Campo_add_flag_frecuencia_m_personas

                    Actualizar_BD_BL.Campo_add_idgestor_COMPRAS_PARAMETROS
                    Actualizar_BD_BL.Campo_add_ruta_gestor_COMPRAS_PARAMETROS

                    Actualizar_BD_BL.Campo_add_idempresa_kardex_valorizado

                    Actualizar_BD_BL.Campo_add_codigo_producto_importaciones_detalle
                    Actualizar_BD_BL.Campo_add_flag_partidas_inventarios_inventarios_parametros
                    Actualizar_BD_BL.Campo_add_flag_maquinaria_inventarios_inventarios_parametros
                    Actualizar_BD_BL.Campo_add_NUMERO_DUA_IMPORTACIONES_CABECERA

                    Actualizar_BD_BL.Campo_add_IDGRUPO_PRODUCTOS
                    Actualizar_BD_BL.Campo_add_CUENTA_ACTIVO_M_TIPO_PRODUCTO_CUENTA_ANIO
                    Actualizar_BD_BL.Campo_add_CUENTA_GASTO_M_TIPO_PRODUCTO_CUENTA_ANIO
                    Actualizar_BD_BL.Campo_add_CUENTA_COSTO_M_TIPO_PRODUCTO_CUENTA_ANIO

                    Actualizar_BD_BL.Campo_add_ABREVIADO_M_AREA_TRABAJO

                    Actualizar_BD_BL.Campo_add_IDMODULO_COMPRAS_SOLICITUD_CABECERA

                    Actualizar_BD_BL.Campo_add_IMPORTE_TOTAL_compras_proforma_proveedor
                    Actualizar_BD_BL.Campo_add_FLAG_COMPRAS_M_PERSONAS_CONTACTO

                    Actualizar_BD_BL.Campo_add_documento_referencia_compras_proforma_proveedor
                    Actualizar_BD_BL.Campo_add_GLOSA_compras_proforma_proveedor

                    Actualizar_BD_BL.Campo_add_flag_verdetalleap_compras_parametros

                    Actualizar_BD_BL.Campo_add_flag_partidaoc_compras_parametros
                    Actualizar_BD_BL.Campo_add_flag_partidasc_compras_parametros

                    Actualizar_BD_BL.Campo_add_glosa_proforma_proveedor_compras_proforma_comparativo_detalle

                    Actualizar_BD_BL.Campo_add_IDMOVIMIENTO_documentos_motivos
                    Actualizar_BD_BL.Campo_add_IDAUDITORIA_documentos_motivos
                    Actualizar_BD_BL.Campo_add_FLAG_CONTRA_OD_documentos_motivos
                    ' Case does not matter for these upper-case names either.
                    ' IDKARDEX_DETALLE_DOCUMENTO is resolved exactly as idkardex_detalle_documento
                    ' would be.
                    Actualizar_BD_BL.Campo_add_IDKARDEX_DETALLE_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_FLAG_USUARIO_REFERENCIA2_almacenes_movimientos
                    Actualizar_BD_BL.Campo_add_IDPERSONA_REFERENCIA2_CABECERA_KARDEX
                    Actualizar_BD_BL.Campo_add_CODIGO_MOTIVO_CABECERA_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_IDMOVIMIENTO_CABECERA_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_IDLOCAL_CABECERA_KARDEX

                    Actualizar_BD_BL.Campo_add_FLAG_ESTABLECIMIENTO_almacenes_movimientos

                    Actualizar_BD_BL.Campo_add_FLAG_COMPRAS_m_personas_cuenta_banco
                    Actualizar_BD_BL.Campo_add_IDALMACEN_ORIGEN_CABECERA_KARDEX
                    Actualizar_BD_BL.Campo_add_flag_no_kardex_contable_almacenes
                    Actualizar_BD_BL.Campo_add_IDAUDITORIA_M_TIPO_PRODUCTO

                    Actualizar_BD_BL.Campo_add_IDOT_CABECERA_KARDEX
                    Actualizar_BD_BL.Campo_add_FLAG_CONTRA_PEDIDO_DOCUMENTOS_MOTIVOS
                    Actualizar_BD_BL.Campo_add_DESCUENTO_IMPORTE_ALMACEN_pedido_Cabecera
                    Actualizar_BD_BL.Campo_add_FLAG_APROBADO_pedido_Cabecera
                    Actualizar_BD_BL.Campo_add_FLAG_RECHAZADO_pedido_Cabecera
                    Actualizar_BD_BL.Campo_add_USUARIO_APROBACION_pedido_Cabecera

                    Actualizar_BD_BL.Campo_add_CODIGO_DOCUMENTO_ALMACEN_DOCUMENTOS_MOTIVOS
                    Actualizar_BD_BL.Campo_add_IDPEDIDO_DETALLE_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_IDEMPRESA_PEDIDO_DETALLE
                    Actualizar_BD_BL.Campo_add_FLAG_PRECIO_IMPONIBLE_PEDIDO_CABECERA

                    Actualizar_BD_BL.Campo_add_FECHA_PUERTO_importaciones_cabecera
                    Actualizar_BD_BL.Campo_add_FECHA_VENCIMIENTO_ALMACENAJE_importaciones_cabecera
                    Actualizar_BD_BL.Campo_add_IDPEDIDO_DETALLE_KARDEX
                    Actualizar_BD_BL.Campo_add_IDPERSONA_CAJERO_PEDIDO_CABECERA
                    Actualizar_BD_BL.Campo_add_MODO_IMPRESION_CABECERA_DOCUMENTO

                    Actualizar_BD_BL.Campo_add_IDEMPRESA_detalle_despacho

                    Actualizar_BD_BL.Campo_add_FLAG_CHEQUE_movimiento_documento
                    Actualizar_BD_BL.Campo_add_porc_percepcion_cabecera_documento
                    Actualizar_BD_BL.Campo_add_importe_percepcion_cabecera_documento
                    Actualizar_BD_BL.Campo_add_idtransaccion_percepcion_detalle_documento
                    Actualizar_BD_BL.Campo_add_FLAG_AGENTE_PERCEPCION_EMPRESAS

                    Actualizar_BD_BL.Campo_add_FECHA_EMISION_CHEQUE_movimiento_documento
                    Actualizar_BD_BL.Campo_add_BANCO_CHEQUE_movimiento_documento
                    Actualizar_BD_BL.Campo_add_NUMERO_CHEQUE_movimiento_documento
                    Actualizar_BD_BL.Campo_add_FECHA_COBRANZA_CHEQUE_movimiento_documento
                    Actualizar_BD_BL.Campo_add_numero_hbl_importaciones_cabecera
                    Actualizar_BD_BL.Campo_add_numero_contenedor_importaciones_cabecera

                    Actualizar_BD_BL.Campo_add_flag_vale_movimiento_documento
                    Actualizar_BD_BL.Campo_add_flag_venta_personal_movimiento_documento

                    Actualizar_BD_BL.Campo_add_IMPORTE_PERCEPCION_COMPRAS_ORDEN_CABECERA
                    Actualizar_BD_BL.Campo_add_CODIGO_MONEDA_CHEQUE_movimiento_documento

                    Actualizar_BD_BL.Campo_add_IDTRANSACCION_NOTACREDITO_movimiento_documento

                    Actualizar_BD_BL.Campo_add_TIPO_CAMBIO_PEDIDO_CABECERA

                    Actualizar_BD_BL.Campo_add_FLAG_TITULO_PEDIDO_DETALLE
                    Actualizar_BD_BL.Campo_add_IDOFERTA_PEDIDO_DETALLE
                    Actualizar_BD_BL.Campo_add_OBS_PEDIDO_DETALLE
                    Actualizar_BD_BL.Campo_add_PRECIO_TITULO_PEDIDO_DETALLE

                    Actualizar_BD_BL.Campo_add_FLAG_EDITAR_FECHA_ENTRADA_OC_INVENTARIOS_PARAMETROS
                    Actualizar_BD_BL.Campo_add_FLAG_BLOQUEAR_PERIODO_INVENTARIOS_PAREMETROS
                    Actualizar_BD_BL.Campo_add_FECHA_BLOQUEO_PERIODO_INVENTARIOS_PARAMETROS

                    Actualizar_BD_BL.Campo_add_IDPROMOCION_CABECERA_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_FLAG_PROMOCION_DETALLE_DOCUMENTO

                    Actualizar_BD_BL.Campo_add_idtipotarjeta_puntos_cabecera
                    Actualizar_BD_BL.Campo_add_IDAUDITORIA_puntos_PARAMETROS

                    Actualizar_BD_BL.Campo_add_glosa_detalle_detalle_despacho
                    Actualizar_BD_BL.Campo_add_FLAG_GRAN_COMPRADOR_EMPRESAS

                    Actualizar_BD_BL.Campo_add_IDAUDITORIA_SYS_PARAMETROS

                    Actualizar_BD_BL.Campo_add_porc_retencion_COMPRAS_ORDEN_CABECERA
                    Actualizar_BD_BL.Campo_add_importe_retencion_COMPRAS_ORDEN_CABECERA

                    Actualizar_BD_BL.Campo_add_costo_ajuste_detalle_kardex
                    Actualizar_BD_BL.Campo_add_costo_ajusteD_detalle_kardex

                    Actualizar_BD_BL.Campo_add_FLAG_REQUIERE_FRENTE_INVENTARIOS_PARAMETROS
                    Actualizar_BD_BL.Campo_add_iditem_frente_DETALLE_KARDEX
                    Actualizar_BD_BL.Campo_add_IDCARACTERISTICA_FRENTE_ALMACENES

                    Actualizar_BD_BL.Campo_add_flag_permitir_compra_exterior_almacenes_movimientos

                    Actualizar_BD_BL.Campo_add_fecha_bloqueo_almacenes

                    Actualizar_BD_BL.Campo_add_flag_partida_obra_m_area_trabajo
                    Actualizar_BD_BL.Campo_add_CUENTA_CONSUMO_M_TIPO_PRODUCTO_CUENTA_ANIO

                    Actualizar_BD_BL.Campo_add_FLAG_ASIENTO_CONSUMO_almacenes_movimientos
                    Actualizar_BD_BL.Campo_add_IDVOUCHER_CABECERA_KARDEX
                    Actualizar_BD_BL.Campo_add_CODIGO_LIBRO_CONSUMO_almacenes_movimientos

                    Actualizar_BD_BL.Campo_add_flag_notadebito_documentos

                    Actualizar_BD_BL.Campo_add_NOMBRE_TARJETA_puntos_parametros
                    Actualizar_BD_BL.Campo_add_FLAG_PAGO_PUNTOS_comercial_parametros
                    Actualizar_BD_BL.Campo_add_IDPARAMETRO_puntos_parametros
                    Actualizar_BD_BL.Campo_add_IDEMPRESA_puntos_parametros
                    Actualizar_BD_BL.Campo_add_CODIGO_ESTADO_puntos_parametros

                    Actualizar_BD_BL.Campo_add_IDSUCURSAL_puntos_movimiento
                    Actualizar_BD_BL.Campo_add_PUNTOS_APLICADOS_CABECERA_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_PUNTOS_GANADOS_CABECERA_DOCUMENTO

                    Actualizar_BD_BL.Campo_add_IDTRANSACCION_puntos_movimiento
                    Actualizar_BD_BL.Campo_add_IDPERSONA_puntos_movimiento
                    Actualizar_BD_BL.Campo_add_IDEMPRESA_puntos_movimiento

                    Actualizar_BD_BL.Campo_add_IDVALE_movimiento_documento
                    Actualizar_BD_BL.Campo_add_FLAG_APLICADO_vales_consumo

                    Actualizar_BD_BL.Campo_add_IDADJUNTAR_COMPRAS_ORDEN_CABECERA

                    Actualizar_BD_BL.Campo_add_IDPROYECTO_COMPRAS_ORDEN_DETALLES

                    Actualizar_BD_BL.Campo_add_PORCENTAJE_AVANCE_COMPRAS_ORDEN_CABECERA
                    Actualizar_BD_BL.Campo_add_IMPORTE_AVANCE_COMPRAS_ORDEN_CABECERA

                    Actualizar_BD_BL.Campo_add_FLAG_CTS_m_personas_cuenta_banco
                    Actualizar_BD_BL.Campo_add_FLAG_PROVEEDORES_m_personas_cuenta_banco
                    Actualizar_BD_BL.Campo_add_CCI_PROVEEDORES_m_personas_cuenta_banco

                    Actualizar_BD_BL.Campo_add_IDVOUCHER_COBRANZA_CABECERA_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_FLAG_REDONDEO_CABECERA_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_FLAG_PARTIDA_CONSUMO_ALMACENES_MOVIMIENTOS

                    Actualizar_BD_BL.Campo_add_flag_requiere_lote_productos

                    Actualizar_BD_BL.Campo_add_flag_inventario_compras_orden_detalle
                    Actualizar_BD_BL.Campo_add_IDPERSONA_puntos_cabecera
                    Actualizar_BD_BL.Campo_add_centro_costo_m_personas

                    Actualizar_BD_BL.Campo_add_movimiento_cuenta_banco_movimiento_documento


                    Actualizar_BD_BL.Campo_add_FLAG_REQUIERE_LOTE_ALMACENES_MOVIMIENTOS

                    Actualizar_BD_BL.Campo_add_FLAG_PRECIO_IMPONIBLE_CABECERA_KARDEX


                    Actualizar_BD_BL.Campo_add_FLAG_ATIENDE_OC_COMPLETO_compras_parametros

                    Actualizar_BD_BL.Campo_add_CODIGO_MARCA_m_sucursales

                    Actualizar_BD_BL.Campo_add_PESO_BRUTO_PRODUCTOS

                    Actualizar_BD_BL.Campo_add_FLAG_VISIBLE_PRODUCTOS

                    Actualizar_BD_BL.Campo_add_FLAG_MAILING_M_PERSONAS

                    Actualizar_BD_BL.Campo_add_FLAG_DSCTO_PREFERENCIAL_DETALLE_DOCUMENTO
                    Actualizar_BD_BL.Campo_add_IDLIQUIDACION_DETALLE_DOCUMENTO

                    Actualizar_BD_BL.Campo_add_FECHA_EMISION_vales_consumo
                    Actualizar_BD_BL.Campo_add_FECHA_CADUCIDAD_vales_consumo
                    Actualizar_BD_BL.Campo_add_IDTRANSACCION_vales_consumo
                    Actualizar_BD_BL.Campo_add_FLAG_AUTOMATICO_vales_consumo

                    Actualizar_BD_BL.Campo_add_IDMOTIVO_promocion_vale_automatico
                    Actualizar_BD_BL.Campo_add_FECHA_FIN_PROMOCION_LIQUIDACIONES

                    Actualizar_BD_BL.Campo_add_OBSERVACION_DOCUMENTOS

                    Actualizar_BD_BL.Campo_add_FLAG_CD_ALMACENES

                    Actualizar_BD_BL.Campo_add_RESTRICCIONES_PROMOCION_VALE_AUTOMATICO

                    Actualizar_BD_BL.Campo_add_DIAS_VENCIMIENTO_compras_parametros

                    Actualizar_BD_BL.Campo_add_idsucursal_fiscal_empresas

                    Actualizar_BD_BL.Campo_add_IDKARDEX_ORIGEN_TRANSITO_CABECERA_KARDEX
                    Actualizar_BD_BL.Campo_add_FLAG_PREDISTRIBUIDA_COMPRAS_ORDEN_CABECERA

                    Actualizar_BD_BL.Campo_add_TIPO_NOTACREDITO_cabecera_documento

                    ' This is the last CAMPOS step. A new CAMPOS call appended after it runs after
                    ' every step above it and before the ERPCONFIG check and the Estados steps.
                    Actualizar_BD_BL.Campo_add_FOLIO_cabecera_kardex

            End Select
            ' Runs after whichever list was chosen, and also when neither case matched, but only
            ' for the eCredencial.ERPCONFIG credential. It sits inside the Try, so a failure here
            ' also ends up in Msje_Error.
            If CredencialSistema = eCredencial.ERPCONFIG Then
                ' This runs after the chosen list and before Estados_27. A failure here therefore
                ' skips every Estados step for this run, while the chosen list has already
                ' completed.
                Actualizar_BD_BL.Registro_Insert_guia_ingreso_documentos()
            End If
            ' The Estados steps run on every pass whatever the choice in rgTipoActualizacion, in
            ' this fixed order. They are called unqualified through the Estado_BL import. They are
            ' reached only if everything above completed without an exception.
            Estados_27()
            ' Example of a failure: Estados_28 throws. Estados_27 has already run, Estados_29 to
            ' Estados_40 are skipped, and a retry runs the whole chosen list and Estados_27 again
            ' before reaching this step.
            Estados_28()
            Estados_29()
            Estados_30()
            Estados_31()
            Estados_32()
            Estados_33()
            Estados_35()
            Estados_36()
            Estados_37()
            Estados_38()
            ' This is the last step of the pass. When it returns, Msje_Error is still empty, and
            ' Procesar_Fin takes that as success.
            Estados_40()


            If CredencialSistema <> eCredencial.SP_EQUINOX Then
            End If

        Catch ex As Exception
            ' Only the message reaches the alert in Procesar_Fin. The exception type and stack
            ' trace are not kept.
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' This shares Msje_Error with Procesar_Inicio and clears it in the same way. Running it after
    ''' a pass but before Procesar_Fin reads the field would replace that pass's result with its
    ''' own.
    ''' </summary>
    Public Sub Seguridad_Inicio()
        Msje_Error = ""
        Try

        Catch ex As Exception
            ' Like the handler in Procesar_Inicio, this keeps only the message text, so its result
            ' can be read from Msje_Error in the same way.
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread once the pass has ended. It first undoes the locks set by Procesar,
    ''' then reports the outcome.
    ''' </summary>
    Public Sub Procesar_Fin()
        ' Mirrors Procesar: re-enabling the button lets the user start another run, now that the
        ' worker is no longer busy.
        Me.btnActualizar.Enabled = True
        ' The marquee is hidden on both outcomes, before the alert appears, so the bar never stays
        ' visible once the worker has stopped.
        Me.MarqueeProgressBarControl1.Visible = False
        ' Lets the user pick the other list for the next run.
        Me.rgTipoActualizacion.Enabled = True


        ' An empty Msje_Error is the only success signal. No other result is passed back from
        ' DoWork.
        If Msje_Error <> "" Then
            ' On error the form stays open, so the user can retry the same pass or choose the
            ' other one.
            Me.AlertControl1.Show(Me, "Error", _
                                "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, _
                                My.Resources.problema)
        Else
            ' The success alert uses the ok image and fixed text. It cannot say which pass ran,
            ' because Procesar_Inicio passes nothing back except Msje_Error.
            Me.AlertControl1.Show(Me, "OK", _
                                "Se termino el Proceso de la actualizacion de la BD con exito", "Ok", _
                                My.Resources.ok)
            ' Closes only after a successful pass. FormClosing does not prompt here, because the
            ' worker already reports IsBusy = False.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Shared by the Salir button and ESC. Both go through Me.Close, so the FormClosing prompt
    ''' applies equally while a run is active.
    ''' </summary>
    Public Sub Salir()
        ' Close raises FormClosing before it returns. While a run is active, the prompt therefore
        ' appears inside this call, and the form closes only if FormClosing leaves e.Cancel False.
        Me.Close()
    End Sub

End Class
