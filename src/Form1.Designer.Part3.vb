Imports DevComponents.DotNetBar

Partial Public Class Form1
    Inherits Office2007RibbonForm
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.ii74.Name = "ii74"
        Me.ii74.ShowUpDown = True
        Me.ii74.Size = New System.Drawing.Size(64, 20)
        Me.ii74.TabIndex = 99
        '
        'ii75
        '
        '
        '
        '
        Me.ii75.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii75.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii75.Location = New System.Drawing.Point(121, 65)
        Me.ii75.Name = "ii75"
        Me.ii75.ShowUpDown = True
        Me.ii75.Size = New System.Drawing.Size(64, 20)
        Me.ii75.TabIndex = 98
        '
        'ii76
        '
        '
        '
        '
        Me.ii76.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii76.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii76.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii76.Location = New System.Drawing.Point(121, 94)
        Me.ii76.Name = "ii76"
        Me.ii76.ShowUpDown = True
        Me.ii76.Size = New System.Drawing.Size(64, 20)
        Me.ii76.TabIndex = 97
        '
        'ii77
        '
        '
        '
        '
        Me.ii77.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii77.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii77.Location = New System.Drawing.Point(121, 123)
        Me.ii77.Name = "ii77"
        Me.ii77.ShowUpDown = True
        Me.ii77.Size = New System.Drawing.Size(64, 20)
        Me.ii77.TabIndex = 96
        '
        'ii78
        '
        '
        '
        '
        Me.ii78.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii78.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii78.Location = New System.Drawing.Point(121, 152)
        Me.ii78.Name = "ii78"
        Me.ii78.ShowUpDown = True
        Me.ii78.Size = New System.Drawing.Size(64, 20)
        Me.ii78.TabIndex = 95
        '
        'ii79
        '
        '
        '
        '
        Me.ii79.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii79.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii79.Location = New System.Drawing.Point(121, 181)
        Me.ii79.Name = "ii79"
        Me.ii79.ShowUpDown = True
        Me.ii79.Size = New System.Drawing.Size(64, 20)
        Me.ii79.TabIndex = 94
        '
        'ii80
        '
        '
        '
        '
        Me.ii80.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii80.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii80.Location = New System.Drawing.Point(121, 210)
        Me.ii80.Name = "ii80"
        Me.ii80.ShowUpDown = True
        Me.ii80.Size = New System.Drawing.Size(64, 20)
        Me.ii80.TabIndex = 93
        '
        'ii81
        '
        '
        '
        '
        Me.ii81.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii81.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii81.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii81.Location = New System.Drawing.Point(121, 239)
        Me.ii81.Name = "ii81"
        Me.ii81.ShowUpDown = True
        Me.ii81.Size = New System.Drawing.Size(64, 20)
        Me.ii81.TabIndex = 92
        '
        'ii84
        '
        '
        '
        '
        Me.ii84.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii84.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii84.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii84.Location = New System.Drawing.Point(121, 326)
        Me.ii84.Name = "ii84"
        Me.ii84.ShowUpDown = True
        Me.ii84.Size = New System.Drawing.Size(64, 20)
        Me.ii84.TabIndex = 91
        '
        'ii83
        '
        '
        '
        '
        Me.ii83.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii83.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii83.Location = New System.Drawing.Point(121, 297)
        Me.ii83.Name = "ii83"
        Me.ii83.ShowUpDown = True
        Me.ii83.Size = New System.Drawing.Size(64, 20)
        Me.ii83.TabIndex = 90
        '
        'ii82
        '
        '
        '
        '
        Me.ii82.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii82.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii82.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii82.Location = New System.Drawing.Point(121, 268)
        Me.ii82.Name = "ii82"
        Me.ii82.ShowUpDown = True
        Me.ii82.Size = New System.Drawing.Size(64, 20)
        Me.ii82.TabIndex = 89
        '
        'LabelX113
        '
        Me.LabelX113.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX113.BackgroundStyle.Class = ""
        Me.LabelX113.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX113.Location = New System.Drawing.Point(396, 3)
        Me.LabelX113.Name = "LabelX113"
        Me.LabelX113.Size = New System.Drawing.Size(75, 23)
        Me.LabelX113.TabIndex = 53
        Me.LabelX113.Text = "Trespasses"
        '
        'LabelX90
        '
        Me.LabelX90.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX90.BackgroundStyle.Class = ""
        Me.LabelX90.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX90.Location = New System.Drawing.Point(201, 323)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(75, 23)
        Me.LabelX90.TabIndex = 52
        Me.LabelX90.Text = "Horses Stolen"
        '
        'LabelX91
        '
        Me.LabelX91.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX91.BackgroundStyle.Class = ""
        Me.LabelX91.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX91.Location = New System.Drawing.Point(201, 294)
        Me.LabelX91.Name = "LabelX91"
        Me.LabelX91.Size = New System.Drawing.Size(75, 23)
        Me.LabelX91.TabIndex = 51
        Me.LabelX91.Text = "Murders"
        '
        'LabelX92
        '
        Me.LabelX92.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX92.BackgroundStyle.Class = ""
        Me.LabelX92.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX92.Location = New System.Drawing.Point(201, 265)
        Me.LabelX92.Name = "LabelX92"
        Me.LabelX92.Size = New System.Drawing.Size(75, 23)
        Me.LabelX92.TabIndex = 50
        Me.LabelX92.Text = "Assaults"
        '
        'LabelX93
        '
        Me.LabelX93.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX93.BackgroundStyle.Class = ""
        Me.LabelX93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX93.Location = New System.Drawing.Point(201, 236)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(75, 23)
        Me.LabelX93.TabIndex = 49
        Me.LabelX93.Text = "Items Stolen"
        '
        'LabelX94
        '
        Me.LabelX94.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX94.BackgroundStyle.Class = ""
        Me.LabelX94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX94.Location = New System.Drawing.Point(201, 207)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(75, 23)
        Me.LabelX94.TabIndex = 48
        Me.LabelX94.Text = "Jail Escapes"
        '
        'LabelX95
        '
        Me.LabelX95.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX95.BackgroundStyle.Class = ""
        Me.LabelX95.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX95.Location = New System.Drawing.Point(201, 178)
        Me.LabelX95.Name = "LabelX95"
        Me.LabelX95.Size = New System.Drawing.Size(75, 23)
        Me.LabelX95.TabIndex = 47
        Me.LabelX95.Text = "Days Jailed"
        '
        'LabelX96
        '
        Me.LabelX96.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX96.BackgroundStyle.Class = ""
        Me.LabelX96.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX96.Location = New System.Drawing.Point(201, 149)
        Me.LabelX96.Name = "LabelX96"
        Me.LabelX96.Size = New System.Drawing.Size(75, 23)
        Me.LabelX96.TabIndex = 46
        Me.LabelX96.Text = "Times Jailed"
        '
        'LabelX97
        '
        Me.LabelX97.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX97.BackgroundStyle.Class = ""
        Me.LabelX97.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX97.Location = New System.Drawing.Point(201, 120)
        Me.LabelX97.Name = "LabelX97"
        Me.LabelX97.Size = New System.Drawing.Size(106, 23)
        Me.LabelX97.TabIndex = 45
        Me.LabelX97.Text = "Items Pickpocketed"
        '
        'LabelX98
        '
        Me.LabelX98.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX98.BackgroundStyle.Class = ""
        Me.LabelX98.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX98.Location = New System.Drawing.Point(201, 91)
        Me.LabelX98.Name = "LabelX98"
        Me.LabelX98.Size = New System.Drawing.Size(88, 23)
        Me.LabelX98.TabIndex = 44
        Me.LabelX98.Text = "Pockets Picked"
        '
        'LabelX99
        '
        Me.LabelX99.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX99.BackgroundStyle.Class = ""
        Me.LabelX99.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX99.Location = New System.Drawing.Point(201, 62)
        Me.LabelX99.Name = "LabelX99"
        Me.LabelX99.Size = New System.Drawing.Size(75, 23)
        Me.LabelX99.TabIndex = 43
        Me.LabelX99.Text = "Locks Picked"
        '
        'LabelX100
        '
        Me.LabelX100.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX100.BackgroundStyle.Class = ""
        Me.LabelX100.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX100.Location = New System.Drawing.Point(201, 33)
        Me.LabelX100.Name = "LabelX100"
        Me.LabelX100.Size = New System.Drawing.Size(75, 23)
        Me.LabelX100.TabIndex = 42
        Me.LabelX100.Text = "Largest Bounty"
        '
        'LabelX101
        '
        Me.LabelX101.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX101.BackgroundStyle.Class = ""
        Me.LabelX101.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX101.Location = New System.Drawing.Point(201, 3)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(106, 23)
        Me.LabelX101.TabIndex = 41
        Me.LabelX101.Text = "Total Lifetime Bounty"
        '
        'LabelX78
        '
        Me.LabelX78.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX78.BackgroundStyle.Class = ""
        Me.LabelX78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX78.Location = New System.Drawing.Point(4, 323)
        Me.LabelX78.Name = "LabelX78"
        Me.LabelX78.Size = New System.Drawing.Size(75, 23)
        Me.LabelX78.TabIndex = 40
        Me.LabelX78.Text = "Wings Plucked"
        '
        'LabelX79
        '
        Me.LabelX79.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX79.BackgroundStyle.Class = ""
        Me.LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX79.Location = New System.Drawing.Point(4, 294)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(102, 23)
        Me.LabelX79.TabIndex = 39
        Me.LabelX79.Text = "Nirnroots Found"
        '
        'LabelX80
        '
        Me.LabelX80.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX80.BackgroundStyle.Class = ""
        Me.LabelX80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX80.Location = New System.Drawing.Point(4, 265)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(92, 23)
        Me.LabelX80.TabIndex = 38
        Me.LabelX80.Text = "Ingredients Eaten"
        '
        'LabelX81
        '
        Me.LabelX81.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX81.BackgroundStyle.Class = ""
        Me.LabelX81.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX81.Location = New System.Drawing.Point(4, 236)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.Size = New System.Drawing.Size(111, 23)
        Me.LabelX81.TabIndex = 37
        Me.LabelX81.Text = "Ingredients Harvested"
        '
        'LabelX82
        '
        Me.LabelX82.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX82.BackgroundStyle.Class = ""
        Me.LabelX82.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX82.Location = New System.Drawing.Point(4, 207)
        Me.LabelX82.Name = "LabelX82"
        Me.LabelX82.Size = New System.Drawing.Size(75, 23)
        Me.LabelX82.TabIndex = 36
        Me.LabelX82.Text = "Poisons Used"
        '
        'LabelX83
        '
        Me.LabelX83.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX83.BackgroundStyle.Class = ""
        Me.LabelX83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX83.Location = New System.Drawing.Point(4, 178)
        Me.LabelX83.Name = "LabelX83"
        Me.LabelX83.Size = New System.Drawing.Size(75, 23)
        Me.LabelX83.TabIndex = 35
        Me.LabelX83.Text = "Poisons Mixed"
        '
        'LabelX84
        '
        Me.LabelX84.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX84.BackgroundStyle.Class = ""
        Me.LabelX84.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX84.Location = New System.Drawing.Point(4, 149)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(75, 23)
        Me.LabelX84.TabIndex = 34
        Me.LabelX84.Text = "Potions Used"
        '
        'LabelX85
        '
        Me.LabelX85.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX85.BackgroundStyle.Class = ""
        Me.LabelX85.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX85.Location = New System.Drawing.Point(4, 120)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(75, 23)
        Me.LabelX85.TabIndex = 33
        Me.LabelX85.Text = "Potions Mixed"
        '
        'LabelX86
        '
        Me.LabelX86.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX86.BackgroundStyle.Class = ""
        Me.LabelX86.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX86.Location = New System.Drawing.Point(4, 91)
        Me.LabelX86.Name = "LabelX86"
        Me.LabelX86.Size = New System.Drawing.Size(75, 23)
        Me.LabelX86.TabIndex = 32
        Me.LabelX86.Text = "Armor Made"
        '
        'LabelX87
        '
        Me.LabelX87.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX87.BackgroundStyle.Class = ""
        Me.LabelX87.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX87.Location = New System.Drawing.Point(4, 62)
        Me.LabelX87.Name = "LabelX87"
        Me.LabelX87.Size = New System.Drawing.Size(92, 23)
        Me.LabelX87.TabIndex = 31
        Me.LabelX87.Text = "Armor Improved"
        '
        'LabelX88
        '
        Me.LabelX88.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX88.BackgroundStyle.Class = ""
        Me.LabelX88.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX88.Location = New System.Drawing.Point(4, 33)
        Me.LabelX88.Name = "LabelX88"
        Me.LabelX88.Size = New System.Drawing.Size(92, 23)
        Me.LabelX88.TabIndex = 30
        Me.LabelX88.Text = "Weapons Made"
        '
        'LabelX89
        '
        Me.LabelX89.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX89.BackgroundStyle.Class = ""
        Me.LabelX89.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX89.Location = New System.Drawing.Point(4, 3)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(102, 23)
        Me.LabelX89.TabIndex = 29
        Me.LabelX89.Text = "Weapons Improved"
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel2.Controls.Add(Me.GroupPanel5)
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Location = New System.Drawing.Point(0, 56)
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel2.Size = New System.Drawing.Size(618, 381)
        '
        '
        '
        Me.RibbonPanel2.Style.Class = ""
        Me.RibbonPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonPanel2.StyleMouseDown.Class = ""
        Me.RibbonPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonPanel2.StyleMouseOver.Class = ""
        Me.RibbonPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.TabIndex = 4
        Me.RibbonPanel2.Visible = False
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.ii61)
        Me.GroupPanel5.Controls.Add(Me.ii62)
        Me.GroupPanel5.Controls.Add(Me.ii63)
        Me.GroupPanel5.Controls.Add(Me.ii64)
        Me.GroupPanel5.Controls.Add(Me.ii65)
        Me.GroupPanel5.Controls.Add(Me.ii66)
        Me.GroupPanel5.Controls.Add(Me.ii67)
        Me.GroupPanel5.Controls.Add(Me.ii68)
        Me.GroupPanel5.Controls.Add(Me.ii69)
        Me.GroupPanel5.Controls.Add(Me.ii72)
        Me.GroupPanel5.Controls.Add(Me.ii71)
        Me.GroupPanel5.Controls.Add(Me.ii70)
        Me.GroupPanel5.Controls.Add(Me.ii49)
        Me.GroupPanel5.Controls.Add(Me.ii50)
        Me.GroupPanel5.Controls.Add(Me.ii51)
        Me.GroupPanel5.Controls.Add(Me.ii52)
        Me.GroupPanel5.Controls.Add(Me.ii53)
        Me.GroupPanel5.Controls.Add(Me.ii54)
        Me.GroupPanel5.Controls.Add(Me.ii55)
        Me.GroupPanel5.Controls.Add(Me.ii56)
        Me.GroupPanel5.Controls.Add(Me.ii57)
        Me.GroupPanel5.Controls.Add(Me.ii60)
        Me.GroupPanel5.Controls.Add(Me.ii59)
        Me.GroupPanel5.Controls.Add(Me.ii58)
        Me.GroupPanel5.Controls.Add(Me.ii37)
        Me.GroupPanel5.Controls.Add(Me.ii38)
        Me.GroupPanel5.Controls.Add(Me.ii39)
        Me.GroupPanel5.Controls.Add(Me.ii40)
        Me.GroupPanel5.Controls.Add(Me.ii41)
        Me.GroupPanel5.Controls.Add(Me.ii42)
        Me.GroupPanel5.Controls.Add(Me.ii43)
        Me.GroupPanel5.Controls.Add(Me.ii44)
        Me.GroupPanel5.Controls.Add(Me.ii45)
        Me.GroupPanel5.Controls.Add(Me.ii48)
        Me.GroupPanel5.Controls.Add(Me.ii47)
        Me.GroupPanel5.Controls.Add(Me.ii46)
        Me.GroupPanel5.Controls.Add(Me.LabelX66)
        Me.GroupPanel5.Controls.Add(Me.LabelX67)
        Me.GroupPanel5.Controls.Add(Me.LabelX68)
        Me.GroupPanel5.Controls.Add(Me.LabelX69)
        Me.GroupPanel5.Controls.Add(Me.LabelX70)
        Me.GroupPanel5.Controls.Add(Me.LabelX71)
        Me.GroupPanel5.Controls.Add(Me.LabelX72)
        Me.GroupPanel5.Controls.Add(Me.LabelX73)
        Me.GroupPanel5.Controls.Add(Me.LabelX74)
        Me.GroupPanel5.Controls.Add(Me.LabelX75)
        Me.GroupPanel5.Controls.Add(Me.LabelX76)
        Me.GroupPanel5.Controls.Add(Me.LabelX77)
        Me.GroupPanel5.Controls.Add(Me.LabelX54)
        Me.GroupPanel5.Controls.Add(Me.LabelX55)
        Me.GroupPanel5.Controls.Add(Me.LabelX56)
        Me.GroupPanel5.Controls.Add(Me.LabelX57)
        Me.GroupPanel5.Controls.Add(Me.LabelX58)
        Me.GroupPanel5.Controls.Add(Me.LabelX59)
        Me.GroupPanel5.Controls.Add(Me.LabelX60)
        Me.GroupPanel5.Controls.Add(Me.LabelX61)
        Me.GroupPanel5.Controls.Add(Me.LabelX62)
        Me.GroupPanel5.Controls.Add(Me.LabelX63)
        Me.GroupPanel5.Controls.Add(Me.LabelX64)
        Me.GroupPanel5.Controls.Add(Me.LabelX65)
        Me.GroupPanel5.Controls.Add(Me.LabelX42)
        Me.GroupPanel5.Controls.Add(Me.LabelX43)
        Me.GroupPanel5.Controls.Add(Me.LabelX44)
        Me.GroupPanel5.Controls.Add(Me.LabelX45)
        Me.GroupPanel5.Controls.Add(Me.LabelX46)
        Me.GroupPanel5.Controls.Add(Me.LabelX47)
        Me.GroupPanel5.Controls.Add(Me.LabelX48)
        Me.GroupPanel5.Controls.Add(Me.LabelX49)
        Me.GroupPanel5.Controls.Add(Me.LabelX50)
        Me.GroupPanel5.Controls.Add(Me.LabelX51)
        Me.GroupPanel5.Controls.Add(Me.LabelX52)
        Me.GroupPanel5.Controls.Add(Me.LabelX53)
        Me.GroupPanel5.Location = New System.Drawing.Point(6, 3)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(606, 375)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.Class = ""
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.Class = ""
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.Class = ""
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 0
        '
        'ii61
        '
        '
        '
        '
        Me.ii61.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii61.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii61.Location = New System.Drawing.Point(522, 6)
        Me.ii61.Name = "ii61"
        Me.ii61.ShowUpDown = True
        Me.ii61.Size = New System.Drawing.Size(64, 20)
        Me.ii61.TabIndex = 100
        '
        'ii62
        '
        '
        '
        '
        Me.ii62.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii62.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii62.Location = New System.Drawing.Point(522, 36)
        Me.ii62.Name = "ii62"
        Me.ii62.ShowUpDown = True
        Me.ii62.Size = New System.Drawing.Size(64, 20)
        Me.ii62.TabIndex = 99
        '
        'ii63
        '
        '
        '
        '
        Me.ii63.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii63.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii63.Location = New System.Drawing.Point(522, 68)
        Me.ii63.Name = "ii63"
        Me.ii63.ShowUpDown = True
        Me.ii63.Size = New System.Drawing.Size(64, 20)
        Me.ii63.TabIndex = 98
        '
        'ii64
        '
        '
        '
        '
        Me.ii64.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii64.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii64.Location = New System.Drawing.Point(522, 97)
        Me.ii64.Name = "ii64"
        Me.ii64.ShowUpDown = True
        Me.ii64.Size = New System.Drawing.Size(64, 20)
        Me.ii64.TabIndex = 97
        '
        'ii65
        '
        '
        '
        '
        Me.ii65.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii65.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii65.Location = New System.Drawing.Point(522, 127)
        Me.ii65.Name = "ii65"
        Me.ii65.ShowUpDown = True
        Me.ii65.Size = New System.Drawing.Size(64, 20)
        Me.ii65.TabIndex = 96
        '
        'ii66
        '
        '
        '
        '
        Me.ii66.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii66.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii66.Location = New System.Drawing.Point(522, 152)
        Me.ii66.Name = "ii66"
        Me.ii66.ShowUpDown = True
        Me.ii66.Size = New System.Drawing.Size(64, 20)
        Me.ii66.TabIndex = 95
        '
        'ii67
        '
        '
        '
        '
        Me.ii67.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii67.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii67.Location = New System.Drawing.Point(522, 181)
        Me.ii67.Name = "ii67"
        Me.ii67.ShowUpDown = True
        Me.ii67.Size = New System.Drawing.Size(64, 20)
        Me.ii67.TabIndex = 94
        '
        'ii68
        '
        '
        '
        '
        Me.ii68.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii68.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii68.Location = New System.Drawing.Point(522, 210)
        Me.ii68.Name = "ii68"
        Me.ii68.ShowUpDown = True
        Me.ii68.Size = New System.Drawing.Size(64, 20)
        Me.ii68.TabIndex = 93
        '
        'ii69
        '
        '
        '
        '
        Me.ii69.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii69.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii69.Location = New System.Drawing.Point(522, 239)
        Me.ii69.Name = "ii69"
        Me.ii69.ShowUpDown = True
        Me.ii69.Size = New System.Drawing.Size(64, 20)
        Me.ii69.TabIndex = 92
        '
        'ii72
        '
        '
        '
        '
        Me.ii72.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii72.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii72.Location = New System.Drawing.Point(522, 326)
        Me.ii72.Name = "ii72"
        Me.ii72.ShowUpDown = True
        Me.ii72.Size = New System.Drawing.Size(64, 20)
        Me.ii72.TabIndex = 91
        '
        'ii71
        '
        '
        '
        '
        Me.ii71.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii71.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii71.Location = New System.Drawing.Point(522, 297)
        Me.ii71.Name = "ii71"
        Me.ii71.ShowUpDown = True
        Me.ii71.Size = New System.Drawing.Size(64, 20)
        Me.ii71.TabIndex = 90
        '
        'ii70
        '
        '
        '
        '
        Me.ii70.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii70.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii70.Location = New System.Drawing.Point(522, 268)
        Me.ii70.Name = "ii70"
        Me.ii70.ShowUpDown = True
        Me.ii70.Size = New System.Drawing.Size(64, 20)
        Me.ii70.TabIndex = 89
        '
        'ii49
        '
        '
        '
        '
        Me.ii49.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii49.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii49.Location = New System.Drawing.Point(322, 6)
        Me.ii49.Name = "ii49"
        Me.ii49.ShowUpDown = True
        Me.ii49.Size = New System.Drawing.Size(64, 20)
        Me.ii49.TabIndex = 88
        '
        'ii50
        '
        '
        '
        '
        Me.ii50.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii50.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii50.Location = New System.Drawing.Point(322, 36)
        Me.ii50.Name = "ii50"
        Me.ii50.ShowUpDown = True
        Me.ii50.Size = New System.Drawing.Size(64, 20)
        Me.ii50.TabIndex = 87
        '
        'ii51
        '
        '
        '
        '
        Me.ii51.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii51.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii51.Location = New System.Drawing.Point(322, 65)
        Me.ii51.Name = "ii51"
        Me.ii51.ShowUpDown = True
        Me.ii51.Size = New System.Drawing.Size(64, 20)
        Me.ii51.TabIndex = 86
        '
        'ii52
        '
        '
        '
        '
        Me.ii52.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii52.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii52.Location = New System.Drawing.Point(322, 94)
        Me.ii52.Name = "ii52"
        Me.ii52.ShowUpDown = True
        Me.ii52.Size = New System.Drawing.Size(64, 20)
        Me.ii52.TabIndex = 85
        '
        'ii53
        '
        '
        '
        '
        Me.ii53.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii53.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii53.Location = New System.Drawing.Point(322, 123)
        Me.ii53.Name = "ii53"
        Me.ii53.ShowUpDown = True
        Me.ii53.Size = New System.Drawing.Size(64, 20)
        Me.ii53.TabIndex = 84
        '
        'ii54
        '
        '
        '
        '
        Me.ii54.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii54.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii54.Location = New System.Drawing.Point(322, 152)
        Me.ii54.Name = "ii54"
        Me.ii54.ShowUpDown = True
        Me.ii54.Size = New System.Drawing.Size(64, 20)
        Me.ii54.TabIndex = 83
        '
        'ii55
        '
        '
        '
        '
        Me.ii55.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii55.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii55.Location = New System.Drawing.Point(322, 181)
        Me.ii55.Name = "ii55"
        Me.ii55.ShowUpDown = True
        Me.ii55.Size = New System.Drawing.Size(64, 20)
        Me.ii55.TabIndex = 82
        '
        'ii56
        '
        '
        '
        '
        Me.ii56.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii56.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii56.Location = New System.Drawing.Point(322, 210)
        Me.ii56.Name = "ii56"
        Me.ii56.ShowUpDown = True
        Me.ii56.Size = New System.Drawing.Size(64, 20)
        Me.ii56.TabIndex = 81
    End Sub
End Class
