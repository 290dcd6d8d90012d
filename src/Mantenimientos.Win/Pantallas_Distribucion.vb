' The screens that Main_Distribucion opens and no module window before it (see Pantallas_Comercial.vb).
Public Class LiquidacionCaja : Inherits Pantalla : End Class
Public Class CuentaCorrienteClientes : Inherits Pantalla : End Class
Public Class DepositosGarantias : Inherits Pantalla : End Class
''' <summary>
''' Tipo_movimiento is an Integer, so a screen opened without it sees 0. Transferencia_cheques below
''' starts False, and Zonas.Tipo starts Nothing.
''' </summary>
Public Class Tran_Movimiento_Cuenta_Banco_Ingreso : Inherits Pantalla
    Public Property Tipo_movimiento As Integer
End Class
Public Class Tran_Transferencia_Banco : Inherits Pantalla
    Public Property Transferencia_cheques As Boolean
End Class
Public Class ReporteLiquidacionCaja : Inherits Pantalla : End Class
Public Class Zonas : Inherits Pantalla
    Public Property Tipo As String
End Class
Public Class AnalisisDistribucion : Inherits Pantalla : End Class
Public Class AnalisisStockTalratro : Inherits Pantalla : End Class
Public Class ResumenLiquidacionCajaDiario : Inherits Pantalla : End Class
Public Class Comisiones : Inherits Pantalla : End Class
''' <summary>
''' RercordVendedores and RercordClientes appear in their captions exactly as spelled, since the
''' caption is the type name.
''' </summary>
Public Class RercordVendedores : Inherits Pantalla : End Class
Public Class RercordClientes : Inherits Pantalla : End Class
Public Class IngresoCajaVendedor : Inherits Pantalla : End Class
Public Class CuentaCorrienteVendedores : Inherits Pantalla : End Class
