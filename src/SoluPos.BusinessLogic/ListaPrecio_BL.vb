Imports SoluPos.BusinessEntities

''' <summary>The price lists (lista_precios_cabecera).</summary>
Public Class ListaPrecio_BL

    ''' <summary>The header of the price list (edit flags, currency), or an empty one when there is none.</summary>
    Public Shared Function Obtener_Cabecera(idlista As Integer) As ListaPrecio_BE
        Return If(Registro(Of ListaPrecio_BE)("SELECT * FROM lista_precios_cabecera WHERE idlista = @p0", idlista), New ListaPrecio_BE)
    End Function

End Class
