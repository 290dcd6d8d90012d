' Stand-in for the DevExpress utility types (Utils appearance and enums, LookAndFeel, Skins, UserSkins (Office, Bonus),
' XtraGauges digital background, XtraTab enum), built on WinForms/System.Drawing: they hold their values.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Reflection

Namespace DevExpress.Utils

    ''' <summary>Collection with AddRange that tells its owner when it changes.</summary>
    Public Class Coleccion(Of T)
        Inherits Collection(Of T)
        Public Event Cambio As EventHandler

        Public Sub AddRange(elementos As T())
            For Each e In elementos
                Items.Add(e)
            Next
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AppearanceObject
        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _font As Font
        Public Event Changed As EventHandler

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class TextOptions
        Public Property WordWrap As WordWrap
    End Class

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum ProgressAnimationMode
        [Default]
        Cycle
        PingPong
        Infinite
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        ''' <summary>The application's look and feel.</summary>
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property SkinName As String = "DevExpress Style"
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean

        ''' <summary>
        ''' Only stores the name and sets the style: unlike DevExpress, which applies the skin to
        ''' the controls using the default look and feel, nothing is repainted here.
        ''' </summary>
        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            Style = LookAndFeelStyle.Skin
        End Sub
    End Class

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum
End Namespace

Namespace DevExpress.Skins
    Public Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager
        Public Shared Property FormSkinsEnabled As Boolean
        Private ReadOnly ensamblados As New List(Of Assembly)

        ''' <summary>
        ''' Only recorded: nothing reads this list, so registering adds no skins, unlike DevExpress,
        ''' which makes the assembly's skins available by name.
        ''' </summary>
        Public Sub RegisterAssembly(ensamblado As Assembly)
            If Not ensamblados.Contains(ensamblado) Then ensamblados.Add(ensamblado)
        End Sub
        ''' <summary>
        ''' Only sets the flag: DevExpress then draws skinned form borders and title bars, which the
        ''' stub forms never do.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
            FormSkinsEnabled = True
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    ''' <summary>The Office skins assembly marker: callers only take GetType(OfficeSkins).Assembly.</summary>
    Public Class OfficeSkins
    End Class

    ''' <summary>The Bonus skins assembly marker: callers only take GetType(BonusSkins).Assembly.</summary>
    Public Class BonusSkins
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Core.Base
    Public Structure PointF2D
        Public Property X As Single
        Public Property Y As Single
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure
End Namespace

Namespace DevExpress.XtraGauges.Core.Model
    Public Enum DigitalBackgroundShapeSetType
        [Default]
        BottomTrapez
        Style8
    End Enum
End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Digital
    Public Class DigitalBackgroundLayerComponent
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property TopLeft As DevExpress.XtraGauges.Core.Base.PointF2D
        Public Property BottomRight As DevExpress.XtraGauges.Core.Base.PointF2D
        Public Property ShapeType As DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType
        Public Property ZOrder As Integer
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Enum ClosePageButtonShowMode
        [Default]
        InActiveTabPageHeader
        InAllTabPageHeaders
    End Enum
End Namespace
