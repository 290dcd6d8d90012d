''' <summary>The bank accounts and cash registers (m_cuenta_banco, alias a in the filters).</summary>
Public Class CuentaBanco_BL

    ''' <summary>The accounts that the SQL filter selects, with every column. The flag is not read.</summary>
    Public Shared Function Lista_CB(flag As Boolean, filtro As String) As DataTable
        Return Consultar("SELECT a.* FROM m_cuenta_banco a WHERE " & filtro & " ORDER BY a.idm_cuenta_banco")
    End Function

    ''' <summary>The point-of-sale cash registers of the branch (flag_pos 'S').</summary>
    Public Shared Function Lista_Cajas(idsucursal As Integer) As DataTable
        Return Consultar("SELECT a.* FROM m_cuenta_banco a WHERE a.flag_pos = 'S' AND a.idsucursal = @p0 ORDER BY a.idm_cuenta_banco", idsucursal)
    End Function

End Class
