Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'ii4
        '
        Me.ii4.Size = New System.Drawing.Size(64, 20)
        Me.ii4.TabIndex = 97
        '
        '
        '
        Me.ii5.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii5.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii5.Location = New System.Drawing.Point(112, 123)
        Me.ii5.Name = "ii5"
        Me.ii5.ShowUpDown = True
        Me.ii5.Size = New System.Drawing.Size(64, 20)
        Me.ii5.TabIndex = 96
        '
        '
        '
        Me.ii6.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii6.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii6.Location = New System.Drawing.Point(112, 152)
        Me.ii6.Name = "ii6"
        Me.ii6.ShowUpDown = True
        Me.ii6.Size = New System.Drawing.Size(64, 20)
        Me.ii6.TabIndex = 95
        '
        '
        '
        Me.ii7.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii7.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii7.Location = New System.Drawing.Point(112, 181)
        Me.ii7.Name = "ii7"
        Me.ii7.ShowUpDown = True
        Me.ii7.Size = New System.Drawing.Size(64, 20)
        Me.ii7.TabIndex = 94
        '
        '
        '
        Me.ii8.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii8.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii8.Location = New System.Drawing.Point(112, 210)
        Me.ii8.Name = "ii8"
        Me.ii8.ShowUpDown = True
        Me.ii8.Size = New System.Drawing.Size(64, 20)
        Me.ii8.TabIndex = 93
        '
        '
        '
        Me.ii9.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii9.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii9.Location = New System.Drawing.Point(112, 239)
        Me.ii9.Name = "ii9"
        Me.ii9.ShowUpDown = True
        Me.ii9.Size = New System.Drawing.Size(64, 20)
        Me.ii9.TabIndex = 92
        '
        '
        '
        Me.ii12.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii12.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii12.Location = New System.Drawing.Point(112, 331)
        Me.ii12.Name = "ii12"
        Me.ii12.ShowUpDown = True
        Me.ii12.Size = New System.Drawing.Size(64, 20)
        Me.ii12.TabIndex = 91
        '
        '
        '
        Me.ii11.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii11.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii11.Location = New System.Drawing.Point(112, 295)
        Me.ii11.Name = "ii11"
        Me.ii11.ShowUpDown = True
        Me.ii11.Size = New System.Drawing.Size(64, 20)
        Me.ii11.TabIndex = 90
        '
        '
        '
        Me.ii10.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii10.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii10.Location = New System.Drawing.Point(112, 268)
        Me.ii10.Name = "ii10"
        Me.ii10.ShowUpDown = True
        Me.ii10.Size = New System.Drawing.Size(64, 20)
        Me.ii10.TabIndex = 89
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX26.BackgroundStyle.Class = ""
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(396, 323)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(75, 23)
        Me.LabelX26.TabIndex = 52
        Me.LabelX26.Text = "Bribes"
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX27.BackgroundStyle.Class = ""
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(396, 294)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(75, 23)
        Me.LabelX27.TabIndex = 51
        Me.LabelX27.Text = "Persuasions"
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX28.BackgroundStyle.Class = ""
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Location = New System.Drawing.Point(396, 265)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(75, 23)
        Me.LabelX28.TabIndex = 50
        Me.LabelX28.Text = "Barters"
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX29.BackgroundStyle.Class = ""
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Location = New System.Drawing.Point(396, 236)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(91, 23)
        Me.LabelX29.TabIndex = 49
        Me.LabelX29.Text = "Stores Invested In"
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX30.BackgroundStyle.Class = ""
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Location = New System.Drawing.Point(396, 207)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(91, 23)
        Me.LabelX30.TabIndex = 48
        Me.LabelX30.Text = "Houses Owned"
        '
        'LabelX31
        '
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX31.BackgroundStyle.Class = ""
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Location = New System.Drawing.Point(396, 178)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(75, 23)
        Me.LabelX31.TabIndex = 47
        Me.LabelX31.Text = "Horses Owned"
        '
        'LabelX32
        '
        Me.LabelX32.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX32.BackgroundStyle.Class = ""
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(396, 149)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(75, 23)
        Me.LabelX32.TabIndex = 46
        Me.LabelX32.Text = "Books Read"
        '
        'LabelX33
        '
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX33.BackgroundStyle.Class = ""
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Location = New System.Drawing.Point(396, 120)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(91, 23)
        Me.LabelX33.TabIndex = 45
        Me.LabelX33.Text = "Training Sessions"
        '
        'LabelX38
        '
        Me.LabelX38.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX38.BackgroundStyle.Class = ""
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Location = New System.Drawing.Point(396, 91)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(75, 23)
        Me.LabelX38.TabIndex = 44
        Me.LabelX38.Text = "Food Eaten"
        '
        'LabelX39
        '
        Me.LabelX39.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX39.BackgroundStyle.Class = ""
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Location = New System.Drawing.Point(396, 62)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(91, 23)
        Me.LabelX39.TabIndex = 43
        Me.LabelX39.Text = "Skill Books Read"
        '
        'LabelX40
        '
        Me.LabelX40.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX40.BackgroundStyle.Class = ""
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Location = New System.Drawing.Point(396, 33)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(75, 23)
        Me.LabelX40.TabIndex = 42
        Me.LabelX40.Text = "Skill Increases"
        '
        'LabelX41
        '
        Me.LabelX41.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX41.BackgroundStyle.Class = ""
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Location = New System.Drawing.Point(396, 3)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(75, 23)
        Me.LabelX41.TabIndex = 41
        Me.LabelX41.Text = "Chests Looted"
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(201, 323)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(96, 23)
        Me.LabelX14.TabIndex = 40
        Me.LabelX14.Text = "Most Gold Carried"
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(201, 294)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(75, 23)
        Me.LabelX15.TabIndex = 39
        Me.LabelX15.Text = "Gold Found"
        '
        'LabelX16
        '
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(201, 265)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(115, 31)
        Me.LabelX16.TabIndex = 38
        Me.LabelX16.Text = "Standing Stones " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Found"
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(201, 236)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(75, 23)
        Me.LabelX17.TabIndex = 37
        Me.LabelX17.Text = "Hours Waiting"
        '
        'LabelX18
        '
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(201, 207)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(75, 23)
        Me.LabelX18.TabIndex = 36
        Me.LabelX18.Text = "Hours Slept"
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(201, 178)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(75, 23)
        Me.LabelX19.TabIndex = 35
        Me.LabelX19.Text = "Days Passed"
        '
        'LabelX20
        '
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(201, 149)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(96, 23)
        Me.LabelX20.TabIndex = 34
        Me.LabelX20.Text = "Dungeons Cleared"
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(201, 120)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(115, 23)
        Me.LabelX21.TabIndex = 33
        Me.LabelX21.Text = "Locations Discovered"
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX22.BackgroundStyle.Class = ""
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(201, 91)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(105, 23)
        Me.LabelX22.TabIndex = 32
        Me.LabelX22.Text = "Days as a Vampire"
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(201, 62)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(105, 23)
        Me.LabelX23.TabIndex = 31
        Me.LabelX23.Text = "Days as a Werewolf"
        '
        'LabelX24
        '
        Me.LabelX24.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX24.BackgroundStyle.Class = ""
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(201, 33)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(75, 23)
        Me.LabelX24.TabIndex = 30
        Me.LabelX24.Text = "Necks Bitten"
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX25.BackgroundStyle.Class = ""
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(201, 6)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(96, 23)
        Me.LabelX25.TabIndex = 29
        Me.LabelX25.Text = "Vampirism Cures"
        '
        'LabelX34
        '
        Me.LabelX34.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX34.BackgroundStyle.Class = ""
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(4, 323)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(136, 31)
        Me.LabelX34.TabIndex = 28
        Me.LabelX34.Text = "Werewolf " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Transformations"
        '
        'LabelX35
        '
        Me.LabelX35.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX35.BackgroundStyle.Class = ""
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(4, 294)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(75, 23)
        Me.LabelX35.TabIndex = 27
        Me.LabelX35.Text = "Mauls"
        '
        'LabelX36
        '
        Me.LabelX36.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX36.BackgroundStyle.Class = ""
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Location = New System.Drawing.Point(4, 265)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(92, 23)
        Me.LabelX36.TabIndex = 26
        Me.LabelX36.Text = "Eastmarch Bounty"
        '
        'LabelX37
        '
        Me.LabelX37.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX37.BackgroundStyle.Class = ""
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(4, 236)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(92, 23)
        Me.LabelX37.TabIndex = 25
        Me.LabelX37.Text = "Falkreath Bounty"
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(4, 207)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(92, 23)
        Me.LabelX13.TabIndex = 8
        Me.LabelX13.Text = "Haafingar Bounty"
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(4, 178)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(102, 23)
        Me.LabelX12.TabIndex = 7
        Me.LabelX12.Text = "Hjaalmarch Bounty"
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(4, 149)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(92, 23)
        Me.LabelX11.TabIndex = 6
        Me.LabelX11.Text = "The Pale Bounty"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(4, 120)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(92, 23)
        Me.LabelX10.TabIndex = 5
        Me.LabelX10.Text = "The Reach Bounty"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(4, 91)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(92, 23)
        Me.LabelX9.TabIndex = 4
        Me.LabelX9.Text = "The Rift Bounty"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(4, 62)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(92, 23)
        Me.LabelX8.TabIndex = 3
        Me.LabelX8.Text = "Tribal Orcs Bounty"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(4, 33)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(92, 23)
        Me.LabelX7.TabIndex = 2
        Me.LabelX7.Text = "Whiterun Bounty"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(4, 3)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(92, 23)
        Me.LabelX5.TabIndex = 1
        Me.LabelX5.Text = "Winterhold Bounty"
        '
        'RibbonPanel4
        '
        Me.RibbonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel4.Controls.Add(Me.GroupPanel6)
        Me.RibbonPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel4.Location = New System.Drawing.Point(0, 56)
        Me.RibbonPanel4.Name = "RibbonPanel4"
        Me.RibbonPanel4.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel4.Size = New System.Drawing.Size(618, 381)
        '
        '
        '
        Me.RibbonPanel4.Style.Class = ""
        Me.RibbonPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.StyleMouseDown.Class = ""
        Me.RibbonPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.StyleMouseOver.Class = ""
        Me.RibbonPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.TabIndex = 5
        Me.RibbonPanel4.Visible = False
        '
        'GroupPanel6
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.ii97)
        Me.GroupPanel6.Controls.Add(Me.ii85)
        Me.GroupPanel6.Controls.Add(Me.ii86)
        Me.GroupPanel6.Controls.Add(Me.ii87)
        Me.GroupPanel6.Controls.Add(Me.ii88)
        Me.GroupPanel6.Controls.Add(Me.ii89)
        Me.GroupPanel6.Controls.Add(Me.ii90)
        Me.GroupPanel6.Controls.Add(Me.ii91)
        Me.GroupPanel6.Controls.Add(Me.ii92)
        Me.GroupPanel6.Controls.Add(Me.ii93)
        Me.GroupPanel6.Controls.Add(Me.ii96)
        Me.GroupPanel6.Controls.Add(Me.ii95)
        Me.GroupPanel6.Controls.Add(Me.ii94)
        Me.GroupPanel6.Controls.Add(Me.ii73)
        Me.GroupPanel6.Controls.Add(Me.ii74)
        Me.GroupPanel6.Controls.Add(Me.ii75)
        Me.GroupPanel6.Controls.Add(Me.ii76)
        Me.GroupPanel6.Controls.Add(Me.ii77)
        Me.GroupPanel6.Controls.Add(Me.ii78)
        Me.GroupPanel6.Controls.Add(Me.ii79)
        Me.GroupPanel6.Controls.Add(Me.ii80)
        Me.GroupPanel6.Controls.Add(Me.ii81)
        Me.GroupPanel6.Controls.Add(Me.ii84)
        Me.GroupPanel6.Controls.Add(Me.ii83)
        Me.GroupPanel6.Controls.Add(Me.ii82)
        Me.GroupPanel6.Controls.Add(Me.LabelX113)
        Me.GroupPanel6.Controls.Add(Me.LabelX90)
        Me.GroupPanel6.Controls.Add(Me.LabelX91)
        Me.GroupPanel6.Controls.Add(Me.LabelX92)
        Me.GroupPanel6.Controls.Add(Me.LabelX93)
        Me.GroupPanel6.Controls.Add(Me.LabelX94)
        Me.GroupPanel6.Controls.Add(Me.LabelX95)
        Me.GroupPanel6.Controls.Add(Me.LabelX96)
        Me.GroupPanel6.Controls.Add(Me.LabelX97)
        Me.GroupPanel6.Controls.Add(Me.LabelX98)
        Me.GroupPanel6.Controls.Add(Me.LabelX99)
        Me.GroupPanel6.Controls.Add(Me.LabelX100)
        Me.GroupPanel6.Controls.Add(Me.LabelX101)
        Me.GroupPanel6.Controls.Add(Me.LabelX78)
        Me.GroupPanel6.Controls.Add(Me.LabelX79)
        Me.GroupPanel6.Controls.Add(Me.LabelX80)
        Me.GroupPanel6.Controls.Add(Me.LabelX81)
        Me.GroupPanel6.Controls.Add(Me.LabelX82)
        Me.GroupPanel6.Controls.Add(Me.LabelX83)
        Me.GroupPanel6.Controls.Add(Me.LabelX84)
        Me.GroupPanel6.Controls.Add(Me.LabelX85)
        Me.GroupPanel6.Controls.Add(Me.LabelX86)
        Me.GroupPanel6.Controls.Add(Me.LabelX87)
        Me.GroupPanel6.Controls.Add(Me.LabelX88)
        Me.GroupPanel6.Controls.Add(Me.LabelX89)
        Me.GroupPanel6.Location = New System.Drawing.Point(6, 3)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(606, 375)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.Class = ""
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel6.StyleMouseDown.Class = ""
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.StyleMouseOver.Class = ""
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 0
        '
        'ii97
        '
        '
        '
        '
        Me.ii97.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii97.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii97.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii97.Location = New System.Drawing.Point(477, 6)
        Me.ii97.Name = "ii97"
        Me.ii97.ShowUpDown = True
        Me.ii97.Size = New System.Drawing.Size(64, 20)
        Me.ii97.TabIndex = 113
        '
        'ii85
        '
        '
        '
        '
        Me.ii85.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii85.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii85.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii85.Location = New System.Drawing.Point(322, 6)
        Me.ii85.Name = "ii85"
        Me.ii85.ShowUpDown = True
        Me.ii85.Size = New System.Drawing.Size(64, 20)
        Me.ii85.TabIndex = 112
        '
        'ii86
        '
        '
        '
        '
        Me.ii86.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii86.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii86.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii86.Location = New System.Drawing.Point(322, 36)
        Me.ii86.Name = "ii86"
        Me.ii86.ShowUpDown = True
        Me.ii86.Size = New System.Drawing.Size(64, 20)
        Me.ii86.TabIndex = 111
        '
        'ii87
        '
        '
        '
        '
        Me.ii87.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii87.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii87.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii87.Location = New System.Drawing.Point(322, 65)
        Me.ii87.Name = "ii87"
        Me.ii87.ShowUpDown = True
        Me.ii87.Size = New System.Drawing.Size(64, 20)
        Me.ii87.TabIndex = 110
        '
        'ii88
        '
        '
        '
        '
        Me.ii88.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii88.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii88.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii88.Location = New System.Drawing.Point(322, 94)
        Me.ii88.Name = "ii88"
        Me.ii88.ShowUpDown = True
        Me.ii88.Size = New System.Drawing.Size(64, 20)
        Me.ii88.TabIndex = 109
        '
        'ii89
        '
        '
        '
        '
        Me.ii89.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii89.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii89.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii89.Location = New System.Drawing.Point(322, 123)
        Me.ii89.Name = "ii89"
        Me.ii89.ShowUpDown = True
        Me.ii89.Size = New System.Drawing.Size(64, 20)
        Me.ii89.TabIndex = 108
        '
        'ii90
        '
        '
        '
        '
        Me.ii90.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii90.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii90.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii90.Location = New System.Drawing.Point(322, 152)
        Me.ii90.Name = "ii90"
        Me.ii90.ShowUpDown = True
        Me.ii90.Size = New System.Drawing.Size(64, 20)
        Me.ii90.TabIndex = 107
        '
        'ii91
        '
        '
        '
        '
        Me.ii91.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii91.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii91.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii91.Location = New System.Drawing.Point(322, 181)
        Me.ii91.Name = "ii91"
        Me.ii91.ShowUpDown = True
        Me.ii91.Size = New System.Drawing.Size(64, 20)
        Me.ii91.TabIndex = 106
        '
        'ii92
        '
        '
        '
        '
        Me.ii92.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii92.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii92.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii92.Location = New System.Drawing.Point(322, 210)
        Me.ii92.Name = "ii92"
        Me.ii92.ShowUpDown = True
        Me.ii92.Size = New System.Drawing.Size(64, 20)
        Me.ii92.TabIndex = 105
        '
        'ii93
        '
        '
        '
        '
        Me.ii93.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii93.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii93.Location = New System.Drawing.Point(322, 239)
        Me.ii93.Name = "ii93"
        Me.ii93.ShowUpDown = True
        Me.ii93.Size = New System.Drawing.Size(64, 20)
        Me.ii93.TabIndex = 104
        '
        'ii96
        '
        '
        '
        '
        Me.ii96.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii96.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii96.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii96.Location = New System.Drawing.Point(322, 326)
        Me.ii96.Name = "ii96"
        Me.ii96.ShowUpDown = True
        Me.ii96.Size = New System.Drawing.Size(64, 20)
        Me.ii96.TabIndex = 103
        '
        'ii95
        '
        '
        '
        '
        Me.ii95.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii95.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii95.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii95.Location = New System.Drawing.Point(322, 297)
        Me.ii95.Name = "ii95"
        Me.ii95.ShowUpDown = True
        Me.ii95.Size = New System.Drawing.Size(64, 20)
        Me.ii95.TabIndex = 102
        '
        'ii94
        '
        '
        '
        '
        Me.ii94.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii94.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii94.Location = New System.Drawing.Point(322, 268)
        Me.ii94.Name = "ii94"
        Me.ii94.ShowUpDown = True
        Me.ii94.Size = New System.Drawing.Size(64, 20)
        Me.ii94.TabIndex = 101
        '
        'ii73
        '
        '
        '
        '
        Me.ii73.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii73.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii73.Location = New System.Drawing.Point(121, 6)
        Me.ii73.Name = "ii73"
        Me.ii73.ShowUpDown = True
        Me.ii73.Size = New System.Drawing.Size(64, 20)
        Me.ii73.TabIndex = 100
        '
        'ii74
        '
        '
        '
        '
        Me.ii74.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii74.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii74.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii74.Location = New System.Drawing.Point(121, 36)
    End Sub

End Class
