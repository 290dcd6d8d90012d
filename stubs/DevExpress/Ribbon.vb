' Stand-in for the DevExpress Ribbon controls (RibbonForm, RibbonControl, RibbonPage, RibbonPageGroup,
' RibbonStatusBar, ApplicationMenu, RibbonMiniToolbar), built on WinForms: the ribbon is a TabControl with one
' tab per visible page, a GroupBox per visible group and a button per visible item; the status bar shows its
' items in a strip; colour scheme and style are held.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Above
        Below
        Hidden
    End Enum

    Public Enum RibbonControlColorScheme
        [Default] = 0
        Blue = 2
        Orange = 3
        Green = 4
        Magenta = 5
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2010
    End Enum

    ''' <summary>An XtraForm with a ribbon; IsInitializing is True from construction until Load has run.</summary>
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Private iniciando As Boolean = True
        ''' <summary>
        ''' Only held: unlike a DevExpress RibbonForm, which draws the ribbon into its title bar,
        ''' this stub form draws no part of the ribbon there.
        ''' </summary>
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar

        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return iniciando
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            Try
                MyBase.OnLoad(e)
            Finally
                iniciando = False
            End Try
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New Coleccion(Of BarItem)
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Private _visible As Boolean = True
        Private _text As String = ""
        Friend pagina As RibbonPage
        Friend vista As Control
        Public Property Name As String = ""
        ''' <summary>
        ''' Only held: the stub's GroupBox shows no caption button, where DevExpress shows one in
        ''' the group caption when this is True.
        ''' </summary>
        Public Property ShowCaptionButton As Boolean = True
        Public Property AllowTextClipping As Boolean = True
        Public ReadOnly Property ItemLinks As New Coleccion(Of BarItem)

        Public Sub New()
            AddHandler ItemLinks.Cambio, Sub() pagina?.Cambio()
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If vista IsNot Nothing Then vista.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If vista IsNot Nothing Then vista.Visible = value
            End Set
        End Property
    End Class

    Public Class RibbonPage
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Friend ribbon As RibbonControl
        Public Property Name As String = ""
        Public ReadOnly Property Groups As New Coleccion(Of RibbonPageGroup)

        Public Sub New()
            AddHandler Groups.Cambio, Sub() Cambio()
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Cambio()
            End Set
        End Property

        ''' <summary>A hidden page gets no tab.</summary>
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                Cambio()
            End Set
        End Property

        Friend Sub Cambio()
            For Each g In Groups
                g.pagina = Me
            Next
            ribbon?.Reconstruir()
        End Sub
    End Class

    ''' <summary>
    ''' Docked at the top: a strip with the quick-access toolbar items (left) and the page-header items
    ''' (right), then a TabControl, one tab per visible page, each tab a GroupBox per group (hidden while the group's
    ''' Visible is False) holding one button per item; item changes show at once.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Private iniciando As Boolean
        Private formaEnganchada As Form
        Private ReadOnly cabecera As New Panel With {.Dock = DockStyle.Top, .Height = 30, .Name = "Cabecera"}
        Private ReadOnly pestanas As New TabControl With {.Dock = DockStyle.Fill, .Name = "Paginas"}
        Public ReadOnly Property Items As New Coleccion(Of BarItem)
        Public ReadOnly Property Pages As New Coleccion(Of RibbonPage)
        Public ReadOnly Property PageHeaderItemLinks As New Coleccion(Of BarItem)
        Public ReadOnly Property RepositoryItems As New Coleccion(Of RepositoryItem)
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        ''' <summary>
        ''' The stub draws no application button, so this text and ApplicationIcon are only held and
        ''' never shown, unlike DevExpress, whose ribbon has an application button.
        ''' </summary>
        Public Property ApplicationButtonText As String
        Public Property ApplicationIcon As Bitmap
        ''' <summary>
        ''' Not read: Reconstruir puts the quick-access items in the header strip whatever this
        ''' says, even Hidden, which hides that toolbar in DevExpress.
        ''' </summary>
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property Controller As BarAndDockingController
        Public Property StatusBar As RibbonStatusBar
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' This and RibbonStyle are only held: the stub's TabControl keeps the plain WinForms look,
        ''' while DevExpress repaints the ribbon in the chosen scheme and style.
        ''' </summary>
        Public Property ColorScheme As RibbonControlColorScheme
        Public Property RibbonStyle As RibbonControlStyle
        Public Property AutoSizeItems As Boolean

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(pestanas)
            Controls.Add(cabecera)
            AddHandler Pages.Cambio, Sub()
                                         For Each p In Pages
                                             p.ribbon = Me
                                         Next
                                         Reconstruir()
                                     End Sub
            AddHandler PageHeaderItemLinks.Cambio, Sub() Reconstruir()
            AddHandler Toolbar.ItemLinks.Cambio, Sub() Reconstruir()
        End Sub

        ''' <summary>The height is the ribbon's own (header, tabs, one row of groups), whatever Size says.</summary>
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, width, 172, specified)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            iniciando = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            iniciando = False
            Reconstruir()
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            Dim f = FindForm()
            If f IsNot Nothing AndAlso f IsNot formaEnganchada Then
                formaEnganchada = f
                Atajos.Enganchar(f, Items)
            End If
        End Sub

        Friend Sub Reconstruir()
            If iniciando Then Return
            SuspendLayout()
            Dim elegida = pestanas.SelectedIndex
            For Each tp In pestanas.TabPages.Cast(Of TabPage).ToList()
                tp.Dispose()
            Next
            pestanas.TabPages.Clear()
            For Each pagina In Pages.Where(Function(p) p.Visible)
                Dim tp As New TabPage(pagina.Text) With {.Name = pagina.Name}
                Dim fila As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                For Each grupo In pagina.Groups
                    Dim gb As New GroupBox With {.Text = grupo.Text, .Name = grupo.Name, .Visible = grupo.Visible}
                    Dim botones As New FlowLayoutPanel With {.Location = New Point(3, 16), .WrapContents = False}
                    ' The group fits its visible buttons (recomputed when an item shows or hides).
                    AddHandler botones.Layout, Sub()
                                                   Dim medida = botones.GetPreferredSize(Size.Empty)
                                                   If botones.Size <> medida Then botones.Size = medida
                                                   gb.Size = New Size(medida.Width + 6, medida.Height + 19)
                                               End Sub
                    For Each it In grupo.ItemLinks
                        botones.Controls.Add(it.CrearVista(True))
                    Next
                    gb.Controls.Add(botones)
                    grupo.vista = gb
                    fila.Controls.Add(gb)
                Next
                tp.Controls.Add(fila)
                pestanas.TabPages.Add(tp)
            Next
            If elegida >= 0 AndAlso elegida < pestanas.TabPages.Count Then pestanas.SelectedIndex = elegida
            Atajos.Llenar(cabecera, Toolbar.ItemLinks, PageHeaderItemLinks, False)
            ResumeLayout()
        End Sub
    End Class

    ''' <summary>Docked at the bottom: its items in a strip, right-aligned items on the right.</summary>
    Public Class RibbonStatusBar
        Inherits Control
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New Coleccion(Of BarItem)

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 27
            AddHandler ItemLinks.Cambio, Sub() Atajos.Llenar(Me, ItemLinks.Where(Function(i) i.Alignment <> BarItemLinkAlignment.Right),
                                                             ItemLinks.Where(Function(i) i.Alignment = BarItemLinkAlignment.Right), False)
        End Sub
    End Class

    ''' <summary>Holds the items added to it; the stand-in ribbon does not open it.</summary>
    Public Class ApplicationMenu
        Inherits PopupMenu
        Public ReadOnly Property ItemLinks As New Coleccion(Of BarItem)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class RibbonMiniToolbar
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
