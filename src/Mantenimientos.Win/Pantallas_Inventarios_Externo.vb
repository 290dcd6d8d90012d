' The screens that Main_Inventarios_Externo opens and no module window before it (see Pantallas_Comercial.vb).
Public Class MarcasVehiculo : Inherits Pantalla : End Class
Public Class ModelosVehiculos : Inherits Pantalla : End Class
Public Class GuiasXTrf : Inherits Pantalla : End Class
Public Class ParteMovInternos : Inherits Pantalla
    Public Property Idmodulo As Integer
    Public Property BotonOC As Boolean
End Class
Public Class DashboardExterno : Inherits Pantalla : End Class
