' Designer-side half of a DevExpress ribbon form: it releases the designer component container on
' disposal and declares ribbon, status-bar and button items WithEvents so handlers can attach to
' them with Handles clauses, plus a few form-level fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Operaciones
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not during finalization, and only
        ' if the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base RibbonForm cleanup runs in every case, after the components.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnTipoCambio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConceptosGastos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnReporteGastos As DevExpress.XtraBars.BarButtonItem



    ''' <summary>
    ''' Starts as Nothing, so code must check it before indexing.
    ''' </summary>
    Dim Filas_Empresa() As DataRow

    Dim BE_Aux As SoluPos.BusinessEntities.Persona_BE

    ''' <summary>
    ''' Value-type fields start at 0 and False until assigned.
    ''' </summary>
    Dim codigo_marca_sucursal As Integer
    Dim flag_promocion_cruzada As Boolean
End Class
