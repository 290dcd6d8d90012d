' The screens that Main_Administrador opens.
Public Class Man_Estado : Inherits Pantalla : End Class
''' <summary>
''' Each screen here takes its caption and Name from its own type name through Pantalla's
''' constructor, so renaming a class changes what the user sees in the title bar.
''' </summary>
Public Class Man_Erp_Grupo : Inherits Pantalla : End Class
Public Class Man_Erp_Acceso : Inherits Pantalla : End Class
Public Class Man_Parametro_Edit : Inherits Pantalla : End Class
Public Class Usuario_Lista : Inherits Pantalla : End Class
Public Class Man_Empresa : Inherits Pantalla : End Class
Public Class Documentos : Inherits Pantalla : End Class
Public Class Man_SRI_Autorizacion : Inherits Pantalla : End Class
Public Class Man_Plantilla : Inherits Pantalla : End Class
''' <summary>
''' SerieDocumento, like Sucursales below, exposes Idmodulo as a plain settable property. An object
''' initializer on New assigns it after Pantalla's constructor has run, and if it is left unset it
''' reads 0.
''' </summary>
Public Class SerieDocumento : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class RankingTablas : Inherits Pantalla : End Class
Public Class Incidencias : Inherits Pantalla : End Class
Public Class EditorFormularios : Inherits Pantalla : End Class
Public Class Sucursales : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class BloqueosMacAddress : Inherits Pantalla : End Class
Public Class SysParametros : Inherits Pantalla : End Class
Public Class Man_Operadores : Inherits Pantalla : End Class
Public Class Man_CentrosComerciales : Inherits Pantalla : End Class
Public Class BandejaColasPedidos : Inherits Pantalla : End Class
Public Class BandejaColasTransferencias : Inherits Pantalla : End Class
Public Class FrmBandejaVentasEC : Inherits Pantalla : End Class
Public Class BandejaDescargaColas : Inherits Pantalla : End Class
