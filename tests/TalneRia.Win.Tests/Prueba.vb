Imports System.Configuration
Imports SoluPos.BusinessEntities

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the tests share: the start behind the licence, waiting on the UI, answering dialogs, reading alerts.</summary>
Public Module Prueba

    Public ReadOnly CadenaPrueba As String = ConfigurationManager.ConnectionStrings("Conexion_Evlalin").ConnectionString

    ''' <summary>As the start does after the identification: AppSettings made writable; the credential set by the test.</summary>
    Public Sub Iniciar(Optional credencial As General.eCredencial = General.eCredencial.Publica)
        Configuracion.AppSettingsEditables.Instalar()
        ' As on the program's UI thread: BackgroundWorker reports back on this thread.
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        General.CredencialSistema = credencial
        If General.Conexion_Evlalin <> CadenaPrueba Then General.Conexion_Evlalin = CadenaPrueba
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Name = "AlertForm").ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Pumps the UI until the condition holds; fails after the time limit.</summary>
    Public Sub Esperar(condicion As Func(Of Boolean), Optional segundos As Integer = 120)
        Dim limite = Date.Now.AddSeconds(segundos)
        Do Until condicion()
            If Date.Now > limite Then Throw New TimeoutException("La condición no se cumplió a tiempo.")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Application.DoEvents()
    End Sub

    Public Sub Bombear(Optional milisegundos As Integer = 300)
        Dim limite = Date.Now.AddMilliseconds(milisegundos)
        Do While Date.Now < limite
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' When a modal window titled so opens (a Mensaje_Confirmacion or a MessageBox), presses its
    ''' button with that text. Runs on this thread's message loop, so it works inside ShowDialog.
    ''' </summary>
    Public Sub Responder(titulo As String, boton As String)
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                Dim ventana = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.Text = titulo)
                If ventana Is Nothing Then Exit Sub
                Dim b = Botones(ventana).FirstOrDefault(Function(x) x.Text.Replace("&", "").Equals(boton, StringComparison.OrdinalIgnoreCase))
                If b Is Nothing Then Exit Sub
                reloj.Stop()
                b.PerformClick()
            End Sub
        reloj.Start()
    End Sub

    Private Function Botones(c As Control) As IEnumerable(Of Button)
        Return c.Controls.OfType(Of Button).Concat(c.Controls.Cast(Of Control).SelectMany(Function(x) Botones(x)))
    End Function

    ''' <summary>Texts (caption, text, detail) of the open alert windows.</summary>
    Public Function Alertas() As List(Of String)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Name = "AlertForm").
            SelectMany(Function(f) f.Controls.Find("lblTitulo", True).Concat(f.Controls.Find("lblTexto", True)).Concat(f.Controls.Find("lblDetalle", True))).
            Select(Function(l) l.Text).ToList()
    End Function

    ''' <summary>Points the program at a database that cannot be reached, for the length of the action.</summary>
    Public Sub SinBaseDeDatos(accion As Action)
        General.Conexion_Evlalin = "Host=127.0.0.1;Port=1;Database=talneria_test;Username=talneria;Password=talneria;Timeout=2"
        Try
            accion()
        Finally
            General.Conexion_Evlalin = CadenaPrueba
        End Try
    End Sub

    Public Function Ajuste(clave As String) As String
        Return ConfigurationManager.AppSettings(clave)
    End Function

    ''' <summary>Opens a module window with its button in Main_Inicio, as the program does.</summary>
    Public Function AbrirDesdeInicio(Of T As Form)(boton As Button) As T
        Iniciar()
        Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio.Show()
        boton.PerformClick()
        Bombear()
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ''' <summary>Closes a module window, answering Yes to its question.</summary>
    Public Sub Cerrar(f As Form, Optional titulo As String = "Salir")
        Responder(titulo, "Yes")
        f.Close()
        Bombear()
    End Sub

    ''' <summary>Visible tabs of the window whose type is so named.</summary>
    Public Function Abiertas(f As Form, tipo As String) As Integer
        Return f.MdiChildren.Count(Function(c) c.Visible AndAlso c.GetType().Name = tipo)
    End Function

    ''' <summary>A second company for the user 1, for the change-company tests.</summary>
    Public Sub Segunda_Empresa()
        Ejecutar("INSERT INTO empresas (idempresa, empresa, ruc, direccion, telefono, cabecera_reporte, idcolor, flag_default) VALUES (2, 'EMPRESA DOS', '20200000002', 'Jr. Dos 200', '01-2000000', 'EMPRESA DOS S.A.C.', -65536, 'N') ON CONFLICT DO NOTHING")
        Ejecutar("INSERT INTO empresa_usuarios (idempresa, idusuario) VALUES (2, 1) ON CONFLICT DO NOTHING")
    End Sub

    Public Sub Ejecutar(sql As String, ParamArray valores() As Object)
        SoluPos.BusinessLogic.BaseDatos.Ejecutar(sql, valores)
    End Sub

    Public Function Escalar(sql As String, ParamArray valores() As Object) As Object
        Dim t = SoluPos.BusinessLogic.BaseDatos.Consultar(sql, valores)
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0)(0))
    End Function

    ''' <summary>No keeps the window; Yes closes it and Main_Inicio shows again.</summary>
    Public Sub CierraConPregunta(f As Form)
        Dim inicio = Global.TalneRia.Win.My.MyProject.Forms.Main_Inicio
        Assert.False(inicio.Visible)
        Responder("Salir", "No")
        f.Close()
        Assert.True(f.Visible)
        Cerrar(f)
        Assert.True(f.IsDisposed)
        Assert.True(inicio.Visible)
    End Sub

    ''' <summary>With the database down the window opens and its alert carries the error.</summary>
    Public Sub SinBaseDeDatosAvisa(Of T As {Form, New})()
        Iniciar()
        Dim f As T = Nothing
        SinBaseDeDatos(
            Sub()
                f = New T
                f.Show()
                Bombear()
                Assert.True(f.Visible)
                Dim avisos = Alertas()
                Assert.Contains("Comuniquese con el Departamento de Soporte Tecnico del Sistema", avisos)
                Assert.Contains(avisos, Function(a) a.Contains("127.0.0.1") OrElse a.Contains("connect") OrElse a.Contains("Connection"))
            End Sub)
        Cerrar(f) ' with the database back (Produccion reads the permissions again when it closes)
    End Sub

    ''' <summary>
    ''' With a tab open, picks the second company and then the first: the tabs close, the title and
    ''' both company keys follow, and the window's own values are checked by datos.
    ''' </summary>
    Public Sub CambiaDeEmpresa(f As Form, combo As DevExpress.XtraBars.BarEditItem, boton As DevExpress.XtraBars.BarItem, pantalla As String, Optional datos As Action(Of Integer) = Nothing)
        boton.PerformClick()
        Assert.Equal(1, Abiertas(f, pantalla))
        For Each n In {2, 1}
            combo.EditValue = n
            Bombear()
            Assert.Empty(f.MdiChildren.Where(Function(c) c.Visible))
            Assert.Equal({"EMPRESA PRINCIPAL", "EMPRESA DOS"}(n - 1), f.Text)
            Assert.Equal(CStr(n), Ajuste("idempresa"))
            Assert.Equal(CStr(n), Ajuste("codigo_empresa"))
            datos?.Invoke(n)
        Next
    End Sub

End Module
