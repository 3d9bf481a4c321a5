' Stand-in for the DevComponents DotNetBar controls that SuperCopy's forms use, written here on
' the Windows Forms controls: only the types and members that the forms call. The style, dock
' and manager types only hold what the designers set.
Namespace DevComponents.DotNetBar

    Public Enum eBarType
        StatusBar
    End Enum

    <Flags>
    Public Enum eBorderSide
        Left = 1
        Right = 2
        Bottom = 4
    End Enum

    Public Enum eBorderType
        SingleLine
    End Enum

    Public Enum eButtonColor
        BlueWithBackground
        OrangeWithBackground
    End Enum

    Public Enum eButtonStyle
        ImageAndText
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eShortcut
        F1
        CtrlA
        CtrlC
        CtrlV
        CtrlX
        CtrlY
        CtrlZ
        Del
        Ins
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum

    Public Enum eTabStripStyle
        VS2005Dock
    End Enum

    ''' <summary>A push button.</summary>
    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A menu or status bar; its items are BaseItems.</summary>
    Public Class Bar
        Inherits ToolStrip
        Implements ISupportInitialize

        Public Sub New()
            MyBase.New()
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        ''' <summary>
        ''' BarType and Style are only stored: a Bar set to StatusBar gets no status-bar look or
        ''' docking here, unlike DotNetBar's Bar.
        ''' </summary>
        Public Property BarType As eBarType
        Public Property Style As eDotNetBarStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>An item of a Bar or of a drop-down.</summary>
    Public Class BaseItem
        Inherits ToolStripMenuItem

        ''' <summary>A separator line is drawn before the item.</summary>
        Public Property BeginGroup As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not BeginGroup Then Return
            If IsOnDropDown Then
                e.Graphics.DrawLine(SystemPens.ControlDark, 0, 0, Width, 0)
            Else
                e.Graphics.DrawLine(SystemPens.ControlDark, 0, 2, 0, Height - 2)
            End If
        End Sub
    End Class

    ''' <summary>A button whose SubItems open as a drop-down when it is clicked.</summary>
    Public Class ButtonItem
        Inherits BaseItem

        Public Property AutoExpandOnClick As Boolean
        Public Property ButtonStyle As eButtonStyle
        Public Property ImageFixedSize As Size

        Public ReadOnly Property SubItems As ToolStripItemCollection
            Get
                Return DropDownItems
            End Get
        End Property
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    ''' <summary>An item that turns its check mark on and off when clicked.</summary>
    Public Class CheckBoxItem
        Inherits BaseItem

        Public Sub New()
            CheckOnClick = True
        End Sub
    End Class

    Public Class DotNetBarManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property AutoDispatchShortcuts As New List(Of eShortcut)
        Public Property BottomDockSite As DockSite
        Public Property EnableFullSizeDock As Boolean
        Public Property LeftDockSite As DockSite
        Public Property ParentForm As Form
        Public Property RightDockSite As DockSite
        Public Property Style As eDotNetBarStyle
        Public Property ToolbarBottomDockSite As DockSite
        Public Property ToolbarLeftDockSite As DockSite
        Public Property ToolbarRightDockSite As DockSite
        Public Property ToolbarTopDockSite As DockSite
        Public Property TopDockSite As DockSite
    End Class

    Public Class DockSite
        Inherits Control
        Public Property DocumentDockContainer As DocumentDockContainer
    End Class

    Public Class DocumentDockContainer
    End Class

    ''' <summary>A tab strip; its pages are TabControlPanels, shown in the order they are added.</summary>
    Public Class TabControl
        Inherits System.Windows.Forms.TabControl
        Implements ISupportInitialize

        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType
        ''' <summary>
        ''' Tabs is a plain list that nothing here reads. Adding a TabItem to it creates no tab,
        ''' unlike DotNetBar's TabControl. The tab titles come from the TabControlPanels added as
        ''' pages.
        ''' </summary>
        Public ReadOnly Property Tabs As New List(Of TabItem)

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TabControlPanel
        Inherits TabPage

        Public ReadOnly Property Style As New PanelStyle
        Public Property TabItem As TabItem
    End Class

    Public Class PanelStyle
        Public ReadOnly Property BackColor1 As New StyleColor
        Public ReadOnly Property BackColor2 As New StyleColor
        Public Property Border As eBorderType
        Public ReadOnly Property BorderColor As New StyleColor
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
    End Class

    Public Class StyleColor
        Public Property Color As Color
    End Class

    ''' <summary>A tab; its Text is the title of the page it is attached to.</summary>
    Public Class TabItem
        Inherits Component

        Private _attachedControl As Control
        Private _text As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String

        Public Property AttachedControl As Control
            Get
                Return _attachedControl
            End Get
            Set(value As Control)
                _attachedControl = value
                ShowText()
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                ShowText()
            End Set
        End Property

        Private Sub ShowText()
            If _attachedControl IsNot Nothing AndAlso _text IsNot Nothing Then _attachedControl.Text = _text
        End Sub
    End Class

    Public Class BalloonTip
        Inherits ToolTip

        ''' <summary>
        ''' The control argument is ignored: the caption becomes the title of every balloon this tip
        ''' shows, whereas DotNetBar's BalloonTip keeps a caption for each control.
        ''' </summary>
        Public Sub SetBalloonCaption(control As Control, caption As String)
            ToolTipTitle = If(caption, "")
        End Sub

        Public Sub SetBalloonText(control As Control, text As String)
            SetToolTip(control, text)
        End Sub
    End Class

    ''' <summary>A look for a cell or a tree; TextColor and Font show on AdvTree cells.</summary>
    Public Class ElementStyle
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderColor As Color
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property [Class] As String
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property Description As String
        Public Property Font As Font
        Public Property Name As String
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
        Public Property TextColor As Color
    End Class

End Namespace
