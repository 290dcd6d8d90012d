' The screens that Main_BusinessIntelligence opens and no module window before it (see Pantallas_Comercial.vb).
Public Class DMMovimientos : Inherits Pantalla : End Class
''' <summary>
''' None of these screens declares properties, so the opener has nothing to set before showing one.
''' Caption and Name come straight from the type name, underscores included, as with
''' DMVentasTXD_B2B.
''' </summary>
Public Class DMProfundidad : Inherits Pantalla : End Class
Public Class DMVentas : Inherits Pantalla : End Class
Public Class DMVentasEdit : Inherits Pantalla : End Class
Public Class DMProfundidadGV : Inherits Pantalla : End Class
Public Class DMClientes : Inherits Pantalla : End Class
Public Class DMVentasTXD : Inherits Pantalla : End Class
Public Class DMAnalisisXcanal : Inherits Pantalla : End Class
Public Class DMVentasTXD_B2B : Inherits Pantalla : End Class
Public Class DMTXD_B2B : Inherits Pantalla : End Class
Public Class DMVentasMetas : Inherits Pantalla : End Class
