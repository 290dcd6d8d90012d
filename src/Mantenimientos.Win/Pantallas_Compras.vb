' The screens that Main_Compras opens and no module window before it (see Pantallas_Comercial.vb).
Public Class Man_Area_Trabajo : Inherits Pantalla
    ''' <summary>
    ''' Man_Area_Trabajo is the only screen in this file with a property, and an Idmodulo left unset
    ''' reads 0.
    ''' </summary>
    Public Property Idmodulo As Integer
End Class
Public Class Tran_Proforma : Inherits Pantalla : End Class
Public Class TranAcuerdoProveedor : Inherits Pantalla : End Class
Public Class HistorialPrecios : Inherits Pantalla : End Class
Public Class bandejaAprobacionAC : Inherits Pantalla : End Class
Public Class aprobaciones : Inherits Pantalla : End Class
Public Class bandejaAprobacionMultipleOC : Inherits Pantalla : End Class
Public Class TipoAprobadores : Inherits Pantalla : End Class
Public Class GrupoAprobadores : Inherits Pantalla : End Class
Public Class StockMRP : Inherits Pantalla : End Class
Public Class bandejaAprobacionPPTO : Inherits Pantalla : End Class
Public Class LugarEntrega : Inherits Pantalla : End Class
Public Class ResumenCompras : Inherits Pantalla : End Class
Public Class TendenciaPrecios : Inherits Pantalla : End Class
Public Class AnalisisPPTO : Inherits Pantalla : End Class
Public Class RankingProveedor : Inherits Pantalla : End Class
''' <summary>
''' RankingProductos is distinct from RankingProductosComercial among the commercial screens, which
''' carries Idmodulo. This one carries nothing, and the two windows have different captions because
''' each shows its own type name.
''' </summary>
Public Class RankingProductos : Inherits Pantalla : End Class
Public Class Importaciones : Inherits Pantalla : End Class
Public Class ABCCompras : Inherits Pantalla : End Class
Public Class BandejaDesaprobacionOC : Inherits Pantalla : End Class
Public Class SeguimientoSC : Inherits Pantalla : End Class
Public Class ConceptosImportaciones : Inherits Pantalla : End Class
Public Class AnalisisEstadosSolicitudes : Inherits Pantalla : End Class
Public Class ComprasPorFamilia : Inherits Pantalla : End Class
Public Class CriteriosExterior : Inherits Pantalla : End Class
Public Class ProcesamientoSCOC : Inherits Pantalla : End Class
''' <summary>
''' The lowercase start of names such as bandejaAprobacionMultipleOCCorporativa shows in the caption
''' exactly as typed, because Pantalla copies the type name verbatim.
''' </summary>
Public Class bandejaAprobacionMultipleOCCorporativa : Inherits Pantalla : End Class
Public Class AnalisisDistribucionOC : Inherits Pantalla : End Class
Public Class PackingList : Inherits Pantalla : End Class
Public Class ProveedorVsCuentaBanco : Inherits Pantalla : End Class
Public Class TipoEmbarque : Inherits Pantalla : End Class
Public Class Puerto : Inherits Pantalla : End Class
Public Class FactorImportacionProveedor : Inherits Pantalla : End Class
Public Class SolicitudesRecepcion : Inherits Pantalla : End Class
''' <summary>
''' CompraDirecta, the last screen here, is a bare screen like most: it has no properties, and its
''' caption comes from its type name.
''' </summary>
Public Class CompraDirecta : Inherits Pantalla : End Class
