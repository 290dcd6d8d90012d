''' <summary>The point-of-sale cash registers: the accounts of CuentaBanco_BL, under the name the sales window uses.</summary>
Public Class Cuenta_Banco_POS_BL
    Inherits CuentaBanco_BL
End Class
