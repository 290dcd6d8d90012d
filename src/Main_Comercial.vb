Partial Public Class Main_Comercial
 Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Windows Forms Designer generated code "

 'Form overrides dispose to clean up the component list.
 <System.Diagnostics.DebuggerNonUserCode()> _
 Protected Overrides Sub Dispose(ByVal disposing As Boolean)
  ' From a finalizer, managed components may already be finalized, so they are skipped.
  If disposing Then
   If Not (components Is Nothing) Then
    components.Dispose()
   End If
  End If
  ' Base cleanup must run on both paths.
  MyBase.Dispose(disposing)
 End Sub

 'Required by the Windows Form Designer
 Private components As System.ComponentModel.IContainer

#End Region

End Class
