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

    Public Sub Ejecutar(sql As String, ParamArray valores() As Object)
        SoluPos.BusinessLogic.BaseDatos.Ejecutar(sql, valores)
    End Sub

    Public Function Escalar(sql As String, ParamArray valores() As Object) As Object
        Dim t = SoluPos.BusinessLogic.BaseDatos.Consultar(sql, valores)
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0)(0))
    End Function

End Module
