' Stand-in for Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry here
' serves: the controls and palette settings that Form1 uses, each built on the Windows Forms
' control that does its work. Style settings that Windows Forms has no place for are kept, not drawn.
Namespace ComponentFactory.Krypton.Toolkit

    Public Enum LabelStyle
        Normal
    End Enum

    Public Enum PaletteBackStyle
        Normal
    End Enum

    Public Enum PaletteBorderStyle
        Normal
    End Enum

    Public Enum PaletteColorStyle
        Normal
    End Enum

    Public Enum PaletteImageStyle
        Normal
    End Enum

    Public Enum PaletteMode
        Normal
    End Enum

    Public Enum PaletteRectangleAlign
        Control
    End Enum

    Public Enum PaletteTrackBarSize
        Small
    End Enum

    <Flags()> _
    Public Enum PaletteDrawBorders
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Class PaletteBack
        Public Overridable Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
        Public Overridable Property Image As Image
        Public Property ImageAlign As PaletteRectangleAlign
        Public Property ImageStyle As PaletteImageStyle
    End Class

    ''' <summary>Back of a panel: Color1 and Image are the panel's BackColor and BackgroundImage.</summary>
    Public Class PaletteControlBack
        Inherits PaletteBack
        Private ReadOnly _owner As Control

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Overrides Property Color1 As Color
            Get
                Return _owner.BackColor
            End Get
            Set(value As Color)
                _owner.BackColor = value
            End Set
        End Property

        Public Overrides Property Image As Image
            Get
                Return _owner.BackgroundImage
            End Get
            Set(value As Image)
                _owner.BackgroundImage = value
            End Set
        End Property
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer
    End Class

    Public Class PaletteBackBorder
        Public ReadOnly Property Back As PaletteBack
        Public ReadOnly Property Border As New PaletteBorder

        Public Sub New(back As PaletteBack)
            Me.Back = back
        End Sub
    End Class

    Public Class PaletteForm
        Inherits PaletteBackBorder
        Public ReadOnly Property Header As New PaletteBackBorder(New PaletteBack)

        Public Sub New()
            MyBase.New(New PaletteBack)
        End Sub
    End Class

    ''' <summary>Text colour of a label: Color1 is the control's ForeColor.</summary>
    Public Class PaletteText
        Private ReadOnly _owner As Control

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Property Color1 As Color
            Get
                Return _owner.ForeColor
            End Get
            Set(value As Color)
                _owner.ForeColor = value
            End Set
        End Property
    End Class

    Public Class PaletteContent
        Public ReadOnly Property ShortText As PaletteText

        Public Sub New(owner As Control)
            ShortText = New PaletteText(owner)
        End Sub
    End Class

    ''' <summary>Values.Text of a label, button or check box is the control's Text.</summary>
    Public Class ContentValues
        Private ReadOnly _owner As Control

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Property Text As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property
    End Class

    Public Class KryptonForm
        Inherits Form
        ''' <summary>
        ''' The library recolours the form and its header from StateInactive while the window lacks
        ''' focus; this stub keeps the palette and never applies it.
        ''' </summary>
        Public ReadOnly Property StateInactive As New PaletteForm
    End Class

    Public Class KryptonManager
        Inherits Component

        Public Sub New(container As IContainer)
            ' The library's manager also sets the global palette for the Krypton controls; this
            ' one only adds itself to the container, so the container disposes it.
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property StateCommon As PaletteBack

        Public Sub New()
            StateCommon = New PaletteControlBack(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackgroundImageLayout = ImageLayout.None
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A group holds its controls in Panel, whose back is StateCommon.Back. Panel takes the group's
    ''' size at once, also while layout is suspended, so that anchored controls keep their place.
    ''' </summary>
    Public Class KryptonGroup
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property Panel As New KryptonPanel
        Public ReadOnly Property StateCommon As PaletteBackBorder
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property GroupBorderStyle As PaletteBorderStyle

        Public Sub New()
            StateCommon = New PaletteBackBorder(Panel.StateCommon)
            Controls.Add(Panel)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Panel.Size = ClientSize
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label
        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As PaletteContent
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            Values = New ContentValues(Me)
            StateCommon = New PaletteContent(Me)
            AutoSize = True
            BackColor = Color.Transparent
        End Sub
    End Class

    ''' <summary>
    ''' In the library, KryptonButton and the Krypton combo, list, text and masked text boxes derive
    ''' from Krypton's own visual base, not from the Windows Forms control, and the boxes host one
    ''' inside. Here each inherits that control, so its members are reachable directly.
    ''' </summary>
    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
            BackColor = Color.Transparent
        End Sub
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    ''' <summary>A track bar at the height the designer gives it.</summary>
    Public Class KryptonTrackBar
        Inherits TrackBar
        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        Public Property PaletteMode As PaletteMode
        Public Property TrackBarSize As PaletteTrackBarSize

        Public Sub New()
            AutoSize = False
            TickStyle = TickStyle.None
        End Sub
    End Class

End Namespace
