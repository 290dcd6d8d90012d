' The screens that Main_Operaciones opens and no module window before it (see Pantallas_Comercial.vb).
Public Class Man_ParametrosEdit : Inherits Pantalla : End Class
Public Class Man_Localizacion : Inherits Pantalla : End Class
''' <summary>
''' Only CierreCaja and Man_Conceptos_Gastos in this list take an Idmodulo; it is an Integer, so it
''' is 0 until set.
''' </summary>
Public Class CierreCaja : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class PuntosSolviLio_edit : Inherits Pantalla : End Class
Public Class Man_Tipo_Localizacion : Inherits Pantalla : End Class
Public Class Man_Incidentes : Inherits Pantalla : End Class
''' <summary>
''' Saldos and Movimientos are separate switches, both False until set; BotonImpresion is text, so
''' it is Nothing until set.
''' </summary>
Public Class PuntosChicGaldabex : Inherits Pantalla
    Public Property Saldos As Boolean
    Public Property Movimientos As Boolean
    Public Property BotonImpresion As String
End Class
Public Class Man_Conceptos_Gastos : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class AnalisisGastos : Inherits Pantalla : End Class
