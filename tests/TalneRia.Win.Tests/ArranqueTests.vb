Imports System.Configuration
Imports SoluPos.BusinessEntities
Imports TalneRia.Win

Public Class ArranqueTests

    <Fact>
    Public Sub Bienvenida_muestra_titulo_version_y_copyright()
        Using f As New Bienvenida
            f.Show()
            Bombear()
            Assert.Equal("TalneRia ERP", f.ApplicationTitle.Text)
            Assert.Equal("Version 1.00", f.Version.Text)
            Assert.Equal("Copyright © TalneRia 2026", f.Copyright.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Credencial_vacia_o_invalida_alerta_y_no_pasa()
        Iniciar()
        Dim f As New Credencial
        f.Show()
        f.cmdAceptar.PerformClick()
        Assert.Contains("Ingrese una Indentificacion", Alertas())
        f.txtCredencial.EditValue = "CUALQUIER-CODIGO-123"
        f.cmdAceptar.PerformClick()
        Assert.Contains("Identificación Inválida, solicite a PROVEEDOR EJEMPLO S.A. una identificación", Alertas())
        Assert.True(f.Visible)
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        f.DialogResult = DialogResult.OK ' only so that closing the test's window does not end the test run
        f.Close()
    End Sub

    <Fact>
    Public Sub Cadena_Conexion_prueba_la_cadena_y_la_guarda()
        Iniciar()
        Dim f As New Cadena_Conexion
        f.Show()
        Bombear()
        Assert.Equal(CadenaPrueba, f.txtConexion.EditValue)

        f.txtConexion.EditValue = ""
        f.cmdAceptar.PerformClick()
        Assert.Contains("Ingrese una cadena de conexion", Alertas())

        f.txtConexion.EditValue = Text.RegularExpressions.Regex.Replace(CadenaPrueba, "Database=[^;]*", "Database=no_existe_bd")
        f.cmdAceptar.PerformClick()
        Assert.Contains("La cadena de conexion no es correcta", Alertas())
        Assert.True(f.Visible)

        Dim nueva = CadenaPrueba & ";Timeout=20"
        f.txtConexion.EditValue = nueva
        f.cmdAceptar.PerformClick()
        Try
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.False(f.Visible)
            Assert.Equal(nueva, General.Conexion_Evlalin)
            Assert.Contains(nueva, IO.File.ReadAllText(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile))
        Finally
            General.Conexion_Evlalin = CadenaPrueba
        End Try
    End Sub

    <Fact>
    Public Sub Main_Inicio_lista_los_modulos_y_abre_uno()
        Iniciar()
        Dim inicio = Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio
        inicio.Show()
        Assert.Equal(16, inicio.pnlModulos.Controls.Count)
        Assert.Equal("Administrador", inicio.pnlModulos.Controls(0).Text)
        inicio.btnAdministrador.PerformClick()
        Bombear()
        Dim admin = Application.OpenForms.OfType(Of Main_Administrador).Last()
        Assert.True(admin.Visible)
        Assert.False(inicio.Visible)
        Responder("Salir", "Yes")
        admin.Close()
    End Sub

End Class
