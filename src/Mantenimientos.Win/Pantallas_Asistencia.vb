' The screens that Main_Asistencia opens and no module window before it (see Pantallas_Comercial.vb).
Public Class MantenimientoDivision : Inherits Pantalla : End Class
''' <summary>
''' RegistroAsistencias and RegAsistencias are distinct types with no link between them. Each shows
''' its own type name as its caption through Pantalla, so the two windows are told apart only by
''' those names.
''' </summary>
Public Class MantenimientoGerencia : Inherits Pantalla : End Class
Public Class MantenimientoArea : Inherits Pantalla : End Class
Public Class MantenimientoCargo : Inherits Pantalla : End Class
Public Class RegistroAsistencias : Inherits Pantalla : End Class
Public Class RegAsistencias : Inherits Pantalla : End Class
Public Class DatosComplementariosTrabajador : Inherits Pantalla : End Class
Public Class AsignarHorario : Inherits Pantalla : End Class
Public Class RegistrarHorario : Inherits Pantalla : End Class
Public Class MantenimientoModalidad : Inherits Pantalla : End Class
Public Class AnalisisAsistencia : Inherits Pantalla : End Class
