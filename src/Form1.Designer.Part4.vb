Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'ii57
        '
        '
        '
        Me.ii57.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii57.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii57.Location = New System.Drawing.Point(322, 239)
        Me.ii57.Name = "ii57"
        Me.ii57.ShowUpDown = True
        Me.ii57.Size = New System.Drawing.Size(64, 20)
        Me.ii57.TabIndex = 80
        '
        'ii60
        '
        '
        '
        Me.ii60.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii60.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii60.Location = New System.Drawing.Point(322, 326)
        Me.ii60.Name = "ii60"
        Me.ii60.ShowUpDown = True
        Me.ii60.Size = New System.Drawing.Size(64, 20)
        Me.ii60.TabIndex = 79
        '
        'ii59
        '
        '
        '
        Me.ii59.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii59.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii59.Location = New System.Drawing.Point(322, 297)
        Me.ii59.Name = "ii59"
        Me.ii59.ShowUpDown = True
        Me.ii59.Size = New System.Drawing.Size(64, 20)
        Me.ii59.TabIndex = 78
        '
        'ii58
        '
        '
        '
        Me.ii58.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii58.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii58.Location = New System.Drawing.Point(322, 268)
        Me.ii58.Name = "ii58"
        Me.ii58.ShowUpDown = True
        Me.ii58.Size = New System.Drawing.Size(64, 20)
        Me.ii58.TabIndex = 77
        '
        'ii37
        '
        '
        '
        Me.ii37.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii37.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii37.Location = New System.Drawing.Point(121, 6)
        Me.ii37.Name = "ii37"
        Me.ii37.ShowUpDown = True
        Me.ii37.Size = New System.Drawing.Size(64, 20)
        Me.ii37.TabIndex = 76
        '
        'ii38
        '
        '
        '
        Me.ii38.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii38.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii38.Location = New System.Drawing.Point(121, 36)
        Me.ii38.Name = "ii38"
        Me.ii38.ShowUpDown = True
        Me.ii38.Size = New System.Drawing.Size(64, 20)
        Me.ii38.TabIndex = 75
        '
        'ii39
        '
        '
        '
        Me.ii39.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii39.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii39.Location = New System.Drawing.Point(121, 65)
        Me.ii39.Name = "ii39"
        Me.ii39.ShowUpDown = True
        Me.ii39.Size = New System.Drawing.Size(64, 20)
        Me.ii39.TabIndex = 74
        '
        'ii40
        '
        '
        '
        Me.ii40.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii40.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii40.Location = New System.Drawing.Point(121, 94)
        Me.ii40.Name = "ii40"
        Me.ii40.ShowUpDown = True
        Me.ii40.Size = New System.Drawing.Size(64, 20)
        Me.ii40.TabIndex = 73
        '
        'ii41
        '
        '
        '
        Me.ii41.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii41.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii41.Location = New System.Drawing.Point(121, 123)
        Me.ii41.Name = "ii41"
        Me.ii41.ShowUpDown = True
        Me.ii41.Size = New System.Drawing.Size(64, 20)
        Me.ii41.TabIndex = 72
        '
        'ii42
        '
        '
        '
        Me.ii42.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii42.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii42.Location = New System.Drawing.Point(121, 152)
        Me.ii42.Name = "ii42"
        Me.ii42.ShowUpDown = True
        Me.ii42.Size = New System.Drawing.Size(64, 20)
        Me.ii42.TabIndex = 71
        '
        'ii43
        '
        '
        '
        Me.ii43.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii43.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii43.Location = New System.Drawing.Point(121, 181)
        Me.ii43.Name = "ii43"
        Me.ii43.ShowUpDown = True
        Me.ii43.Size = New System.Drawing.Size(64, 20)
        Me.ii43.TabIndex = 70
        '
        'ii44
        '
        '
        '
        Me.ii44.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii44.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii44.Location = New System.Drawing.Point(121, 210)
        Me.ii44.Name = "ii44"
        Me.ii44.ShowUpDown = True
        Me.ii44.Size = New System.Drawing.Size(64, 20)
        Me.ii44.TabIndex = 69
        '
        'ii45
        '
        '
        '
        Me.ii45.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii45.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii45.Location = New System.Drawing.Point(121, 239)
        Me.ii45.Name = "ii45"
        Me.ii45.ShowUpDown = True
        Me.ii45.Size = New System.Drawing.Size(64, 20)
        Me.ii45.TabIndex = 68
        '
        'ii48
        '
        '
        '
        Me.ii48.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii48.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii48.Location = New System.Drawing.Point(121, 326)
        Me.ii48.Name = "ii48"
        Me.ii48.ShowUpDown = True
        Me.ii48.Size = New System.Drawing.Size(64, 20)
        Me.ii48.TabIndex = 67
        '
        'ii47
        '
        '
        '
        Me.ii47.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii47.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii47.Location = New System.Drawing.Point(121, 297)
        Me.ii47.Name = "ii47"
        Me.ii47.ShowUpDown = True
        Me.ii47.Size = New System.Drawing.Size(64, 20)
        Me.ii47.TabIndex = 66
        '
        'ii46
        '
        '
        '
        Me.ii46.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii46.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii46.Location = New System.Drawing.Point(121, 268)
        Me.ii46.Name = "ii46"
        Me.ii46.ShowUpDown = True
        Me.ii46.Size = New System.Drawing.Size(64, 20)
        Me.ii46.TabIndex = 65
        '
        'LabelX66
        '
        Me.LabelX66.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX66.BackgroundStyle.Class = ""
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Location = New System.Drawing.Point(396, 323)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(92, 23)
        Me.LabelX66.TabIndex = 52
        Me.LabelX66.Text = "Magic Items Made"
        '
        'LabelX67
        '
        Me.LabelX67.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX67.BackgroundStyle.Class = ""
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Location = New System.Drawing.Point(396, 294)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(75, 23)
        Me.LabelX67.TabIndex = 51
        Me.LabelX67.Text = "Souls Trapped"
        '
        'LabelX68
        '
        Me.LabelX68.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX68.BackgroundStyle.Class = ""
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Location = New System.Drawing.Point(396, 265)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(88, 23)
        Me.LabelX68.TabIndex = 50
        Me.LabelX68.Text = "Soul Gems Used"
        '
        'LabelX69
        '
        Me.LabelX69.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX69.BackgroundStyle.Class = ""
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Location = New System.Drawing.Point(396, 236)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(75, 23)
        Me.LabelX69.TabIndex = 49
        Me.LabelX69.Text = "Times Shouted"
        '
        'LabelX70
        '
        Me.LabelX70.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX70.BackgroundStyle.Class = ""
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Location = New System.Drawing.Point(396, 207)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(88, 23)
        Me.LabelX70.TabIndex = 48
        Me.LabelX70.Text = "Shouts Mastered"
        '
        'LabelX71
        '
        Me.LabelX71.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX71.BackgroundStyle.Class = ""
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Location = New System.Drawing.Point(396, 178)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(88, 23)
        Me.LabelX71.TabIndex = 47
        Me.LabelX71.Text = "Shouts Unlocked"
        '
        'LabelX72
        '
        Me.LabelX72.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX72.BackgroundStyle.Class = ""
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Location = New System.Drawing.Point(396, 149)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(80, 23)
        Me.LabelX72.TabIndex = 46
        Me.LabelX72.Text = "Shouts Learned"
        '
        'LabelX73
        '
        Me.LabelX73.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX73.BackgroundStyle.Class = ""
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Location = New System.Drawing.Point(396, 124)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(120, 23)
        Me.LabelX73.TabIndex = 45
        Me.LabelX73.Text = "Words Of Power Unlocked"
        '
        'LabelX74
        '
        Me.LabelX74.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX74.BackgroundStyle.Class = ""
        Me.LabelX74.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX74.Location = New System.Drawing.Point(396, 94)
        Me.LabelX74.Name = "LabelX74"
        Me.LabelX74.Size = New System.Drawing.Size(115, 31)
        Me.LabelX74.TabIndex = 44
        Me.LabelX74.Text = "Words Of Power " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Learned"
        '
        'LabelX75
        '
        Me.LabelX75.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX75.BackgroundStyle.Class = ""
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Location = New System.Drawing.Point(396, 65)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(115, 31)
        Me.LabelX75.TabIndex = 43
        Me.LabelX75.Text = "Dragon Souls " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Collected"
        '
        'LabelX76
        '
        Me.LabelX76.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX76.BackgroundStyle.Class = ""
        Me.LabelX76.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX76.Location = New System.Drawing.Point(396, 33)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(75, 23)
        Me.LabelX76.TabIndex = 42
        Me.LabelX76.Text = "Spells Learned"
        '
        'LabelX77
        '
        Me.LabelX77.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX77.BackgroundStyle.Class = ""
        Me.LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX77.Location = New System.Drawing.Point(396, 3)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(102, 23)
        Me.LabelX77.TabIndex = 41
        Me.LabelX77.Text = "Bunnies Slaughtered"
        '
        'LabelX54
        '
        Me.LabelX54.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX54.BackgroundStyle.Class = ""
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Location = New System.Drawing.Point(201, 323)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(75, 23)
        Me.LabelX54.TabIndex = 40
        Me.LabelX54.Text = "Brawls Won"
        '
        'LabelX55
        '
        Me.LabelX55.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX55.BackgroundStyle.Class = ""
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Location = New System.Drawing.Point(201, 294)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(92, 23)
        Me.LabelX55.TabIndex = 39
        Me.LabelX55.Text = "Weapons Disarmed"
        '
        'LabelX56
        '
        Me.LabelX56.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX56.BackgroundStyle.Class = ""
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Location = New System.Drawing.Point(201, 265)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(75, 23)
        Me.LabelX56.TabIndex = 38
        Me.LabelX56.Text = "Backstabs"
        '
        'LabelX57
        '
        Me.LabelX57.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX57.BackgroundStyle.Class = ""
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Location = New System.Drawing.Point(201, 236)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(75, 23)
        Me.LabelX57.TabIndex = 37
        Me.LabelX57.Text = "Sneak Attacks"
        '
        'LabelX58
        '
        Me.LabelX58.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX58.BackgroundStyle.Class = ""
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Location = New System.Drawing.Point(201, 207)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(92, 23)
        Me.LabelX58.TabIndex = 36
        Me.LabelX58.Text = "Critical Strikes"
        '
        'LabelX59
        '
        Me.LabelX59.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX59.BackgroundStyle.Class = ""
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Location = New System.Drawing.Point(201, 178)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(92, 23)
        Me.LabelX59.TabIndex = 35
        Me.LabelX59.Text = "Automatons Killed"
        '
        'LabelX60
        '
        Me.LabelX60.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX60.BackgroundStyle.Class = ""
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Location = New System.Drawing.Point(201, 149)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(75, 23)
        Me.LabelX60.TabIndex = 34
        Me.LabelX60.Text = "Daedra Killed"
        '
        'LabelX61
        '
        Me.LabelX61.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX61.BackgroundStyle.Class = ""
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Location = New System.Drawing.Point(201, 120)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(75, 23)
        Me.LabelX61.TabIndex = 33
        Me.LabelX61.Text = "Undead Killed"
        '
        'LabelX62
        '
        Me.LabelX62.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX62.BackgroundStyle.Class = ""
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Location = New System.Drawing.Point(201, 91)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(92, 23)
        Me.LabelX62.TabIndex = 32
        Me.LabelX62.Text = "Creatures Killed"
        '
        'LabelX63
        '
        Me.LabelX63.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX63.BackgroundStyle.Class = ""
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Location = New System.Drawing.Point(201, 62)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(75, 23)
        Me.LabelX63.TabIndex = 31
        Me.LabelX63.Text = "Animals Killed"
        '
        'LabelX64
        '
        Me.LabelX64.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX64.BackgroundStyle.Class = ""
        Me.LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX64.Location = New System.Drawing.Point(201, 33)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(75, 23)
        Me.LabelX64.TabIndex = 30
        Me.LabelX64.Text = "People Killed"
        '
        'LabelX65
        '
        Me.LabelX65.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX65.BackgroundStyle.Class = ""
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Location = New System.Drawing.Point(201, 3)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(115, 31)
        Me.LabelX65.TabIndex = 29
        Me.LabelX65.Text = "Questlines " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Completed"
        '
        'LabelX42
        '
        Me.LabelX42.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX42.BackgroundStyle.Class = ""
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Location = New System.Drawing.Point(4, 323)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(115, 31)
        Me.LabelX42.TabIndex = 28
        Me.LabelX42.Text = "Daedric " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quests Completed"
        '
        'LabelX43
        '
        Me.LabelX43.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX43.BackgroundStyle.Class = ""
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Location = New System.Drawing.Point(4, 294)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(115, 31)
        Me.LabelX43.TabIndex = 27
        Me.LabelX43.Text = "Civil War " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quests Completed"
        '
        'LabelX44
        '
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX44.BackgroundStyle.Class = ""
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Location = New System.Drawing.Point(4, 265)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(115, 31)
        Me.LabelX44.TabIndex = 26
        Me.LabelX44.Text = "The Dark Brotherhood " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quests Completed"
        '
        'LabelX45
        '
        Me.LabelX45.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX45.BackgroundStyle.Class = ""
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Location = New System.Drawing.Point(4, 236)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(115, 31)
        Me.LabelX45.TabIndex = 25
        Me.LabelX45.Text = "Thieves' Guild " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quests Completed"
        '
        'LabelX46
        '
        Me.LabelX46.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX46.BackgroundStyle.Class = ""
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Location = New System.Drawing.Point(4, 207)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(115, 31)
        Me.LabelX46.TabIndex = 24
        Me.LabelX46.Text = "College of Winterhold " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quests Completed"
        '
        'LabelX47
        '
        Me.LabelX47.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX47.BackgroundStyle.Class = ""
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Location = New System.Drawing.Point(4, 178)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(115, 31)
        Me.LabelX47.TabIndex = 23
        Me.LabelX47.Text = "The Companions " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quests Completed"
        '
        'LabelX48
        '
        Me.LabelX48.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX48.BackgroundStyle.Class = ""
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Location = New System.Drawing.Point(4, 149)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(115, 31)
        Me.LabelX48.TabIndex = 22
        Me.LabelX48.Text = "Side Quests " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Completed"
        '
        'LabelX49
        '
        Me.LabelX49.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX49.BackgroundStyle.Class = ""
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Location = New System.Drawing.Point(4, 120)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(115, 31)
        Me.LabelX49.TabIndex = 21
        Me.LabelX49.Text = "Main Quests " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Completed"
        '
        'LabelX50
        '
        Me.LabelX50.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX50.BackgroundStyle.Class = ""
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Location = New System.Drawing.Point(4, 91)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(115, 31)
        Me.LabelX50.TabIndex = 20
        Me.LabelX50.Text = "Misc Objectives " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Completed"
        '
        'LabelX51
        '
        Me.LabelX51.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX51.BackgroundStyle.Class = ""
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Location = New System.Drawing.Point(4, 62)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(92, 23)
        Me.LabelX51.TabIndex = 19
        Me.LabelX51.Text = "Quests Completed"
        '
        'LabelX52
        '
        Me.LabelX52.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX52.BackgroundStyle.Class = ""
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Location = New System.Drawing.Point(4, 33)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(102, 23)
        Me.LabelX52.TabIndex = 18
        Me.LabelX52.Text = "Diseases Contracted"
        '
        'LabelX53
        '
        Me.LabelX53.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX53.BackgroundStyle.Class = ""
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Location = New System.Drawing.Point(4, 3)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(75, 23)
        Me.LabelX53.TabIndex = 17
        Me.LabelX53.Text = "Intimidations"
        '
        'RibbonTabItem3
        '
        Me.RibbonTabItem3.Checked = True
        Me.RibbonTabItem3.Name = "RibbonTabItem3"
        Me.RibbonTabItem3.Panel = Me.RibbonPanel3
        Me.RibbonTabItem3.Text = "General"
        '
        'RibbonTabItem2
        '
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Panel = Me.RibbonPanel2
        Me.RibbonTabItem2.Text = "Quests and Combat"
        '
        'RibbonTabItem4
        '
        Me.RibbonTabItem4.Name = "RibbonTabItem4"
        Me.RibbonTabItem4.Panel = Me.RibbonPanel4
        Me.RibbonTabItem4.Text = "Crafting and Crime"
        '
        'Office2007StartButton1
        '
        Me.Office2007StartButton1.Name = "Office2007StartButton1"
        Me.Office2007StartButton1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2})
        Me.Office2007StartButton1.Text = "File"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Open"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Save"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(618, 439)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "Form1"
        Me.Text = "Statistics Editor"
        Me.RibbonControl1.ResumeLayout(False)
        Me.RibbonPanel3.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        CType(Me.ii25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonPanel4.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        CType(Me.ii97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii82, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonPanel2.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        CType(Me.ii61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
