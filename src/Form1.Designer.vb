<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem
        Me.QatCustomizeItem1 = New DevComponents.DotNetBar.QatCustomizeItem
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel
        Me.lvwPathFiles = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.Bar2 = New DevComponents.DotNetBar.Bar
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer
        Me.TextBoxItem1 = New DevComponents.DotNetBar.TextBoxItem
        Me.LabelItem5 = New DevComponents.DotNetBar.LabelItem
        Me.ComboBoxItem1 = New DevComponents.DotNetBar.ComboBoxItem
        Me.ComboItem1 = New DevComponents.Editors.ComboItem
        Me.ComboItem2 = New DevComponents.Editors.ComboItem
        Me.ComboItem3 = New DevComponents.Editors.ComboItem
        Me.ComboItem4 = New DevComponents.Editors.ComboItem
        Me.ComboItem5 = New DevComponents.Editors.ComboItem
        Me.ComboItem6 = New DevComponents.Editors.ComboItem
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.RibbonControl1.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel3.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RibbonTabItem1})
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Location = New System.Drawing.Point(510, 455)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Me.RibbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl1.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.QatCustomizeItem1})
        Me.RibbonControl1.Size = New System.Drawing.Size(97, 50)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 17
        Me.RibbonControl1.Text = "RibbonControl1"
        Me.RibbonControl1.Visible = False
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel1.Size = New System.Drawing.Size(97, 23)
        Me.RibbonPanel1.TabIndex = 1
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.Checked = True
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel1
        Me.RibbonTabItem1.Text = "RibbonTabItem1"
        '
        'QatCustomizeItem1
        '
        Me.QatCustomizeItem1.Name = "QatCustomizeItem1"
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AntiAlias = False
        Me.ExpandablePanel2.CanvasColor = System.Drawing.Color.WhiteSmoke
        Me.ExpandablePanel2.Controls.Add(Me.PictureBox1)
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpandablePanel2.Location = New System.Drawing.Point(582, 164)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(82, 89)
        Me.ExpandablePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.ExpandablePanel2.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.ExpandablePanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpandablePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel2.Style.GradientAngle = 90
        Me.ExpandablePanel2.TabIndex = 26
        Me.ExpandablePanel2.TitleHeight = 22
        Me.ExpandablePanel2.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.Gray
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel2.TitleStyle.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 270
        Me.ExpandablePanel2.TitleText = "Full"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(8, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(66, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AntiAlias = False
        Me.ExpandablePanel1.CanvasColor = System.Drawing.Color.WhiteSmoke
        Me.ExpandablePanel1.Controls.Add(Me.PictureBox2)
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpandablePanel1.Location = New System.Drawing.Point(582, 60)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(82, 89)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.ExpandablePanel1.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.TabIndex = 28
        Me.ExpandablePanel1.TitleHeight = 22
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.Gray
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel1.TitleStyle.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 270
        Me.ExpandablePanel1.TitleText = "Empty"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(8, 25)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(66, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.AntiAlias = False
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.Controls.Add(Me.LinkLabel1)
        Me.ExpandablePanel3.Controls.Add(Me.lvwPathFiles)
        Me.ExpandablePanel3.ExpandButtonVisible = False
        Me.ExpandablePanel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpandablePanel3.Location = New System.Drawing.Point(12, 60)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(555, 389)
        Me.ExpandablePanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ExpandablePanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ExpandablePanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpandablePanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel3.Style.GradientAngle = 90
        Me.ExpandablePanel3.TabIndex = 30
        Me.ExpandablePanel3.TitleHeight = 22
        Me.ExpandablePanel3.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel3.TitleStyle.BackColor1.Color = System.Drawing.Color.Gray
        Me.ExpandablePanel3.TitleStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.TitleStyle.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel3.TitleStyle.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionText
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 270
        Me.ExpandablePanel3.TitleText = "Available Toilet Styles"
        '
        'lvwPathFiles
        '
        Me.lvwPathFiles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lvwPathFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvwPathFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwPathFiles.ForeColor = System.Drawing.Color.Black
        Me.lvwPathFiles.GridLines = True
        Me.lvwPathFiles.Location = New System.Drawing.Point(0, 22)
        Me.lvwPathFiles.MultiSelect = False
        Me.lvwPathFiles.Name = "lvwPathFiles"
        Me.lvwPathFiles.Size = New System.Drawing.Size(555, 367)
        Me.lvwPathFiles.TabIndex = 30
        Me.lvwPathFiles.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "File names(s)"
        Me.ColumnHeader1.Width = 250
        '
        'Bar1
        '
        Me.Bar1.AccessibleDescription = "Drag and drop icons from ""Available Toilet Styles"" to the ""Full"" and ""Empty"" spots. " & _
            "---> (Bar1)"
        Me.Bar1.AccessibleName = "Drag and drop icons from ""Available Toilet Styles"" to the ""Full"" and ""Empty"" spots. " & _
            "--->"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar1.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar1.CanUndock = False
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1})
        Me.Bar1.Location = New System.Drawing.Point(0, 468)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.PaddingBottom = 0
        Me.Bar1.PaddingLeft = 0
        Me.Bar1.PaddingRight = 0
        Me.Bar1.PaddingTop = 0
        Me.Bar1.RoundCorners = False
        Me.Bar1.Size = New System.Drawing.Size(680, 26)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar1.TabIndex = 31
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Drag and drop icons from ""Available Toilet Styles"" to the ""Full"" and ""Empty"" spots." & _
            " --->"
        '
        'LabelItem1
        '
        Me.LabelItem1.BorderType = DevComponents.DotNetBar.eBorderType.None
        Me.LabelItem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem1.Height = 50
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.PaddingBottom = 6
        Me.LabelItem1.PaddingLeft = 10
        Me.LabelItem1.PaddingTop = 6
        Me.LabelItem1.Stretch = True
        Me.LabelItem1.Text = "Drag icons from ""Available Toilet Styles"" to the ""Full"" and ""Empty"" spots and pre" & _
            "ss ""Apply""."
        Me.LabelItem1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Bar2
        '
        Me.Bar2.AccessibleDescription = "Bar2 (Bar2)"
        Me.Bar2.AccessibleName = "Bar2"
        Me.Bar2.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar2.CanDockBottom = False
        Me.Bar2.CanDockLeft = False
        Me.Bar2.CanDockRight = False
        Me.Bar2.CanDockTab = False
        Me.Bar2.CanReorderTabs = False
        Me.Bar2.CanUndock = False
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.FadeEffect = True
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem5, Me.ButtonItem2, Me.LabelItem3, Me.ItemContainer1, Me.LabelItem5, Me.ComboBoxItem1, Me.ItemContainer2})
        Me.Bar2.ItemSpacing = 2
        Me.Bar2.Location = New System.Drawing.Point(0, 0)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.PaddingBottom = 2
        Me.Bar2.PaddingTop = 2
        Me.Bar2.RoundCorners = False
        Me.Bar2.Size = New System.Drawing.Size(680, 43)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar2.TabIndex = 38
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem3.Image = My.Resources.Resources.button_ok
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Apply"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem4.Image = My.Resources.Resources.back
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Default"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.BeginGroup = True
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem5.Image = My.Resources.Resources.help
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "Help"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem2.Image = My.Resources.Resources.windows_users
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "About"
        '
        'LabelItem3
        '
        Me.LabelItem3.BeginGroup = True
        Me.LabelItem3.BorderType = DevComponents.DotNetBar.eBorderType.None
        Me.LabelItem3.ForeColor = System.Drawing.Color.Black
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.Text = "Caption: "
        Me.LabelItem3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'ItemContainer1
        '
        Me.ItemContainer1.ItemSpacing = 0
        Me.ItemContainer1.MinimumSize = New System.Drawing.Size(0, 0)
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TextBoxItem1})
        Me.ItemContainer1.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        '
        'TextBoxItem1
        '
        Me.TextBoxItem1.AlwaysShowCaption = False
        Me.TextBoxItem1.CanCustomize = False
        Me.TextBoxItem1.ControlText = ""
        Me.TextBoxItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.TextBoxItem1.Name = "TextBoxItem1"
        Me.TextBoxItem1.RecentlyUsed = False
        Me.TextBoxItem1.SelectedText = ""
        Me.TextBoxItem1.SelectionLength = 0
        Me.TextBoxItem1.SelectionStart = 0
        Me.TextBoxItem1.Text = "Toilet"
        Me.TextBoxItem1.TextBoxWidth = 68
        '
        'LabelItem5
        '
        Me.LabelItem5.BeginGroup = True
        Me.LabelItem5.BorderType = DevComponents.DotNetBar.eBorderType.None
        Me.LabelItem5.ForeColor = System.Drawing.Color.Black
        Me.LabelItem5.Name = "LabelItem5"
        Me.LabelItem5.Text = "  Sound:"
        Me.LabelItem5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ComboBoxItem1
        '
        Me.ComboBoxItem1.CanCustomize = False
        Me.ComboBoxItem1.ComboWidth = 77
        Me.ComboBoxItem1.ItemHeight = 14
        Me.ComboBoxItem1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6})
        Me.ComboBoxItem1.Name = "ComboBoxItem1"
        Me.ComboBoxItem1.Text = "ComboBoxItem1"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = " None"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = " Flush 1"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = " Flush 2"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = " Flush 3"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = " Fart"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = " Pee"
        '
        'ItemContainer2
        '
        Me.ItemContainer2.CanCustomize = False
        Me.ItemContainer2.ItemSpacing = 0
        Me.ItemContainer2.MinimumSize = New System.Drawing.Size(0, 0)
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem1})
        Me.ItemContainer2.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        '
        'ButtonItem7
        '
        Me.ButtonItem7.Image = My.Resources.Resources.play16_3
        Me.ButtonItem7.ImagePaddingHorizontal = 4
        Me.ButtonItem7.ImagePaddingVertical = 0
        Me.ButtonItem7.Name = "ButtonItem7"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Image = My.Resources.Resources.stop16
        Me.ButtonItem1.ImagePaddingHorizontal = 4
        Me.ButtonItem1.ImagePaddingVertical = 0
        Me.ButtonItem1.Name = "ButtonItem1"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Name = "ButtonItem6"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX1.ColorScheme.DockSiteBackColorGradientAngle = 0
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = My.Resources.Resources.money3
        Me.ButtonX1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX1.Location = New System.Drawing.Point(582, 322)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(82, 95)
        Me.ButtonX1.TabIndex = 39
        Me.ButtonX1.Text = "Purchase Full Version"
        Me.ButtonX1.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(384, 363)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(153, 13)
        Me.LinkLabel1.TabIndex = 31
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here to see what you get."
        Me.LinkLabel1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BottomLeftCornerSize = 12
        Me.BottomRightCornerSize = 12
        Me.CaptionFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(680, 494)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.ExpandablePanel3)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.ExpandablePanel2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desktop Toilet 4.0"
        Me.TopLeftCornerSize = 12
        Me.TopRightCornerSize = 12
        Me.RibbonControl1.ResumeLayout(False)
        Me.RibbonControl1.PerformLayout()
        Me.ExpandablePanel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.ExpandablePanel3.PerformLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents RibbonPanel1 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonTabItem1 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents QatCustomizeItem1 As DevComponents.DotNetBar.QatCustomizeItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel3 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents lvwPathFiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents TextBoxItem1 As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ComboBoxItem1 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
