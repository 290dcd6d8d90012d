' The screens that Main_Produccion opens and no module window before it (see Pantallas_Comercial.vb).
Public Class ProductosProceso : Inherits Pantalla : End Class
''' <summary>
''' Man_fase and every class after it down to AnalisisOD add no members, so each has only what
''' Pantalla gives it.
''' </summary>
Public Class Man_fase : Inherits Pantalla : End Class
Public Class Man_Responsable : Inherits Pantalla : End Class
Public Class OrdenDesarrollo : Inherits Pantalla : End Class
Public Class PresupuestadoEjecutado_Textil : Inherits Pantalla : End Class
Public Class Man_Auditores : Inherits Pantalla : End Class
Public Class Man_Colecciones : Inherits Pantalla : End Class
''' <summary>
''' Historial_OP, like its neighbours, takes no settings from the code that opens it.
''' </summary>
Public Class Historial_OP : Inherits Pantalla : End Class
Public Class Orden_Desarrollo_Reporte : Inherits Pantalla : End Class
Public Class Ordenes_Produccion : Inherits Pantalla : End Class
Public Class Man_Patronistas : Inherits Pantalla : End Class
Public Class Reporte_Colecciones : Inherits Pantalla : End Class
Public Class AnalisisOD : Inherits Pantalla : End Class
