' The screens that Main_Documento opens and no module window before it (see Pantallas_Comercial.vb).
Public Class Man_Almacen_Doc : Inherits Pantalla : End Class
Public Class Man_Zona_Doc : Inherits Pantalla : End Class
Public Class Man_AreaUbicacion_Doc : Inherits Pantalla : End Class
Public Class Man_Fila_Doc : Inherits Pantalla : End Class
Public Class RegistroDocumentos : Inherits Pantalla : End Class
Public Class Man_Ubicacion_Doc : Inherits Pantalla : End Class
Public Class Man_Tipo_Doc : Inherits Pantalla : End Class
