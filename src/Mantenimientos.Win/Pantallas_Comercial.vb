' The screens that Main_Comercial opens. A screen that several module windows open stands once, in the file of
' the first of them in this order: Comercial, Inventarios, Inventarios_Externo, Inventarios_obras, Pos_Oline,
' Operaciones, Compras, Distribucion, Produccion, Flota, Asistencia, Documento, BusinessIntelligence,
' Gerencial_Ventas, Help_Desk; those of Main_Administrador stay in Pantallas_Administrador.vb.
Public Class TipoCambioEdit : Inherits Pantalla
    Public Property Flag_Pos As Boolean
    Public Property Nuevo As Boolean
    Public Property Fecha As Date
    Public Property Codigo_Moneda As String
End Class
Public Class CambioClave : Inherits Pantalla : End Class
Public Class VentasEfectivo : Inherits Pantalla : End Class
Public Class Tran_Documento_Venta : Inherits Pantalla
    Public Property flag_registroVentas As Boolean
    Public Property Codigo_documento As String
End Class
Public Class Clientes : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Comodato : Inherits Pantalla : End Class
Public Class LiquidacionesTalratro : Inherits Pantalla
    Public Property Codigo_documento As String
    Public Property Titulo As String
End Class
Public Class AnalisisLiquidacion : Inherits Pantalla : End Class
Public Class FormaPagoComercial : Inherits Pantalla : End Class
Public Class Vendedores : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class TipoCambio : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class GuiaRemision : Inherits Pantalla
    Public Property GuiaIngreso As Boolean
    Public Property Idmodulo As Integer
    Public Property flag_impreso As Boolean
End Class
Public Class ListaPrecio : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class TipoPrecio : Inherits Pantalla : End Class
Public Class VentaRapidaRetail : Inherits Pantalla
    Public Property BEParametrosPuntos As SoluPos.BusinessEntities.ParametrosPuntos_BE
    Public Property TBFormaPagoVenta As DataTable
    Public Property TBPuntosSucursales As DataTable
    Public Property TBPromociones As DataTable
    Public Property TBLiquidaciones As DataTable
    Public Property codigo_marca_sucursal As Integer
    Public Property TBValesAutomaticos As DataTable
    Public Property TBValesXAplicar As DataTable
    Public Property TBValesXAplicarCategoria As DataTable
    Public Property TBValesXAplicarTemporada As DataTable
    Public Property TBTarjeta As DataTable
    Public Property Idmodulo As Integer
End Class
Public Class LiquidiacionConsignaciones : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ParametrosComercialVentaEdit : Inherits Pantalla
    Public Sub Pto_Vta()
    End Sub
End Class
Public Class ParametrosInventariosEdit : Inherits Pantalla
    ''' <summary>Loads the session company's inventory parameters into AppSettings without showing the form.</summary>
    Public Sub actualizaParametros()
        ParametrosModulo.Cargar("SELECT * FROM inventarios_parametros WHERE idempresa = @p0", "", "inventarios", CInt(Configuration.ConfigurationManager.AppSettings("idempresa")))
    End Sub
End Class
Public Class Man_Caja_Registradora_CB : Inherits Pantalla : End Class
Public Class CajaRegistradora : Inherits Pantalla : End Class
Public Class Cajas : Inherits Pantalla : End Class
Public Class consignaciones : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class Canales : Inherits Pantalla : End Class
Public Class AnalisisVentas : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class VentasVendedor : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class RankingProductosComercial : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class RankingClientes : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class PuntosVencidos : Inherits Pantalla : End Class
Public Class analisisPuntos : Inherits Pantalla : End Class
Public Class LiquidacionRipley : Inherits Pantalla : End Class
Public Class Man_Producto : Inherits Pantalla
    Public Property Idmodulo As Integer
    Public Property ManProductos As Boolean
End Class
Public Class PedidosRipleyProceso : Inherits Pantalla : End Class
Public Class Pedidos : Inherits Pantalla : End Class
Public Class EvalucionClientesPuntos : Inherits Pantalla : End Class
Public Class TipoTarjeta : Inherits Pantalla : End Class
Public Class TarjetaPuntos : Inherits Pantalla : End Class
Public Class ManFormaPago : Inherits Pantalla : End Class
Public Class Tran_Documento_Letra_X_Cobrar : Inherits Pantalla : End Class
Public Class ContabilizarVentas : Inherits Pantalla : End Class
Public Class BandejaAprobacionPedidos : Inherits Pantalla : End Class
Public Class FacturarPedidos : Inherits Pantalla : End Class
Public Class GuiasPedidos : Inherits Pantalla : End Class
Public Class importarVentas : Inherits Pantalla : End Class
Public Class Percepciones : Inherits Pantalla : End Class
Public Class AnalisisPedido : Inherits Pantalla : End Class
Public Class FacturarGuias : Inherits Pantalla : End Class
Public Class ParametrosPuntos : Inherits Pantalla : End Class
Public Class ValesConsumo : Inherits Pantalla : End Class
Public Class ValesConsumoMotivo : Inherits Pantalla : End Class
Public Class CostoVentas : Inherits Pantalla : End Class
Public Class AnalisisDistribucionComercial : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class GiftCard : Inherits Pantalla : End Class
Public Class DescuentoPreferenciales : Inherits Pantalla : End Class
Public Class Liquidaciones : Inherits Pantalla : End Class
Public Class ValesConsumoAutomaticos : Inherits Pantalla : End Class
Public Class ReposicionesLocal : Inherits Pantalla : End Class
Public Class ContabilizarVentasCredito : Inherits Pantalla : End Class
Public Class ReporteDAOT : Inherits Pantalla : End Class
Public Class ReposicionesLocalCuota : Inherits Pantalla : End Class
Public Class IndicadorGerencial : Inherits Pantalla : End Class
Public Class PromocionesCruzadas : Inherits Pantalla : End Class
Public Class ListaClientesPC : Inherits Pantalla : End Class
Public Class TipoNotaCredito : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ConsignacionParametros : Inherits Pantalla : End Class
Public Class TipoPromocion : Inherits Pantalla : End Class
Public Class MotorPromociones : Inherits Pantalla : End Class
Public Class Procs_Notas_Credito : Inherits Pantalla : End Class
Public Class Man_Incidente_Ticket : Inherits Pantalla
    Public Property Idmodulo As Integer
    Public Property From_Operaciones_Documento As String
End Class
Public Class AnalisisMayorista : Inherits Pantalla : End Class
Public Class Agencias : Inherits Pantalla : End Class
Public Class Man_Zona_Comercial : Inherits Pantalla : End Class
Public Class Man_Area_Comercial : Inherits Pantalla : End Class
Public Class Man_Modulo_Comercial : Inherits Pantalla : End Class
Public Class BandejaCierreCaja : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class GeneraDocMasivos : Inherits Pantalla : End Class
Public Class LiquidacionConsignacion : Inherits Pantalla : End Class
Public Class MotorPromocionesReporte : Inherits Pantalla : End Class
Public Class RsCampania : Inherits Pantalla : End Class
Public Class RsPersona : Inherits Pantalla : End Class
Public Class FacturarGuiasMasiva : Inherits Pantalla : End Class
Public Class AnalisisEncuesta : Inherits Pantalla : End Class
Public Class ControlMuestrasEdit : Inherits Pantalla : End Class
Public Class MotorPromocionesReporteVentas2 : Inherits Pantalla : End Class
Public Class ListaVentasC : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class MotorPromocionesReporteVentasManuales : Inherits Pantalla : End Class
Public Class AnalisisMayoristaPed : Inherits Pantalla : End Class
Public Class MillasBenefit : Inherits Pantalla : End Class
Public Class GCCorporativo : Inherits Pantalla : End Class
Public Class TransferenciasConsignacionComercial : Inherits Pantalla : End Class
Public Class PromedioSerie : Inherits Pantalla : End Class
Public Class PedidosComercial : Inherits Pantalla : End Class
Public Class PlanLista : Inherits Pantalla : End Class
Public Class TarjetaAPReporte : Inherits Pantalla : End Class
Public Class DashboardBA : Inherits Pantalla : End Class
Public Class VentasFormasPago : Inherits Pantalla : End Class
Public Class PedidosOnline : Inherits Pantalla : End Class
Public Class FacturarPedidosLinio : Inherits Pantalla : End Class
Public Class HD_Visor_NC : Inherits Pantalla : End Class
Public Class ReposicionesTransferencias : Inherits Pantalla : End Class
Public Class analisisTRF : Inherits Pantalla : End Class
Public Class Man_MaestroRutas : Inherits Pantalla : End Class
Public Class MaestroRepo : Inherits Pantalla : End Class
Public Class Transferencias_Parametro : Inherits Pantalla : End Class
Public Class Man_ParametroMax : Inherits Pantalla : End Class
Public Class AnalisisSurtido : Inherits Pantalla : End Class
Public Class ReposicionesAnalisisVentas : Inherits Pantalla : End Class
Public Class Man_ParametroTiendaLinea : Inherits Pantalla : End Class
Public Class Man_Reposiciones_SOQ : Inherits Pantalla : End Class
Public Class DevolucionCD : Inherits Pantalla : End Class
Public Class PedidosECEnviadosDinet : Inherits Pantalla : End Class
Public Class AnalisisDistribucionPorOC : Inherits Pantalla : End Class
Public Class ReporteImportaciones : Inherits Pantalla : End Class
Public Class ReporteImportacionesGeneral : Inherits Pantalla : End Class
Public Class GuiaRemisionCorporativo : Inherits Pantalla : End Class
Public Class ImpresionMasivaDocumentos : Inherits Pantalla
    Public Property Codigo_documento As String
End Class
Public Class ImpresionEtiquetas : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class DetalleCodigos : Inherits Pantalla : End Class
Public Class AnalisisCompra : Inherits Pantalla : End Class
Public Class RPL : Inherits Pantalla : End Class
