<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Main_Inicio
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.pnlModulos = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAdministrador = New System.Windows.Forms.Button()
        Me.btnComercial = New System.Windows.Forms.Button()
        Me.btnInventarios = New System.Windows.Forms.Button()
        Me.btnInventarios_Externo = New System.Windows.Forms.Button()
        Me.btnInventarios_obras = New System.Windows.Forms.Button()
        Me.btnPos_Oline = New System.Windows.Forms.Button()
        Me.btnOperaciones = New System.Windows.Forms.Button()
        Me.btnCompras = New System.Windows.Forms.Button()
        Me.btnDistribucion = New System.Windows.Forms.Button()
        Me.btnProduccion = New System.Windows.Forms.Button()
        Me.btnFlota = New System.Windows.Forms.Button()
        Me.btnAsistencia = New System.Windows.Forms.Button()
        Me.btnDocumento = New System.Windows.Forms.Button()
        Me.btnBusinessIntelligence = New System.Windows.Forms.Button()
        Me.btnGerencial_Ventas = New System.Windows.Forms.Button()
        Me.btnHelp_Desk = New System.Windows.Forms.Button()
        Me.pnlModulos.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlModulos
        '
        Me.pnlModulos.Controls.Add(Me.btnAdministrador)
        Me.pnlModulos.Controls.Add(Me.btnComercial)
        Me.pnlModulos.Controls.Add(Me.btnInventarios)
        Me.pnlModulos.Controls.Add(Me.btnInventarios_Externo)
        Me.pnlModulos.Controls.Add(Me.btnInventarios_obras)
        Me.pnlModulos.Controls.Add(Me.btnPos_Oline)
        Me.pnlModulos.Controls.Add(Me.btnOperaciones)
        Me.pnlModulos.Controls.Add(Me.btnCompras)
        Me.pnlModulos.Controls.Add(Me.btnDistribucion)
        Me.pnlModulos.Controls.Add(Me.btnProduccion)
        Me.pnlModulos.Controls.Add(Me.btnFlota)
        Me.pnlModulos.Controls.Add(Me.btnAsistencia)
        Me.pnlModulos.Controls.Add(Me.btnDocumento)
        Me.pnlModulos.Controls.Add(Me.btnBusinessIntelligence)
        Me.pnlModulos.Controls.Add(Me.btnGerencial_Ventas)
        Me.pnlModulos.Controls.Add(Me.btnHelp_Desk)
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
        'btnComercial
        '
        Me.btnComercial.Name = "btnComercial"
        Me.btnComercial.Size = New System.Drawing.Size(180, 40)
        Me.btnComercial.Text = "Comercial"
        '
        'btnInventarios
        '
        Me.btnInventarios.Name = "btnInventarios"
        Me.btnInventarios.Size = New System.Drawing.Size(180, 40)
        Me.btnInventarios.Text = "Inventarios"
        '
        'btnInventarios_Externo
        '
        Me.btnInventarios_Externo.Name = "btnInventarios_Externo"
        Me.btnInventarios_Externo.Size = New System.Drawing.Size(180, 40)
        Me.btnInventarios_Externo.Text = "Almacén alterno"
        '
        'btnInventarios_obras
        '
        Me.btnInventarios_obras.Name = "btnInventarios_obras"
        Me.btnInventarios_obras.Size = New System.Drawing.Size(180, 40)
        Me.btnInventarios_obras.Text = "Inventarios de obras"
        '
        'btnPos_Oline
        '
        Me.btnPos_Oline.Name = "btnPos_Oline"
        Me.btnPos_Oline.Size = New System.Drawing.Size(180, 40)
        Me.btnPos_Oline.Text = "Punto de venta"
        '
        'btnOperaciones
        '
        Me.btnOperaciones.Name = "btnOperaciones"
        Me.btnOperaciones.Size = New System.Drawing.Size(180, 40)
        Me.btnOperaciones.Text = "Operaciones"
        '
        'btnCompras
        '
        Me.btnCompras.Name = "btnCompras"
        Me.btnCompras.Size = New System.Drawing.Size(180, 40)
        Me.btnCompras.Text = "Compras"
        '
        'btnDistribucion
        '
        Me.btnDistribucion.Name = "btnDistribucion"
        Me.btnDistribucion.Size = New System.Drawing.Size(180, 40)
        Me.btnDistribucion.Text = "Distribución"
        '
        'btnProduccion
        '
        Me.btnProduccion.Name = "btnProduccion"
        Me.btnProduccion.Size = New System.Drawing.Size(180, 40)
        Me.btnProduccion.Text = "Producción"
        '
        'btnFlota
        '
        Me.btnFlota.Name = "btnFlota"
        Me.btnFlota.Size = New System.Drawing.Size(180, 40)
        Me.btnFlota.Text = "Flota"
        '
        'btnAsistencia
        '
        Me.btnAsistencia.Name = "btnAsistencia"
        Me.btnAsistencia.Size = New System.Drawing.Size(180, 40)
        Me.btnAsistencia.Text = "Asistencia"
        '
        'btnDocumento
        '
        Me.btnDocumento.Name = "btnDocumento"
        Me.btnDocumento.Size = New System.Drawing.Size(180, 40)
        Me.btnDocumento.Text = "Documento"
        '
        'btnBusinessIntelligence
        '
        Me.btnBusinessIntelligence.Name = "btnBusinessIntelligence"
        Me.btnBusinessIntelligence.Size = New System.Drawing.Size(180, 40)
        Me.btnBusinessIntelligence.Text = "Business Intelligence"
        '
        'btnGerencial_Ventas
        '
        Me.btnGerencial_Ventas.Name = "btnGerencial_Ventas"
        Me.btnGerencial_Ventas.Size = New System.Drawing.Size(180, 40)
        Me.btnGerencial_Ventas.Text = "Gerencial de ventas"
        '
        'btnHelp_Desk
        '
        Me.btnHelp_Desk.Name = "btnHelp_Desk"
        Me.btnHelp_Desk.Size = New System.Drawing.Size(180, 40)
        Me.btnHelp_Desk.Text = "Help Desk"
        '
        'Main_Inicio
        '
        Me.ClientSize = New System.Drawing.Size(620, 420)
        Me.Controls.Add(Me.pnlModulos)
        Me.Name = "Main_Inicio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TalneRia ERP"
        Me.pnlModulos.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pnlModulos As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnAdministrador As System.Windows.Forms.Button
    Friend WithEvents btnComercial As System.Windows.Forms.Button
    Friend WithEvents btnInventarios As System.Windows.Forms.Button
    Friend WithEvents btnInventarios_Externo As System.Windows.Forms.Button
    Friend WithEvents btnInventarios_obras As System.Windows.Forms.Button
    Friend WithEvents btnPos_Oline As System.Windows.Forms.Button
    Friend WithEvents btnOperaciones As System.Windows.Forms.Button
    Friend WithEvents btnCompras As System.Windows.Forms.Button
    Friend WithEvents btnDistribucion As System.Windows.Forms.Button
    Friend WithEvents btnProduccion As System.Windows.Forms.Button
    Friend WithEvents btnFlota As System.Windows.Forms.Button
    Friend WithEvents btnAsistencia As System.Windows.Forms.Button
    Friend WithEvents btnDocumento As System.Windows.Forms.Button
    Friend WithEvents btnBusinessIntelligence As System.Windows.Forms.Button
    Friend WithEvents btnGerencial_Ventas As System.Windows.Forms.Button
    Friend WithEvents btnHelp_Desk As System.Windows.Forms.Button
End Class
