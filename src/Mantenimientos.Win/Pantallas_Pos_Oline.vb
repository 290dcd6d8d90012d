' The screens that Main_Pos_Oline opens and no module window before it (see Pantallas_Comercial.vb).
Public Class Man_Caja_Registradora : Inherits Pantalla : End Class
Public Class ListaVentas : Inherits Pantalla
    Public Property Idmodulo As Integer
    Public Property TBTarjeta As DataTable
End Class
Public Class Con_Movimiento_Cuenta_Banco : Inherits Pantalla
    Public Property Flag_pos As Boolean
    Public Property Idmodulo As Integer
End Class
Public Class FacturaBoleta : Inherits Pantalla
    Public Property flag_docManual As String
    Public Property Codigo_Documento As String
End Class
Public Class LocalOrigen : Inherits Pantalla
    Public Property FlagOrigen As String
End Class
Public Class FacturaBoletaNotaCreditoLocal : Inherits Pantalla
    Public Property FlagDocManual As String
    Public Property Codigo_Documento As String
    Public Property serie_documento As String
    Public Property Documento As String
    Public Property Idtransaccion As Integer
    Public Property tipo_doc_ref As String
End Class
Public Class VentaRapidaNuevaNCLocal : Inherits Pantalla
    Public Property serie_Ref As String
    Public Property Documento_Ref As String
    Public Property Codigo_Documento_Ref As String
    Public Property Flag_DocManual_Ref As String
    Public Property Idtransaccion As Integer
    Public Property tipo_doc_Ref As String
    Public Property Flag_Origen_NC As String
    Public Property Origen_NC As String
    Public Property Codigo_Doc As String
End Class
Public Class FacturaBoletaNotaCreditoRemoto : Inherits Pantalla
    Public Property Codigo_Documento As String
    Public Property Numero_Serie As String
    Public Property Numero_Documento As String
    Public Property FlagDocManual As String
    Public Property idtransaccion As Integer
    Public Property tipo_doc_ref As String
End Class
Public Class StockConListaPrecios : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ProductosVendidos : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class DevolucionDinero : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class PuntosChicMarefa_edit : Inherits Pantalla : End Class
Public Class PuntosChicMarefa : Inherits Pantalla
    Public Property Saldos As Boolean
    Public Property Movimientos As Boolean
    Public Property BotonImpresion As String
End Class
Public Class TipoDespacho : Inherits Pantalla
    Public Property Flag_regular As String
    Public Property Form_regular As Form
    Public Property Flag_consignacion As String
    Public Property Form_consignacion As Form
    Public Property Flag_merma As String
    Public Property Form_merma As Form
    Public Property Formulario As Form
    Public Property Idmodulo As Integer
End Class
Public Class TransferenciasConsignacion : Inherits Pantalla : End Class
Public Class RecepcionDespachosMerma : Inherits Pantalla : End Class
Public Class Tran_GiftCard : Inherits Pantalla
    Public Property Idmodulo As Integer
    Public Property TBTarjeta As DataTable
End Class
Public Class Tran_Cuentas_x_Cobrar : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class TransferenciasTiendas : Inherits Pantalla : End Class
Public Class AvanceMeta : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class SeguimientoTransferencias : Inherits Pantalla : End Class
Public Class RegAsistencia : Inherits Pantalla : End Class
Public Class ProductosOC_Ventas : Inherits Pantalla : End Class
Public Class VentasVendedorRDCDetalle : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
