Imports TalneRia.Win

Public Class ActualizarBDTests

    Private Const Exito As String = "Se termino el Proceso de la actualizacion de la BD con exito"

    Private Shared Function Existe(tabla As String, Optional columna As String = Nothing) As Boolean
        Return CLng(Escalar("SELECT count(*) FROM information_schema.columns WHERE table_name = @p0 AND (@p1::text IS NULL OR column_name = @p1)", tabla, columna)) > 0
    End Function

    ''' <summary>Opens the window, chooses the pass, presses Actualizar and answers the confirmation.</summary>
    Private Shared Function Iniciar_Pasada(tipo As String, respuesta As String) As Actualizar_BD
        Dim f As New Actualizar_BD
        f.Show()
        f.rgTipoActualizacion.EditValue = tipo
        Responder("Actualizar la Base de Datos", respuesta)
        f.btnActualizar.PerformClick()
        Return f
    End Function

    Private Shared Sub Pasada_Con_Exito(tipo As String)
        Dim f = Iniciar_Pasada(tipo, "Sí")
        Assert.False(f.btnActualizar.Enabled)
        Assert.True(f.MarqueeProgressBarControl1.Visible)
        Esperar(Function() f.IsDisposed, 600)
        Assert.Contains(Exito, Alertas())
    End Sub

    <Fact>
    Public Sub Tablas_crea_las_tablas_y_puede_repetirse()
        Iniciar()
        Ejecutar("DROP TABLE IF EXISTS productos, sys_incidencias")
        Pasada_Con_Exito("TABLAS")
        Assert.True(Existe("productos"))
        Assert.True(Existe("sys_incidencias"))
        Assert.True(Existe("erp_acceso"))
        Iniciar()
        Pasada_Con_Exito("TABLAS")
    End Sub

    <Fact>
    Public Sub Campos_agrega_las_columnas_con_su_tipo_y_puede_repetirse()
        Iniciar()
        Pasada_Con_Exito("TABLAS")
        Ejecutar("ALTER TABLE sys_usuarios DROP COLUMN IF EXISTS email")
        Iniciar()
        Pasada_Con_Exito("CAMPOS")
        Assert.True(Existe("cabecera_documento_caja", "igv_adelantado"))
        Assert.True(Existe("sys_usuarios", "email"))
        ' The type follows the column's name.
        Dim tipo = Function(t As String, c As String) CStr(Escalar("SELECT data_type FROM information_schema.columns WHERE table_name = @p0 AND column_name = @p1", t, c))
        Assert.Equal("character", tipo("cabecera_documento_caja", "flag_ddelivery"))
        Assert.Equal("integer", tipo("cabecera_kardex", "idempresa"))
        Assert.Equal("character varying", tipo("productos", "codigo_botella"))
        Assert.Equal("numeric", tipo("cabecera_provision", "porc_renta"))
        Assert.Equal("timestamp without time zone", tipo("compras_proforma_proveedor_detalle", "fecha_entrega"))
        Iniciar()
        Pasada_Con_Exito("CAMPOS")
        Assert.Equal(12L, CLng(Escalar("SELECT count(*) FROM m_estados WHERE idestado BETWEEN 27 AND 40")))
    End Sub

    <Fact>
    Public Sub Responder_No_no_ejecuta_nada()
        Iniciar()
        Ejecutar("DROP TABLE IF EXISTS sys_incidencias")
        Dim f = Iniciar_Pasada("TABLAS", "No")
        Bombear(1000)
        Assert.True(f.btnActualizar.Enabled)
        Assert.False(f.MarqueeProgressBarControl1.Visible)
        Assert.True(f.Visible)
        Assert.False(Existe("sys_incidencias"))
        Assert.Empty(Alertas())
        f.Close()
    End Sub

    <Fact>
    Public Sub Un_fallo_avisa_con_el_mensaje_y_deja_la_ventana_abierta()
        Iniciar()
        Dim f As Actualizar_BD = Nothing
        SinBaseDeDatos(
            Sub()
                f = Iniciar_Pasada("TABLAS", "Sí")
                Esperar(Function() f.btnActualizar.Enabled, 120)
            End Sub)
        Dim avisos = Alertas()
        Assert.Contains("Comuniquese con el Departamento de Soporte Tecnico del Sistema", avisos)
        Assert.Contains(avisos, Function(a) a.Contains("127.0.0.1") OrElse a.Contains("connect") OrElse a.Contains("Connection"))
        Assert.True(f.Visible)
        Assert.False(f.MarqueeProgressBarControl1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Cerrar_durante_la_pasada_pregunta_y_la_ventana_espera_a_que_termine()
        Iniciar()
        ' A lock on the pass's first table keeps the worker busy until the answer is given.
        Dim f As Actualizar_BD
        Using bloqueo As New Npgsql.NpgsqlConnection(CadenaPrueba)
            bloqueo.Open()
            Dim tx = bloqueo.BeginTransaction()
            Call New Npgsql.NpgsqlCommand("LOCK TABLE cabecera_documento_caja IN ACCESS EXCLUSIVE MODE", bloqueo, tx).ExecuteNonQuery()
            f = Iniciar_Pasada("CAMPOS", "Sí")
            Responder("Salir", "No")
            f.Close()
            Assert.True(f.Visible)
            ' Yes leaves the window open until the pass ends and closes it.
            Responder("Salir", "Yes")
            f.Close()
            Assert.True(f.Visible)
        End Using
        Esperar(Function() f.IsDisposed, 600)
        Assert.Contains(Exito, Alertas())
    End Sub

    <Fact>
    Public Sub Accesos_registra_cada_programa_una_vez()
        For vuelta = 1 To 2
            Iniciar()
            Dim f As New Actualizar_BD_Accesos
            f.Show()
            Responder("Actualizar la Base de Datos", "Sí")
            f.btnActualizar.PerformClick()
            Assert.False(f.btnActualizar.Enabled)
            Esperar(Function() f.IsDisposed, 600)
            Assert.Contains(Exito, Alertas())
            Dim programas = GetType(SoluPos.BusinessLogic.Seguridad_BL).GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.DeclaredOnly).Select(Function(m) m.Name).ToArray()
            Assert.Equal(364, programas.Length)
            Assert.Equal(364L, CLng(Escalar("SELECT count(*) FROM erp_programas WHERE programa = ANY(@p0)", CObj(programas))))
            Assert.Equal("inventarios", Escalar("SELECT modulo FROM erp_programas WHERE programa = 'entradaConOC_inventarios'"))
        Next
    End Sub

End Class
