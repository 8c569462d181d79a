' Stand-in for the DotNetBar control library, which no package registry serves: the controls
' Form1 is built from, drawn with plain Windows Forms controls. Styling values are only stored.

Namespace Global.DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        Office2007
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eColorSchemePart
        ItemText
        BarCaptionText
    End Enum

    Public Enum eBorderSide
        None
    End Enum

    Public Enum eBarType
        StatusBar
    End Enum

    Public Enum eButtonStyle
        ImageAndText
    End Enum

    Public Enum eMenuVisibility
        VisibleAlways
    End Enum

    Public Enum eVerticalItemsAlignment
        Middle
    End Enum

    Public Enum eButtonColor
        BlueWithBackground
    End Enum

    Public Enum eImagePosition
        Top
    End Enum

    ''' <summary>A window whose caption and corners are drawn in the Office 2007 style.</summary>
    Public Class Office2007Form
        Inherits Form
        Public Property TopLeftCornerSize As Integer
        Public Property TopRightCornerSize As Integer
        Public Property BottomLeftCornerSize As Integer
        Public Property BottomRightCornerSize As Integer
        Public Property CaptionFont As Font
    End Class

    ''' <summary>An item shown on a Bar.</summary>
    Public MustInherit Class BaseItem
        Public Property Name As String
        Public Property BeginGroup As Boolean
        Public Property CanCustomize As Boolean = True

        ''' <summary>The controls that show the item, in order.</summary>
        Protected Friend MustOverride Function GetControls() As Control()
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Private ReadOnly button As New Button With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FlatStyle = FlatStyle.Flat, .TextImageRelation = TextImageRelation.ImageBeforeText}

        Public Event Click As EventHandler

        Public Sub New()
            button.FlatAppearance.BorderSize = 0
            AddHandler button.Click, Sub(sender, e) RaiseEvent Click(Me, e)
        End Sub

        Public Property Text As String
            Get
                Return button.Text
            End Get
            Set(ByVal value As String)
                button.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return button.Image
            End Get
            Set(ByVal value As Image)
                button.Image = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return button.ForeColor
            End Get
            Set(ByVal value As Color)
                button.ForeColor = value
            End Set
        End Property

        Public Property ButtonStyle As eButtonStyle
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer

        Protected Friend Overrides Function GetControls() As Control()
            Return {button}
        End Function
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Private ReadOnly label As New Label With {.AutoSize = True, .Anchor = AnchorStyles.Left}

        Public Property Text As String
            Get
                Return label.Text
            End Get
            Set(ByVal value As String)
                label.Text = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return label.ForeColor
            End Get
            Set(ByVal value As Color)
                label.ForeColor = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return label.Font
            End Get
            Set(ByVal value As Font)
                label.Font = value
            End Set
        End Property

        Public Property BorderType As eBorderType
        Public Property TextAlignment As StringAlignment
        Public Property Height As Integer
        Public Property Stretch As Boolean
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer

        Protected Friend Overrides Function GetControls() As Control()
            Return {label}
        End Function
    End Class

    Public Class TextBoxItem
        Inherits BaseItem

        ''' <summary>The text box the user types in.</summary>
        Public ReadOnly Property TextBox As New TextBox

        Public Property Text As String
            Get
                Return TextBox.Text
            End Get
            Set(ByVal value As String)
                TextBox.Text = value
            End Set
        End Property

        Public Property TextBoxWidth As Integer
            Get
                Return TextBox.Width
            End Get
            Set(ByVal value As Integer)
                TextBox.Width = value
            End Set
        End Property

        Public Property ControlText As String
        Public Property AlwaysShowCaption As Boolean
        Public Property MenuVisibility As eMenuVisibility
        Public Property RecentlyUsed As Boolean
        Public Property SelectedText As String
        Public Property SelectionStart As Integer
        Public Property SelectionLength As Integer

        Protected Friend Overrides Function GetControls() As Control()
            Return {TextBox}
        End Function
    End Class

    Public Class ComboBoxItem
        Inherits BaseItem

        ''' <summary>The drop-down list the user picks from.</summary>
        Public ReadOnly Property ComboBoxEx As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}

        Public Event Click As EventHandler

        Public Sub New()
            AddHandler ComboBoxEx.Click, Sub(sender, e) RaiseEvent Click(Me, e)
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return ComboBoxEx.Items
            End Get
        End Property

        Public Property ComboWidth As Integer
            Get
                Return ComboBoxEx.Width
            End Get
            Set(ByVal value As Integer)
                ComboBoxEx.Width = value
            End Set
        End Property

        Public Property ItemHeight As Integer
        Public Property Text As String

        Protected Friend Overrides Function GetControls() As Control()
            Return {ComboBoxEx}
        End Function
    End Class

    ''' <summary>Groups items so they sit side by side.</summary>
    Public Class ItemContainer
        Inherits BaseItem

        Public ReadOnly Property SubItems As New List(Of BaseItem)
        Public Property ItemSpacing As Integer
        Public Property MinimumSize As Size
        Public Property VerticalItemAlignment As eVerticalItemsAlignment

        Protected Friend Overrides Function GetControls() As Control()
            Return SubItems.SelectMany(Function(item) item.GetControls()).ToArray()
        End Function
    End Class

    Public Class RibbonTabItem
        Inherits BaseItem

        Public Property Checked As Boolean
        Public Property Panel As RibbonPanel
        Public Property Text As String

        Protected Friend Overrides Function GetControls() As Control()
            Return {}
        End Function
    End Class

    Public Class QatCustomizeItem
        Inherits BaseItem

        Protected Friend Overrides Function GetControls() As Control()
            Return {}
        End Function
    End Class

    ''' <summary>A tool or status bar that shows its items in a row, once initialization ends.</summary>
    Public Class Bar
        Inherits FlowLayoutPanel
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Items As New List(Of BaseItem)
        Public Property BarType As eBarType
        Public Property Style As eDotNetBarStyle
        Public Property Stretch As Boolean
        Public Property ItemSpacing As Integer
        Public Property RoundCorners As Boolean
        Public Property FadeEffect As Boolean
        Public Property CanUndock As Boolean
        Public Property CanDockBottom As Boolean
        Public Property CanDockLeft As Boolean
        Public Property CanDockRight As Boolean
        Public Property CanDockTab As Boolean
        Public Property CanReorderTabs As Boolean
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer

        Public Sub New()
            WrapContents = False
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Controls.AddRange(Items.SelectMany(Function(item) item.GetControls()).ToArray())
        End Sub
    End Class

    ''' <summary>A panel with a title strip above its controls.</summary>
    Public Class ExpandablePanel
        Inherits Panel

        Private titleHeightValue As Integer
        Private titleTextValue As String

        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public Property AntiAlias As Boolean
        Public Property CanvasColor As Color
        ''' <summary>
        ''' Only stored: the panel has no expand button and never collapses, unlike the library's
        ''' expandable panel.
        ''' </summary>
        Public Property ExpandButtonVisible As Boolean

        Public Property TitleHeight As Integer
            Get
                Return titleHeightValue
            End Get
            Set(ByVal value As Integer)
                titleHeightValue = value
                Padding = New Padding(0, value, 0, 0)
                Invalidate()
            End Set
        End Property

        Public Property TitleText As String
            Get
                Return titleTextValue
            End Get
            Set(ByVal value As String)
                titleTextValue = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim title As New Rectangle(0, 0, Width, TitleHeight)
            If title.Height <= 0 Then Return
            Using brush As New Drawing2D.LinearGradientBrush(title, TitleStyle.BackColor1.Color, TitleStyle.BackColor2.Color, Drawing2D.LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(brush, title)
            End Using
            Using format As New StringFormat With {.Alignment = TitleStyle.Alignment, .LineAlignment = StringAlignment.Center}
                e.Graphics.DrawString(TitleText, Font, Brushes.White, title, format)
            End Using
            e.Graphics.DrawRectangle(Pens.DimGray, 0, 0, Width - 1, Height - 1)
        End Sub
    End Class

    Public Class ElementStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ElementColor
        Public ReadOnly Property BackColor2 As New ElementColor
        Public ReadOnly Property BorderColor As New ElementColor
        Public ReadOnly Property ForeColor As New ElementColor
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property CornerType As eCornerType
        Public Property GradientAngle As Integer
    End Class

    Public Class ElementColor
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ColorScheme
        Public Property DockSiteBackColorGradientAngle As Integer
    End Class

    ''' <summary>A button that can show its image above its text.</summary>
    Public Class ButtonX
        Inherits Button

        Private imagePositionValue As eImagePosition

        Public Property ColorTable As eButtonColor
        Public ReadOnly Property ColorScheme As New ColorScheme

        Public Property ImagePosition As eImagePosition
            Get
                Return imagePositionValue
            End Get
            Set(ByVal value As eImagePosition)
                imagePositionValue = value
                TextImageRelation = If(value = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Items and QuickToolbarItems are only kept in lists and this control paints nothing, whereas
    ''' the library's ribbon shows its tabs, their panels and a quick access toolbar.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control

        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property QuickToolbarItems As New List(Of BaseItem)
        Public Property KeyTipsFont As Font
        Public Property Office2007ColorTable As Rendering.eOffice2007ColorScheme
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer
    End Class

    Public Class RibbonPanel
        Inherits Panel

        Public Property ColorSchemeStyle As eDotNetBarStyle
    End Class

End Namespace

Namespace Global.DevComponents.DotNetBar.Rendering

    Public Enum eOffice2007ColorScheme
        Black
    End Enum

End Namespace

Namespace Global.DevComponents.Editors

    ''' <summary>An entry of a ComboBoxItem's list.</summary>
    Public Class ComboItem
        Public Property Text As String

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
