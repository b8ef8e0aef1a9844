Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl()
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ii25 = New DevComponents.Editors.IntegerInput()
        Me.ii26 = New DevComponents.Editors.IntegerInput()
        Me.ii27 = New DevComponents.Editors.IntegerInput()
        Me.ii28 = New DevComponents.Editors.IntegerInput()
        Me.ii29 = New DevComponents.Editors.IntegerInput()
        Me.ii30 = New DevComponents.Editors.IntegerInput()
        Me.ii31 = New DevComponents.Editors.IntegerInput()
        Me.ii32 = New DevComponents.Editors.IntegerInput()
        Me.ii33 = New DevComponents.Editors.IntegerInput()
        Me.ii36 = New DevComponents.Editors.IntegerInput()
        Me.ii35 = New DevComponents.Editors.IntegerInput()
        Me.ii34 = New DevComponents.Editors.IntegerInput()
        Me.ii13 = New DevComponents.Editors.IntegerInput()
        Me.ii14 = New DevComponents.Editors.IntegerInput()
        Me.ii15 = New DevComponents.Editors.IntegerInput()
        Me.ii16 = New DevComponents.Editors.IntegerInput()
        Me.ii17 = New DevComponents.Editors.IntegerInput()
        Me.ii18 = New DevComponents.Editors.IntegerInput()
        Me.ii19 = New DevComponents.Editors.IntegerInput()
        Me.ii20 = New DevComponents.Editors.IntegerInput()
        Me.ii21 = New DevComponents.Editors.IntegerInput()
        Me.ii24 = New DevComponents.Editors.IntegerInput()
        Me.ii23 = New DevComponents.Editors.IntegerInput()
        Me.ii22 = New DevComponents.Editors.IntegerInput()
        Me.ii1 = New DevComponents.Editors.IntegerInput()
        Me.ii2 = New DevComponents.Editors.IntegerInput()
        Me.ii3 = New DevComponents.Editors.IntegerInput()
        Me.ii4 = New DevComponents.Editors.IntegerInput()
        Me.ii5 = New DevComponents.Editors.IntegerInput()
        Me.ii6 = New DevComponents.Editors.IntegerInput()
        Me.ii7 = New DevComponents.Editors.IntegerInput()
        Me.ii8 = New DevComponents.Editors.IntegerInput()
        Me.ii9 = New DevComponents.Editors.IntegerInput()
        Me.ii12 = New DevComponents.Editors.IntegerInput()
        Me.ii11 = New DevComponents.Editors.IntegerInput()
        Me.ii10 = New DevComponents.Editors.IntegerInput()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.RibbonPanel4 = New DevComponents.DotNetBar.RibbonPanel()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ii97 = New DevComponents.Editors.IntegerInput()
        Me.ii85 = New DevComponents.Editors.IntegerInput()
        Me.ii86 = New DevComponents.Editors.IntegerInput()
        Me.ii87 = New DevComponents.Editors.IntegerInput()
        Me.ii88 = New DevComponents.Editors.IntegerInput()
        Me.ii89 = New DevComponents.Editors.IntegerInput()
        Me.ii90 = New DevComponents.Editors.IntegerInput()
        Me.ii91 = New DevComponents.Editors.IntegerInput()
        Me.ii92 = New DevComponents.Editors.IntegerInput()
        Me.ii93 = New DevComponents.Editors.IntegerInput()
        Me.ii96 = New DevComponents.Editors.IntegerInput()
        Me.ii95 = New DevComponents.Editors.IntegerInput()
        Me.ii94 = New DevComponents.Editors.IntegerInput()
        Me.ii73 = New DevComponents.Editors.IntegerInput()
        Me.ii74 = New DevComponents.Editors.IntegerInput()
        Me.ii75 = New DevComponents.Editors.IntegerInput()
        Me.ii76 = New DevComponents.Editors.IntegerInput()
        Me.ii77 = New DevComponents.Editors.IntegerInput()
        Me.ii78 = New DevComponents.Editors.IntegerInput()
        Me.ii79 = New DevComponents.Editors.IntegerInput()
        Me.ii80 = New DevComponents.Editors.IntegerInput()
        Me.ii81 = New DevComponents.Editors.IntegerInput()
        Me.ii84 = New DevComponents.Editors.IntegerInput()
        Me.ii83 = New DevComponents.Editors.IntegerInput()
        Me.ii82 = New DevComponents.Editors.IntegerInput()
        Me.LabelX113 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX90 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX91 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX92 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX93 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX94 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX95 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX96 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX97 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX98 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX99 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX100 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX101 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX78 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX80 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX81 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX82 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX83 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX84 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX85 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX86 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX87 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX88 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX89 = New DevComponents.DotNetBar.LabelX()
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ii61 = New DevComponents.Editors.IntegerInput()
        Me.ii62 = New DevComponents.Editors.IntegerInput()
        Me.ii63 = New DevComponents.Editors.IntegerInput()
        Me.ii64 = New DevComponents.Editors.IntegerInput()
        Me.ii65 = New DevComponents.Editors.IntegerInput()
        Me.ii66 = New DevComponents.Editors.IntegerInput()
        Me.ii67 = New DevComponents.Editors.IntegerInput()
        Me.ii68 = New DevComponents.Editors.IntegerInput()
        Me.ii69 = New DevComponents.Editors.IntegerInput()
        Me.ii72 = New DevComponents.Editors.IntegerInput()
        Me.ii71 = New DevComponents.Editors.IntegerInput()
        Me.ii70 = New DevComponents.Editors.IntegerInput()
        Me.ii49 = New DevComponents.Editors.IntegerInput()
        Me.ii50 = New DevComponents.Editors.IntegerInput()
        Me.ii51 = New DevComponents.Editors.IntegerInput()
        Me.ii52 = New DevComponents.Editors.IntegerInput()
        Me.ii53 = New DevComponents.Editors.IntegerInput()
        Me.ii54 = New DevComponents.Editors.IntegerInput()
        Me.ii55 = New DevComponents.Editors.IntegerInput()
        Me.ii56 = New DevComponents.Editors.IntegerInput()
        Me.ii57 = New DevComponents.Editors.IntegerInput()
        Me.ii60 = New DevComponents.Editors.IntegerInput()
        Me.ii59 = New DevComponents.Editors.IntegerInput()
        Me.ii58 = New DevComponents.Editors.IntegerInput()
        Me.ii37 = New DevComponents.Editors.IntegerInput()
        Me.ii38 = New DevComponents.Editors.IntegerInput()
        Me.ii39 = New DevComponents.Editors.IntegerInput()
        Me.ii40 = New DevComponents.Editors.IntegerInput()
        Me.ii41 = New DevComponents.Editors.IntegerInput()
        Me.ii42 = New DevComponents.Editors.IntegerInput()
        Me.ii43 = New DevComponents.Editors.IntegerInput()
        Me.ii44 = New DevComponents.Editors.IntegerInput()
        Me.ii45 = New DevComponents.Editors.IntegerInput()
        Me.ii48 = New DevComponents.Editors.IntegerInput()
        Me.ii47 = New DevComponents.Editors.IntegerInput()
        Me.ii46 = New DevComponents.Editors.IntegerInput()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX74 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX76 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX77 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.RibbonTabItem3 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItem4 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.Office2007StartButton1 = New DevComponents.DotNetBar.Office2007StartButton()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.StyleManager2 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.RibbonControl1.SuspendLayout()
        Me.RibbonPanel3.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        CType(Me.ii25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonPanel4.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        CType(Me.ii97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii82, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonPanel2.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        CType(Me.ii61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'RibbonControl1
        Me.RibbonControl1.BackgroundStyle.Class = ""
        Me.RibbonControl1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonControl1.CaptionVisible = True
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel4)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel2)
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RibbonTabItem3, Me.RibbonTabItem2, Me.RibbonTabItem4})
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 1)
        Me.RibbonControl1.MaximumSize = New System.Drawing.Size(618, 439)
        Me.RibbonControl1.MinimumSize = New System.Drawing.Size(618, 439)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Me.RibbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl1.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Office2007StartButton1})
        Me.RibbonControl1.Size = New System.Drawing.Size(618, 439)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 4
        Me.RibbonControl1.Text = "RibbonControl1"
        'RibbonPanel3
        Me.RibbonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel3.Controls.Add(Me.GroupPanel4)
        Me.RibbonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel3.Location = New System.Drawing.Point(0, 56)
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.RibbonPanel3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel3.Size = New System.Drawing.Size(618, 381)
        Me.RibbonPanel3.Style.Class = ""
        Me.RibbonPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseDown.Class = ""
        Me.RibbonPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseOver.Class = ""
        Me.RibbonPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.TabIndex = 3
        'GroupPanel4
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.ii25)
        Me.GroupPanel4.Controls.Add(Me.ii26)
        Me.GroupPanel4.Controls.Add(Me.ii27)
        Me.GroupPanel4.Controls.Add(Me.ii28)
        Me.GroupPanel4.Controls.Add(Me.ii29)
        Me.GroupPanel4.Controls.Add(Me.ii30)
        Me.GroupPanel4.Controls.Add(Me.ii31)
        Me.GroupPanel4.Controls.Add(Me.ii32)
        Me.GroupPanel4.Controls.Add(Me.ii33)
        Me.GroupPanel4.Controls.Add(Me.ii36)
        Me.GroupPanel4.Controls.Add(Me.ii35)
        Me.GroupPanel4.Controls.Add(Me.ii34)
        Me.GroupPanel4.Controls.Add(Me.ii13)
        Me.GroupPanel4.Controls.Add(Me.ii14)
        Me.GroupPanel4.Controls.Add(Me.ii15)
        Me.GroupPanel4.Controls.Add(Me.ii16)
        Me.GroupPanel4.Controls.Add(Me.ii17)
        Me.GroupPanel4.Controls.Add(Me.ii18)
        Me.GroupPanel4.Controls.Add(Me.ii19)
        Me.GroupPanel4.Controls.Add(Me.ii20)
        Me.GroupPanel4.Controls.Add(Me.ii21)
        Me.GroupPanel4.Controls.Add(Me.ii24)
        Me.GroupPanel4.Controls.Add(Me.ii23)
        Me.GroupPanel4.Controls.Add(Me.ii22)
        Me.GroupPanel4.Controls.Add(Me.ii1)
        Me.GroupPanel4.Controls.Add(Me.ii2)
        Me.GroupPanel4.Controls.Add(Me.ii3)
        Me.GroupPanel4.Controls.Add(Me.ii4)
        Me.GroupPanel4.Controls.Add(Me.ii5)
        Me.GroupPanel4.Controls.Add(Me.ii6)
        Me.GroupPanel4.Controls.Add(Me.ii7)
        Me.GroupPanel4.Controls.Add(Me.ii8)
        Me.GroupPanel4.Controls.Add(Me.ii9)
        Me.GroupPanel4.Controls.Add(Me.ii12)
        Me.GroupPanel4.Controls.Add(Me.ii11)
        Me.GroupPanel4.Controls.Add(Me.ii10)
        Me.GroupPanel4.Controls.Add(Me.LabelX26)
        Me.GroupPanel4.Controls.Add(Me.LabelX27)
        Me.GroupPanel4.Controls.Add(Me.LabelX28)
        Me.GroupPanel4.Controls.Add(Me.LabelX29)
        Me.GroupPanel4.Controls.Add(Me.LabelX30)
        Me.GroupPanel4.Controls.Add(Me.LabelX31)
        Me.GroupPanel4.Controls.Add(Me.LabelX32)
        Me.GroupPanel4.Controls.Add(Me.LabelX33)
        Me.GroupPanel4.Controls.Add(Me.LabelX38)
        Me.GroupPanel4.Controls.Add(Me.LabelX39)
        Me.GroupPanel4.Controls.Add(Me.LabelX40)
        Me.GroupPanel4.Controls.Add(Me.LabelX41)
        Me.GroupPanel4.Controls.Add(Me.LabelX14)
        Me.GroupPanel4.Controls.Add(Me.LabelX15)
        Me.GroupPanel4.Controls.Add(Me.LabelX16)
        Me.GroupPanel4.Controls.Add(Me.LabelX17)
        Me.GroupPanel4.Controls.Add(Me.LabelX18)
        Me.GroupPanel4.Controls.Add(Me.LabelX19)
        Me.GroupPanel4.Controls.Add(Me.LabelX20)
        Me.GroupPanel4.Controls.Add(Me.LabelX21)
        Me.GroupPanel4.Controls.Add(Me.LabelX22)
        Me.GroupPanel4.Controls.Add(Me.LabelX23)
        Me.GroupPanel4.Controls.Add(Me.LabelX24)
        Me.GroupPanel4.Controls.Add(Me.LabelX25)
        Me.GroupPanel4.Controls.Add(Me.LabelX34)
        Me.GroupPanel4.Controls.Add(Me.LabelX35)
        Me.GroupPanel4.Controls.Add(Me.LabelX36)
        Me.GroupPanel4.Controls.Add(Me.LabelX37)
        Me.GroupPanel4.Controls.Add(Me.LabelX13)
        Me.GroupPanel4.Controls.Add(Me.LabelX12)
        Me.GroupPanel4.Controls.Add(Me.LabelX11)
        Me.GroupPanel4.Controls.Add(Me.LabelX10)
        Me.GroupPanel4.Controls.Add(Me.LabelX9)
        Me.GroupPanel4.Controls.Add(Me.LabelX8)
        Me.GroupPanel4.Controls.Add(Me.LabelX7)
        Me.GroupPanel4.Controls.Add(Me.LabelX5)
        Me.GroupPanel4.Location = New System.Drawing.Point(6, 3)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(606, 375)
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.Class = ""
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel4.StyleMouseDown.Class = ""
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.StyleMouseOver.Class = ""
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 0
        'ii25
        Me.ii25.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii25.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii25.Location = New System.Drawing.Point(498, 6)
        Me.ii25.Name = "ii25"
        Me.ii25.ShowUpDown = True
        Me.ii25.Size = New System.Drawing.Size(64, 20)
        Me.ii25.TabIndex = 124
        'ii26
        Me.ii26.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii26.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii26.Location = New System.Drawing.Point(498, 36)
        Me.ii26.Name = "ii26"
        Me.ii26.ShowUpDown = True
        Me.ii26.Size = New System.Drawing.Size(64, 20)
        Me.ii26.TabIndex = 123
        'ii27
        Me.ii27.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii27.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii27.Location = New System.Drawing.Point(498, 65)
        Me.ii27.Name = "ii27"
        Me.ii27.ShowUpDown = True
        Me.ii27.Size = New System.Drawing.Size(64, 20)
        Me.ii27.TabIndex = 122
        'ii28
        Me.ii28.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii28.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii28.Location = New System.Drawing.Point(498, 94)
        Me.ii28.Name = "ii28"
        Me.ii28.ShowUpDown = True
        Me.ii28.Size = New System.Drawing.Size(64, 20)
        Me.ii28.TabIndex = 121
        'ii29
        Me.ii29.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii29.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii29.Location = New System.Drawing.Point(498, 123)
        Me.ii29.Name = "ii29"
        Me.ii29.ShowUpDown = True
        Me.ii29.Size = New System.Drawing.Size(64, 20)
        Me.ii29.TabIndex = 120
        'ii30
        Me.ii30.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii30.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii30.Location = New System.Drawing.Point(498, 152)
        Me.ii30.Name = "ii30"
        Me.ii30.ShowUpDown = True
        Me.ii30.Size = New System.Drawing.Size(64, 20)
        Me.ii30.TabIndex = 119
        'ii31
        Me.ii31.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii31.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii31.Location = New System.Drawing.Point(498, 181)
        Me.ii31.Name = "ii31"
        Me.ii31.ShowUpDown = True
        Me.ii31.Size = New System.Drawing.Size(64, 20)
        Me.ii31.TabIndex = 118
        'ii32
        Me.ii32.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii32.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii32.Location = New System.Drawing.Point(498, 210)
        Me.ii32.Name = "ii32"
        Me.ii32.ShowUpDown = True
        Me.ii32.Size = New System.Drawing.Size(64, 20)
        Me.ii32.TabIndex = 117
        'ii33
        Me.ii33.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii33.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii33.Location = New System.Drawing.Point(498, 239)
        Me.ii33.Name = "ii33"
        Me.ii33.ShowUpDown = True
        Me.ii33.Size = New System.Drawing.Size(64, 20)
        Me.ii33.TabIndex = 116
        'ii36
        Me.ii36.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii36.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii36.Location = New System.Drawing.Point(498, 326)
        Me.ii36.Name = "ii36"
        Me.ii36.ShowUpDown = True
        Me.ii36.Size = New System.Drawing.Size(64, 20)
        Me.ii36.TabIndex = 115
        'ii35
        Me.ii35.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii35.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii35.Location = New System.Drawing.Point(498, 297)
        Me.ii35.Name = "ii35"
        Me.ii35.ShowUpDown = True
        Me.ii35.Size = New System.Drawing.Size(64, 20)
        Me.ii35.TabIndex = 114
        'ii34
        Me.ii34.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii34.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii34.Location = New System.Drawing.Point(498, 268)
        Me.ii34.Name = "ii34"
        Me.ii34.ShowUpDown = True
        Me.ii34.Size = New System.Drawing.Size(64, 20)
        Me.ii34.TabIndex = 113
        'ii13
        Me.ii13.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii13.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii13.Location = New System.Drawing.Point(322, 6)
        Me.ii13.Name = "ii13"
        Me.ii13.ShowUpDown = True
        Me.ii13.Size = New System.Drawing.Size(64, 20)
        Me.ii13.TabIndex = 112
        'ii14
        Me.ii14.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii14.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii14.Location = New System.Drawing.Point(322, 36)
        Me.ii14.Name = "ii14"
        Me.ii14.ShowUpDown = True
        Me.ii14.Size = New System.Drawing.Size(64, 20)
        Me.ii14.TabIndex = 111
        'ii15
        Me.ii15.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii15.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii15.Location = New System.Drawing.Point(322, 65)
        Me.ii15.Name = "ii15"
        Me.ii15.ShowUpDown = True
        Me.ii15.Size = New System.Drawing.Size(64, 20)
        Me.ii15.TabIndex = 110
        'ii16
        Me.ii16.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii16.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii16.Location = New System.Drawing.Point(322, 94)
        Me.ii16.Name = "ii16"
        Me.ii16.ShowUpDown = True
        Me.ii16.Size = New System.Drawing.Size(64, 20)
        Me.ii16.TabIndex = 109
        'ii17
        Me.ii17.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii17.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii17.Location = New System.Drawing.Point(322, 123)
        Me.ii17.Name = "ii17"
        Me.ii17.ShowUpDown = True
        Me.ii17.Size = New System.Drawing.Size(64, 20)
        Me.ii17.TabIndex = 108
        'ii18
        Me.ii18.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii18.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii18.Location = New System.Drawing.Point(322, 152)
        Me.ii18.Name = "ii18"
        Me.ii18.ShowUpDown = True
        Me.ii18.Size = New System.Drawing.Size(64, 20)
        Me.ii18.TabIndex = 107
        'ii19
        Me.ii19.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii19.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii19.Location = New System.Drawing.Point(322, 181)
        Me.ii19.Name = "ii19"
        Me.ii19.ShowUpDown = True
        Me.ii19.Size = New System.Drawing.Size(64, 20)
        Me.ii19.TabIndex = 106
        'ii20
        Me.ii20.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii20.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii20.Location = New System.Drawing.Point(322, 210)
        Me.ii20.Name = "ii20"
        Me.ii20.ShowUpDown = True
        Me.ii20.Size = New System.Drawing.Size(64, 20)
        Me.ii20.TabIndex = 105
        'ii21
        Me.ii21.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii21.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii21.Location = New System.Drawing.Point(322, 239)
        Me.ii21.Name = "ii21"
        Me.ii21.ShowUpDown = True
        Me.ii21.Size = New System.Drawing.Size(64, 20)
        Me.ii21.TabIndex = 104
        'ii24
        Me.ii24.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii24.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii24.Location = New System.Drawing.Point(322, 326)
        Me.ii24.Name = "ii24"
        Me.ii24.ShowUpDown = True
        Me.ii24.Size = New System.Drawing.Size(64, 20)
        Me.ii24.TabIndex = 103
        'ii23
        Me.ii23.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii23.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii23.Location = New System.Drawing.Point(322, 297)
        Me.ii23.Name = "ii23"
        Me.ii23.ShowUpDown = True
        Me.ii23.Size = New System.Drawing.Size(64, 20)
        Me.ii23.TabIndex = 102
        'ii22
        Me.ii22.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii22.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii22.Location = New System.Drawing.Point(322, 271)
        Me.ii22.Name = "ii22"
        Me.ii22.ShowUpDown = True
        Me.ii22.Size = New System.Drawing.Size(64, 20)
        Me.ii22.TabIndex = 101
        'ii1
        Me.ii1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii1.Location = New System.Drawing.Point(112, 6)
        Me.ii1.Name = "ii1"
        Me.ii1.ShowUpDown = True
        Me.ii1.Size = New System.Drawing.Size(64, 20)
        Me.ii1.TabIndex = 100
        'ii2
        Me.ii2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii2.Location = New System.Drawing.Point(112, 36)
        Me.ii2.Name = "ii2"
        Me.ii2.ShowUpDown = True
        Me.ii2.Size = New System.Drawing.Size(64, 20)
        Me.ii2.TabIndex = 99
        'ii3
        Me.ii3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii3.Location = New System.Drawing.Point(112, 65)
        Me.ii3.Name = "ii3"
        Me.ii3.ShowUpDown = True
        Me.ii3.Size = New System.Drawing.Size(64, 20)
        Me.ii3.TabIndex = 98
        'ii4
        Me.ii4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii4.Location = New System.Drawing.Point(112, 94)
        Me.ii4.Name = "ii4"
        Me.ii4.ShowUpDown = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
