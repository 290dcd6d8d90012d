Public Class Empresa_BE
    Public Property Direccion As String
    Public Property Telefono As String
    Public Property Cabecera_Reporte As String
    Public Property RUC As String
    ''' <summary>Packed ARGB colour of the company; 0 is none.</summary>
    Public Property Idcolor As Integer
    ''' <summary>Razón social.</summary>
    Public Property Empresa As String
    Public Property idsucursal_fiscal As Integer
    Public Property idsucursal_cd As Integer
    Public Property Flag_Agente_Retencion As String
    Public Property flag_agente_percepcion As String
    Public Property RiSunat As String
    Public Property DIRECCION_FISCAL1 As String
    Public Property DIRECCION_FISCAL2 As String
    ''' <summary>The e-invoice certificate: file name, password and its bytes (Nothing when none).</summary>
    Public Property Certificado_Nombre As String
    Public Property Certificado_Clave As String
    Public Property Certificado_pfx As Byte()
End Class
