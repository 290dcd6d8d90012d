''' <summary>Enums of the access rules.</summary>
Public Module Definiciones

    ''' <summary>Values are the access types stored in ERP_Acceso.</summary>
    Public Enum eTipoAcceso
        Ver = 1
    End Enum

End Module
