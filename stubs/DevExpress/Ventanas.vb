' Stand-in for the DevExpress AlertControl and XtraTabbedMdiManager, built on WinForms: an alert is a small
' window named "AlertForm" that closes itself after 5 seconds; tabbed MDI is a strip of tabs above the MDI
' client with the children shown maximised.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraBars.Alerter

    ''' <summary>
    ''' Show opens a non-modal, unowned "AlertForm" whose Text is the caption and whose Labels
    ''' lblTitulo, lblTexto and lblDetalle hold caption, text and hotTrackedText; tests find it in
    ''' Application.OpenForms.
    ''' </summary>
    Public Class AlertControl
        Inherits Component
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String, hotTrackedText As String, image As Image)
            Dim f As New VentanaAlerta(caption, text, hotTrackedText, image)
            f.Show()
        End Sub
    End Class

    Friend Class VentanaAlerta
        Inherits Form
        Private ReadOnly reloj As New Timer With {.Interval = 5000}

        Public Sub New(caption As String, texto As String, detalle As String, imagen As Image)
            Name = "AlertForm"
            Text = caption
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            TopMost = True
            StartPosition = FormStartPosition.Manual
            ClientSize = New Size(320, 100)
            Dim area = Screen.PrimaryScreen.WorkingArea
            Location = New Point(area.Right - Width - 8, area.Bottom - Height - 8)
            Dim x = 8
            If imagen IsNot Nothing Then
                Controls.Add(New PictureBox With {.Image = imagen, .SizeMode = PictureBoxSizeMode.Zoom, .Bounds = New Rectangle(8, 8, 48, 48)})
                x = 64
            End If
            Controls.Add(New Label With {.Name = "lblTitulo", .Text = caption, .Font = New Font(Font, FontStyle.Bold),
                                         .Bounds = New Rectangle(x, 8, 312 - x, 18)})
            Controls.Add(New Label With {.Name = "lblTexto", .Text = texto, .Bounds = New Rectangle(x, 28, 312 - x, 48)})
            Controls.Add(New Label With {.Name = "lblDetalle", .Text = detalle, .ForeColor = Color.RoyalBlue,
                                         .Bounds = New Rectangle(x, 78, 312 - x, 18)})
            AddHandler reloj.Tick, Sub() Close()
            reloj.Start()
        End Sub

        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            reloj.Dispose()
            MyBase.OnFormClosed(e)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTabbedMdi

    ''' <summary>
    ''' Once MdiParent is set, a strip "TabsMdi" docked at the top of that form lists its MDI children (one
    ''' tab button each, the active one checked, plus an "x" that closes it); a click activates the child;
    ''' the children are shown maximised.
    ''' </summary>
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize
        Private _padre As Form
        Private tira As ToolStrip
        Private ReadOnly vistos As New List(Of Form)
        Public Property ClosePageButtonShowMode As DevExpress.XtraTab.ClosePageButtonShowMode
        Public Property Controller As DevExpress.XtraBars.BarAndDockingController

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property MdiParent As Form
            Get
                Return _padre
            End Get
            Set(value As Form)
                If _padre IsNot Nothing Then
                    RemoveHandler _padre.MdiChildActivate, AddressOf HijoActivado
                    tira.Dispose()
                End If
                _padre = value
                If value Is Nothing Then Return
                tira = New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .Name = "TabsMdi", .Visible = False}
                value.Controls.Add(tira)
                AddHandler value.MdiChildActivate, AddressOf HijoActivado
            End Set
        End Property

        Private Sub HijoActivado(sender As Object, e As EventArgs)
            Dim h = _padre.ActiveMdiChild
            If h IsNot Nothing Then
                If Not vistos.Contains(h) Then
                    vistos.Add(h)
                    AddHandler h.FormClosed, Sub() Quitar(h)
                    AddHandler h.Disposed, Sub() Quitar(h)
                    AddHandler h.TextChanged, Sub() Pintar()
                End If
                If h.WindowState <> FormWindowState.Maximized Then h.WindowState = FormWindowState.Maximized
            End If
            Pintar()
        End Sub

        Private Sub Quitar(h As Form)
            vistos.Remove(h)
            Pintar()
        End Sub

        Private Sub Pintar()
            If tira Is Nothing OrElse tira.IsDisposed Then Return
            tira.Items.Clear()
            For Each h In vistos.ToArray()
                Dim hijo = h
                Dim pestana As New ToolStripButton(hijo.Text) With {.Checked = hijo Is _padre.ActiveMdiChild, .Tag = hijo}
                AddHandler pestana.Click, Sub() hijo.Activate()
                Dim cerrar As New ToolStripButton("x") With {.ToolTipText = "Cerrar"}
                AddHandler cerrar.Click, Sub() hijo.Close()
                tira.Items.Add(pestana)
                tira.Items.Add(cerrar)
            Next
            tira.Visible = vistos.Count > 0
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
