' The screens that Main_Flota opens and no module window before it (see Pantallas_Comercial.vb).
Public Class TipoVehiculo : Inherits Pantalla : End Class
Public Class Conductor : Inherits Pantalla : End Class
Public Class UnidadVehicular : Inherits Pantalla : End Class
