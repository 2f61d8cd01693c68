' Stand-in for DevExpress (DevExpress.XtraTab, DevExpress.XtraEditors, DevExpress.Utils), which no
' package registry here serves: the tab control, its pages and the progress bar that Form1 uses, on
' the Windows Forms controls that do their work. Skins and appearance are kept, not drawn.
Namespace DevExpress.Utils

    ''' <summary>
    ''' The library's DefaultBoolean also has False and Default; only True exists here.
    ''' </summary>
    Public Enum DefaultBoolean
        [True]
    End Enum

    Public Enum ToolTipIconType
        None
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

End Namespace

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Top
    End Enum

    Public Enum TabOrientation
        Horizontal
    End Enum

    ''' <summary>Tab control: SelectedTabPage is the page shown, and a click on a header shows its page.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _multiLine As Utils.DefaultBoolean
        Public ReadOnly Property LookAndFeel As New Utils.UserLookAndFeel
        Public Property HeaderAutoFill As Utils.DefaultBoolean
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As TabOrientation
        Public Property PaintStyleName As String

        Public Shadows Property MultiLine As Utils.DefaultBoolean
            Get
                Return _multiLine
            End Get
            Set(value As Utils.DefaultBoolean)
                _multiLine = value
                MyBase.Multiline = (value = Utils.DefaultBoolean.True)
            End Set
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return CType(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Each page's header shows the page's Image.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The library draws each page's Image in its header directly, at the image's own size.
            ' This stub copies the images into a new ImageList, at that class's default 16-pixel
            ' size, when EndInit runs, so an Image set later is not shown.
            ImageList = New ImageList()
            For Each page As XtraTabPage In TabPages
                ImageList.Images.Add(page.Image)
                page.ImageIndex = ImageList.Images.Count - 1
            Next
        End Sub
    End Class

    Public Class PageAppearance
        Public ReadOnly Property PageClient As New Utils.AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public ReadOnly Property Appearance As New PageAppearance
        Public Property Image As Image
        Public Property TooltipIconType As Utils.ToolTipIconType
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class RepositoryItemProgressBar
        Implements ISupportInitialize
        Public ReadOnly Property LookAndFeel As New Utils.UserLookAndFeel
        Public Property ShowTitle As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Progress bar that shows its EditValue.</summary>
    Public Class ProgressBarControl
        Inherits ProgressBar
        Public ReadOnly Property Properties As New RepositoryItemProgressBar

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = CInt(value)
            End Set
        End Property
    End Class

End Namespace
