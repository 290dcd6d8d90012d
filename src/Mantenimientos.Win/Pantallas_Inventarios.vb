' The screens that Main_Inventarios opens and no module window before it (see Pantallas_Comercial.vb).
Public Class Recalcularkardex : Inherits Pantalla
    ''' <summary>
    ''' Most screens here only hold Idmodulo or Costos for the opener to set. Costos reads False
    ''' until set, as on Stock, StockFecha, KardexProducto and BindCard.
    ''' </summary>
    Public Property Idmodulo As Integer
End Class
Public Class ProductosOC : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
''' <summary>
''' ParteEntrada adds BotonOC beside Idmodulo; both start at their defaults, False and 0.
''' </summary>
Public Class ParteEntrada : Inherits Pantalla
    Public Property Idmodulo As Integer
    Public Property BotonOC As Boolean
End Class
Public Class Tran_Requerimiento_Kardex : Inherits Pantalla : End Class
Public Class Tran_Requerimiento_Kardex_Recepcion : Inherits Pantalla : End Class
Public Class ParteSalidaDirecta : Inherits Pantalla : End Class
Public Class ParteSalida : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ParteSalidaRecepcion : Inherits Pantalla : End Class
Public Class ParametrosComprasEdit : Inherits Pantalla
    ''' <summary>Loads the purchasing parameters (one row for every company) into AppSettings, each under "pc_" and its column, without showing the form.</summary>
    Public Sub actualizaParametros()
        ' The query has no company filter and takes the row with the lowest idcompras_parametros,
        ' so every company gets the same purchasing parameters. No values follow the SQL, so the
        ' ParamArray is empty; a column named estado, for example, would be stored as pc_estado.
        ParametrosModulo.Cargar("SELECT * FROM compras_parametros ORDER BY idcompras_parametros LIMIT 1", "pc_", "compras")
    End Sub
End Class
''' <summary>What the parameter screens' refresh methods share: the first row of a module's parameters into AppSettings.</summary>
Friend Module ParametrosModulo
    ''' <summary>Each non-null column of the query's first row under prefijo and its name; fails when there is no row.</summary>
    Sub Cargar(sql As String, prefijo As String, modulo As String, ParamArray valores() As Object)
        ' valores goes through unchanged as the query's parameters. The callers shown pass either
        ' one value for @p0 or none.
        Dim tabla = SoluPos.BusinessLogic.BaseDatos.Consultar(sql, valores)
        ' The check runs before any key is set, so a missing row leaves every earlier value in
        ' place. The message always names AppSettings("idempresa"), even for the purchasing query,
        ' which filters by no company.
        If tabla.Rows.Count = 0 Then Throw New ApplicationException("No hay parámetros de " & modulo & " para la empresa " & Configuration.ConfigurationManager.AppSettings("idempresa") & ".")
        ' Only the first row is read and any further rows are ignored, whereas Pto_Vta writes
        ' every row it gets.
        For Each columna As DataColumn In tabla.Columns
            ' A null column is skipped, so its key keeps whatever an earlier load or the config
            ' file gave it. CStr uses the current culture, so a Decimal 12.5 becomes "12,5" where
            ' the comma is the decimal separator.
            If Not IsDBNull(tabla.Rows(0)(columna)) Then Configuration.ConfigurationManager.AppSettings.Set(prefijo & columna.ColumnName, CStr(tabla.Rows(0)(columna)))
        Next
    End Sub
End Module
Public Class Tran_Documento_Recepcion : Inherits Pantalla : End Class
Public Class Tran_Documento_Recepcion_Programacion : Inherits Pantalla : End Class
Public Class Tran_Documento_Recepcion_Rechazado : Inherits Pantalla : End Class
Public Class Tran_Documento_Recepcion_Programacion_Recepcion : Inherits Pantalla : End Class
Public Class Tran_Orden_Compra : Inherits Pantalla
    Public Property Filtrar_usuario As Boolean
    Public Property Mini As Boolean
    ''' <summary>
    ''' The shared field is one for the whole process, not one per caller, so every Instance call
    ''' sees the same reference.
    ''' </summary>
    Private Shared _instancia As Tran_Orden_Compra
    ''' <summary>The one open instance of the screen (a new one once it has been closed).</summary>
    Public Shared Function Instance() As Tran_Orden_Compra
        ' Closing a modelessly shown form disposes it, so the next call builds a new one. A form
        ' that was hidden, or closed after ShowDialog, is not disposed and is handed back with the
        ' Filtrar_usuario and Mini values it had before.
        If _instancia Is Nothing OrElse _instancia.IsDisposed Then _instancia = New Tran_Orden_Compra
        Return _instancia
    End Function
End Class
Public Class Man_Proveedor : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Man_Almacen : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Man_Almacen_Movimiento : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Man_Marca : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Man_Familia : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Man_Unidad_Medida : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Stock : Inherits Pantalla
    Public Property Costos As Boolean
    Public Property Idmodulo As Integer
End Class
Public Class AnalisisMovimientos : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class StockFecha : Inherits Pantalla
    Public Property Costos As Boolean
    Public Property Idmodulo As Integer
End Class
Public Class PartesAlmacen : Inherits Pantalla : End Class
Public Class IngresoProductos : Inherits Pantalla : End Class
Public Class SalidaProductos : Inherits Pantalla : End Class
Public Class Inventario : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class KardexProducto : Inherits Pantalla
    Public Property Costos As Boolean
    Public Property Idmodulo As Integer
End Class
Public Class AperturarSaldosIniciales : Inherits Pantalla : End Class
Public Class SaldosIniciales : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ConsumoMaquinaria : Inherits Pantalla : End Class
Public Class OrdenDistribucion : Inherits Pantalla : End Class
''' <summary>
''' Titulo here, as on LiquidacionesTalratro, does not reach the caption, which Pantalla has already
''' set from the type name.
''' </summary>
Public Class LiquidacionesDialsa : Inherits Pantalla
    Public Property Codigo_documento As String
    Public Property Titulo As String
End Class
Public Class Solicitudes : Inherits Pantalla
    Public Property Filtrar_usuario As Boolean
    Public Property Idmodulo As Integer
End Class
Public Class AnalisisStock : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class bandejaAprobacionSC : Inherits Pantalla : End Class
Public Class bandejaAprobacionOC : Inherits Pantalla : End Class
Public Class Topes : Inherits Pantalla : End Class
Public Class Transportistas : Inherits Pantalla : End Class
Public Class Separaciones : Inherits Pantalla : End Class
Public Class AnalisisSeparaciones : Inherits Pantalla : End Class
Public Class FamiliaCuentas : Inherits Pantalla : End Class
Public Class LiquidiacionSeparaciones : Inherits Pantalla : End Class
Public Class GuiasAutomaticas : Inherits Pantalla
    ''' <summary>
    ''' padre only keeps a reference to the form passed in; nothing here makes that form the
    ''' window's Owner or MDI parent.
    ''' </summary>
    Public Property padre As Form
End Class
Public Class Caracteristicas : Inherits Pantalla : End Class
Public Class PrepararDespacho : Inherits Pantalla : End Class
Public Class FichaTecnicaTelas : Inherits Pantalla : End Class
Public Class BindCard : Inherits Pantalla
    Public Property Costos As Boolean
End Class
Public Class Impresoras : Inherits Pantalla : End Class
Public Class Firmas : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class BusquedaAvanzada : Inherits Pantalla : End Class
Public Class Man_Trabajador : Inherits Pantalla : End Class
Public Class Transformaciones : Inherits Pantalla : End Class
Public Class SkuClientes : Inherits Pantalla : End Class
Public Class RecepcionDespachos : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Maquinarias : Inherits Pantalla : End Class
''' <summary>The fabric import as a dialog: Aceptar leaves Tag = "1" (the caller then reports success), Cancelar leaves it as it was.</summary>
Public Class ImportacionTelasSylelix : Inherits Pantalla
    ''' <summary>
    ''' OK and Cancel results close the dialog. Aceptar's Click handler runs before ShowDialog
    ''' returns, so Tag is already "1" when the caller checks it.
    ''' </summary>
    Public WithEvents btnAceptar As New Button With {.Text = "Aceptar", .DialogResult = DialogResult.OK}
    Public WithEvents btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}
    ''' <summary>
    ''' The form holds only this button strip, docked at the bottom; Enter presses Aceptar and Esc
    ''' presses Cancelar.
    ''' </summary>
    Public Sub New()
        Dim botones As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
        botones.Controls.AddRange({btnCancelar, btnAceptar})
        Controls.Add(botones)
        AcceptButton = btnAceptar
        CancelButton = btnCancelar
    End Sub
    Private Sub Aceptar(sender As Object, e As EventArgs) Handles btnAceptar.Click
        ' Tag is never cleared, so if the same instance is shown again after an Aceptar, Tag still
        ' reads "1" even when the second showing is cancelled.
        Tag = "1"
    End Sub
End Class
Public Class AnalisisPartidas : Inherits Pantalla : End Class
Public Class Movimientos : Inherits Pantalla : End Class
Public Class Rpt_Sunat_12_Inventario_Permanente_Unidad_Fisica_Edit : Inherits Pantalla : End Class
Public Class Rpt_Sunat_13_Inventario_Permanente_Valorizado_Edit : Inherits Pantalla : End Class
Public Class KardexAlmacen : Inherits Pantalla : End Class
Public Class LineaContable : Inherits Pantalla : End Class
Public Class SaldoFinalVsSaldoInicial : Inherits Pantalla : End Class
Public Class MovimientosNoValorizados : Inherits Pantalla : End Class
Public Class SaldoFinalVsSaldoInicialPorAlmcen : Inherits Pantalla : End Class
Public Class MovimientosConSaldoCero : Inherits Pantalla : End Class
Public Class VariacionCostoUnitario : Inherits Pantalla : End Class
Public Class CodigosAjusteCosto : Inherits Pantalla : End Class
Public Class TransferenciasInconsistentes : Inherits Pantalla : End Class
Public Class ReposicionesLocalColor : Inherits Pantalla : End Class
Public Class ReposicionesCubicajeLocal : Inherits Pantalla : End Class
Public Class ReposicionesPlantillaCurvas : Inherits Pantalla : End Class
Public Class ReposicionesImportarParametros : Inherits Pantalla : End Class
Public Class ReposicionesImportar : Inherits Pantalla : End Class
Public Class ReposicionesParametros : Inherits Pantalla : End Class
Public Class CruceSaldosDinet : Inherits Pantalla : End Class
Public Class AuditoriaTransferencias : Inherits Pantalla : End Class
Public Class NivelesStockTienda : Inherits Pantalla : End Class
Public Class ReposicionesBandejaPredistribuida : Inherits Pantalla : End Class
Public Class AnalisisRQ : Inherits Pantalla : End Class
Public Class Man_Interfaces : Inherits Pantalla : End Class
''' <summary>
''' Tran_Requerimiento_Kardex_TRF carries Idmodulo, while Tran_Requerimiento_Kardex above carries
''' nothing; the two are unrelated types.
''' </summary>
Public Class Tran_Requerimiento_Kardex_TRF : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ReposicionesTransferenciasTelas : Inherits Pantalla : End Class
Public Class Man_Zona : Inherits Pantalla : End Class
Public Class ReposicionesTransferenciasSuministros : Inherits Pantalla : End Class
Public Class CorteInventario : Inherits Pantalla : End Class
''' <summary>
''' PrivilegiosAlmacen, like the other Idmodulo holders, reads 0 when the opener does not set it.
''' </summary>
Public Class PrivilegiosAlmacen : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class DespachoDistribucion : Inherits Pantalla : End Class
Public Class Man_Canal : Inherits Pantalla : End Class
Public Class SeparacionStock : Inherits Pantalla : End Class
Public Class ControlAbastecimientos : Inherits Pantalla : End Class
Public Class ConfiguracionConsignaciones : Inherits Pantalla : End Class
''' <summary>
''' The opener passes IdEmpresa in as an Integer. It is separate from the idempresa setting that the
''' parameter loads read from AppSettings.
''' </summary>
Public Class RPL_Mayorista : Inherits Pantalla
    Public Property IdEmpresa As Integer
End Class
Public Class DespachoDistribucion_Mensual : Inherits Pantalla : End Class
Public Class TransferenciaCD : Inherits Pantalla : End Class
Public Class Obsolescencia : Inherits Pantalla : End Class
Public Class AuditoriaCosto : Inherits Pantalla : End Class
Public Class AnalisisTRFDetallado : Inherits Pantalla : End Class
Public Class KardexVsAsientos : Inherits Pantalla : End Class
''' <summary>
''' Man_Familia_SUNAT closes the list; like every bare screen here, its caption and Name are its
''' type name.
''' </summary>
Public Class Man_Familia_SUNAT : Inherits Pantalla : End Class
