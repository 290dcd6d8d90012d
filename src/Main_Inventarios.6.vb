Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports DevExpress.XtraBars
Imports Utilitarios
Imports System.Deployment.Application
Imports System.ComponentModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Requerido por el Diseñador de formularios Windows Forms

End Class
