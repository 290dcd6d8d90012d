' Extends the ribbon form with a helper field and two public auto-properties that callers can set
' and read.
Imports SoluPos.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Dim BE_Aux As Auxiliar_BE

    Public Property ventana_no_cierra As String
    ''' <summary>
    ''' Holds Nothing until something assigns it, so readers should check for that first.
    ''' </summary>
    Public Property TB_Configuracion As DataTable

End Class
