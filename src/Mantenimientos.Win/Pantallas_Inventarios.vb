' The screens that Main_Inventarios opens and no module window before it (see Pantallas_Comercial.vb).
Public Class Recalcularkardex : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ProductosOC : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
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
    Public Sub actualizaParametros()
    End Sub
End Class
Public Class Tran_Documento_Recepcion : Inherits Pantalla : End Class
Public Class Tran_Documento_Recepcion_Programacion : Inherits Pantalla : End Class
Public Class Tran_Documento_Recepcion_Rechazado : Inherits Pantalla : End Class
Public Class Tran_Documento_Recepcion_Programacion_Recepcion : Inherits Pantalla : End Class
Public Class Tran_Orden_Compra : Inherits Pantalla
    Public Property Filtrar_usuario As Boolean
    Public Property Mini As Boolean
    Private Shared _instancia As Tran_Orden_Compra
    ''' <summary>The one open instance of the screen (a new one once it has been closed).</summary>
    Public Shared Function Instance() As Tran_Orden_Compra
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
Public Class ImportacionTelasSylelix : Inherits Pantalla : End Class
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
Public Class Tran_Requerimiento_Kardex_TRF : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ReposicionesTransferenciasTelas : Inherits Pantalla : End Class
Public Class Man_Zona : Inherits Pantalla : End Class
Public Class ReposicionesTransferenciasSuministros : Inherits Pantalla : End Class
Public Class CorteInventario : Inherits Pantalla : End Class
Public Class PrivilegiosAlmacen : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class DespachoDistribucion : Inherits Pantalla : End Class
Public Class Man_Canal : Inherits Pantalla : End Class
Public Class SeparacionStock : Inherits Pantalla : End Class
Public Class ControlAbastecimientos : Inherits Pantalla : End Class
Public Class ConfiguracionConsignaciones : Inherits Pantalla : End Class
Public Class RPL_Mayorista : Inherits Pantalla
    Public Property IdEmpresa As Integer
End Class
Public Class DespachoDistribucion_Mensual : Inherits Pantalla : End Class
Public Class TransferenciaCD : Inherits Pantalla : End Class
Public Class Obsolescencia : Inherits Pantalla : End Class
Public Class AuditoriaCosto : Inherits Pantalla : End Class
Public Class AnalisisTRFDetallado : Inherits Pantalla : End Class
Public Class KardexVsAsientos : Inherits Pantalla : End Class
Public Class Man_Familia_SUNAT : Inherits Pantalla : End Class
