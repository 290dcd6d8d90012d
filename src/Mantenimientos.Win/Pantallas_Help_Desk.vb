' The screens that Main_Help_Desk opens and no module window before it (see Pantallas_Comercial.vb).
Public Class BuscarDocumentosVentas : Inherits Pantalla : End Class
Public Class HD_NC_Pendientes_Fusion : Inherits Pantalla : End Class
Public Class HD_Visor_TxT_Dinet : Inherits Pantalla : End Class
