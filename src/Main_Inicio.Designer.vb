<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Main_Inicio
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.pnlModulos = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAdministrador = New System.Windows.Forms.Button()
        Me.pnlModulos.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlModulos
        '
        Me.pnlModulos.Controls.Add(Me.btnAdministrador)
        Me.pnlModulos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlModulos.Name = "pnlModulos"
        Me.pnlModulos.Padding = New System.Windows.Forms.Padding(12)
        '
        'btnAdministrador
        '
        Me.btnAdministrador.Name = "btnAdministrador"
        Me.btnAdministrador.Size = New System.Drawing.Size(180, 40)
        Me.btnAdministrador.Text = "Administrador"
        '
        'Main_Inicio
        '
        Me.ClientSize = New System.Drawing.Size(420, 300)
        Me.Controls.Add(Me.pnlModulos)
        Me.Name = "Main_Inicio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TalneRia ERP"
        Me.pnlModulos.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pnlModulos As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnAdministrador As System.Windows.Forms.Button
End Class
