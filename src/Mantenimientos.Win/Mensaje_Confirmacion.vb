''' <summary>
''' Asks a Yes/No question. Answering sets Respuesta (True for Yes) and sets Tag to "1", which
''' tells the caller that the question was answered; closing it otherwise leaves Tag unset.
''' </summary>
Public Class Mensaje_Confirmacion
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Titulo As String
    Public Property Mensaje As String
    Public Property Respuesta As Boolean

    Friend WithEvents lblMensaje As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
    Public WithEvents btnSi As New Button With {.Text = "Sí", .DialogResult = DialogResult.Yes}
    Public WithEvents btnNo As New Button With {.Text = "No", .DialogResult = DialogResult.No}

    Public Sub New()
        Dim botones As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
        botones.Controls.AddRange({btnNo, btnSi})
        Controls.Add(lblMensaje)
        Controls.Add(botones)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        MaximizeBox = False
        MinimizeBox = False
        Size = New Size(420, 180)
        AcceptButton = btnSi
        CancelButton = btnNo
    End Sub

    Private Sub Mensaje_Confirmacion_Load(sender As Object, e As EventArgs) Handles Me.Load
        Text = Titulo
        lblMensaje.Text = Mensaje
    End Sub

    Private Sub Responder(sender As Object, e As EventArgs) Handles btnSi.Click, btnNo.Click
        Respuesta = sender Is btnSi
        Tag = "1"
    End Sub

End Class
