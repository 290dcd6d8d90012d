''' <summary>The payment methods of the sales point (m_forma_pagoventa).</summary>
Public Class FormaPagoComercial_BL

    ''' <summary>
    ''' The credit cards (flag_tarjeta_credito 'S') that the SQL filter selects (all with ""):
    ''' codigo_forma_pagoventa, forma_pagoventa and, with "S", imagen.
    ''' </summary>
    Public Shared Function Listar_Todos_Tarjetas_Credito(con_imagen As String, filtro As String) As DataTable
        Return Consultar("SELECT codigo_forma_pagoventa, forma_pagoventa" & If(con_imagen = "S", ", imagen", "") & " FROM m_forma_pagoventa WHERE flag_tarjeta_credito = @p0" &
                         If(filtro = "", "", " AND " & filtro) & " ORDER BY codigo_forma_pagoventa", "S")
    End Function

    ''' <summary>Every payment method: codigo_forma_pagoventa, forma_pagoventa, flag_gift_card, flag_tarjeta_credito.</summary>
    Public Shared Function ListarTodosPos() As DataTable
        Return Consultar("SELECT codigo_forma_pagoventa, forma_pagoventa, flag_gift_card, flag_tarjeta_credito FROM m_forma_pagoventa ORDER BY codigo_forma_pagoventa")
    End Function

End Class
