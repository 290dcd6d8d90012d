''' <summary>Enums of the access rules, and the machine's name and date text.</summary>
Public Module Definiciones

    ''' <summary>Values are the access types stored in ERP_Acceso.</summary>
    Public Enum eTipoAcceso
        Ver = 1
        Consultar = 2
        Consulta = 3
        Acceso = 4
        General = 5
        Leer = 6
        Escritura = 7
        Explorar = 8
        TIPO_REGISTRO = 9
        TienePermisos = 10
    End Enum

    ''' <summary>The name of this machine.</summary>
    Public Function Maquina() As String
        Return Environment.MachineName
    End Function

    ''' <summary>A date and time as text, year first (no slashes).</summary>
    Public Function MiFecha(fecha As Date) As String
        Return fecha.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

End Module
