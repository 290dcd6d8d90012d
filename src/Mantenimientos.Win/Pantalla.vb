''' <summary>
''' A screen of the larger program whose content is not in these files: a window that shows its
''' name as title. The screens the module windows open inherit it.
''' </summary>
Public Class Pantalla
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Text = Me.GetType().Name
        Name = Me.GetType().Name
    End Sub

End Class
