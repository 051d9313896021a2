Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        'HP_3
        Me.HP_3.Name = StringTable.GetString(162348)
        Me.HP_3.Size = New System.Drawing.Size(145, 23)
        Me.HP_3.Style = MetroFramework.MetroColorStyle.Red
        Me.HP_3.TabIndex = 39
        Me.HP_3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HP_3.Value = 0
        'HP_2
        Me.HP_2.BackColor = System.Drawing.Color.Transparent
        Me.HP_2.ForeColor = System.Drawing.Color.White
        Me.HP_2.Location = New System.Drawing.Point(167, 283)
        Me.HP_2.Maximum = 255
        Me.HP_2.Name = StringTable.GetString(162360)
        Me.HP_2.Size = New System.Drawing.Size(145, 23)
        Me.HP_2.Style = MetroFramework.MetroColorStyle.Red
        Me.HP_2.TabIndex = 38
        Me.HP_2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HP_2.Value = 0
        'HP_1
        Me.HP_1.BackColor = System.Drawing.Color.Transparent
        Me.HP_1.ForeColor = System.Drawing.Color.White
        Me.HP_1.Location = New System.Drawing.Point(167, 248)
        Me.HP_1.Maximum = 255
        Me.HP_1.Name = StringTable.GetString(162372)
        Me.HP_1.Size = New System.Drawing.Size(145, 23)
        Me.HP_1.Style = MetroFramework.MetroColorStyle.Red
        Me.HP_1.TabIndex = 37
        Me.HP_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HP_1.Value = 0
        'LabelX25
        Me.LabelX25.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX25.Location = New System.Drawing.Point(371, 283)
        Me.LabelX25.Name = StringTable.GetString(162384)
        Me.LabelX25.Size = New System.Drawing.Size(90, 23)
        Me.LabelX25.TabIndex = 36
        Me.LabelX25.Text = StringTable.GetString(162404)
        'LabelX24
        Me.LabelX24.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX24.Location = New System.Drawing.Point(371, 248)
        Me.LabelX24.Name = StringTable.GetString(162416)
        Me.LabelX24.Size = New System.Drawing.Size(90, 23)
        Me.LabelX24.TabIndex = 35
        Me.LabelX24.Text = StringTable.GetString(162436)
        'LabelX23
        Me.LabelX23.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX23.Location = New System.Drawing.Point(29, 283)
        Me.LabelX23.Name = StringTable.GetString(162448)
        Me.LabelX23.Size = New System.Drawing.Size(132, 23)
        Me.LabelX23.TabIndex = 34
        Me.LabelX23.Text = StringTable.GetString(162468)
        'LabelX22
        Me.LabelX22.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX22.Location = New System.Drawing.Point(29, 248)
        Me.LabelX22.Name = StringTable.GetString(162480)
        Me.LabelX22.Size = New System.Drawing.Size(132, 23)
        Me.LabelX22.TabIndex = 33
        Me.LabelX22.Text = StringTable.GetString(162500)
        'Stat_14
        Me.Stat_14.BackColor = System.Drawing.Color.Transparent
        Me.Stat_14.ForeColor = System.Drawing.Color.White
        Me.Stat_14.Location = New System.Drawing.Point(467, 213)
        Me.Stat_14.Maximum = 255
        Me.Stat_14.Name = StringTable.GetString(162512)
        Me.Stat_14.Size = New System.Drawing.Size(145, 23)
        Me.Stat_14.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_14.TabIndex = 32
        Me.Stat_14.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_14.Value = 0
        'Stat_13
        Me.Stat_13.BackColor = System.Drawing.Color.Transparent
        Me.Stat_13.ForeColor = System.Drawing.Color.White
        Me.Stat_13.Location = New System.Drawing.Point(467, 178)
        Me.Stat_13.Maximum = 255
        Me.Stat_13.Name = StringTable.GetString(162530)
        Me.Stat_13.Size = New System.Drawing.Size(145, 23)
        Me.Stat_13.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_13.TabIndex = 31
        Me.Stat_13.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_13.Value = 0
        'Stat_12
        Me.Stat_12.BackColor = System.Drawing.Color.Transparent
        Me.Stat_12.ForeColor = System.Drawing.Color.White
        Me.Stat_12.Location = New System.Drawing.Point(467, 143)
        Me.Stat_12.Maximum = 255
        Me.Stat_12.Name = StringTable.GetString(162548)
        Me.Stat_12.Size = New System.Drawing.Size(145, 23)
        Me.Stat_12.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_12.TabIndex = 30
        Me.Stat_12.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_12.Value = 0
        'Stat_11
        Me.Stat_11.BackColor = System.Drawing.Color.Transparent
        Me.Stat_11.ForeColor = System.Drawing.Color.White
        Me.Stat_11.Location = New System.Drawing.Point(467, 108)
        Me.Stat_11.Maximum = 255
        Me.Stat_11.Name = StringTable.GetString(162566)
        Me.Stat_11.Size = New System.Drawing.Size(145, 23)
        Me.Stat_11.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_11.TabIndex = 29
        Me.Stat_11.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_11.Value = 0
        'Stat_10
        Me.Stat_10.BackColor = System.Drawing.Color.Transparent
        Me.Stat_10.ForeColor = System.Drawing.Color.White
        Me.Stat_10.Location = New System.Drawing.Point(467, 73)
        Me.Stat_10.Maximum = 255
        Me.Stat_10.Name = StringTable.GetString(162584)
        Me.Stat_10.Size = New System.Drawing.Size(145, 23)
        Me.Stat_10.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_10.TabIndex = 28
        Me.Stat_10.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_10.Value = 0
        'Stat_9
        Me.Stat_9.BackColor = System.Drawing.Color.Transparent
        Me.Stat_9.ForeColor = System.Drawing.Color.White
        Me.Stat_9.Location = New System.Drawing.Point(467, 38)
        Me.Stat_9.Maximum = 255
        Me.Stat_9.Name = StringTable.GetString(162602)
        Me.Stat_9.Size = New System.Drawing.Size(145, 23)
        Me.Stat_9.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_9.TabIndex = 27
        Me.Stat_9.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_9.Value = 0
        'Stat_8
        Me.Stat_8.BackColor = System.Drawing.Color.Transparent
        Me.Stat_8.ForeColor = System.Drawing.Color.White
        Me.Stat_8.Location = New System.Drawing.Point(467, 3)
        Me.Stat_8.Maximum = 255
        Me.Stat_8.Name = StringTable.GetString(162618)
        Me.Stat_8.Size = New System.Drawing.Size(145, 23)
        Me.Stat_8.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_8.TabIndex = 13
        Me.Stat_8.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_8.Value = 0
        'LabelX21
        Me.LabelX21.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX21.Location = New System.Drawing.Point(371, 213)
        Me.LabelX21.Name = StringTable.GetString(162634)
        Me.LabelX21.Size = New System.Drawing.Size(90, 23)
        Me.LabelX21.TabIndex = 26
        Me.LabelX21.Text = StringTable.GetString(162654)
        'LabelX20
        Me.LabelX20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX20.Location = New System.Drawing.Point(371, 178)
        Me.LabelX20.Name = StringTable.GetString(162674)
        Me.LabelX20.Size = New System.Drawing.Size(90, 23)
        Me.LabelX20.TabIndex = 25
        Me.LabelX20.Text = StringTable.GetString(162694)
        'LabelX19
        Me.LabelX19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX19.Location = New System.Drawing.Point(371, 143)
        Me.LabelX19.Name = StringTable.GetString(162714)
        Me.LabelX19.Size = New System.Drawing.Size(90, 23)
        Me.LabelX19.TabIndex = 24
        Me.LabelX19.Text = StringTable.GetString(162734)
        'LabelX18
        Me.LabelX18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX18.Location = New System.Drawing.Point(371, 108)
        Me.LabelX18.Name = StringTable.GetString(162758)
        Me.LabelX18.Size = New System.Drawing.Size(90, 23)
        Me.LabelX18.TabIndex = 23
        Me.LabelX18.Text = StringTable.GetString(162778)
        'LabelX17
        Me.LabelX17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX17.Location = New System.Drawing.Point(371, 73)
        Me.LabelX17.Name = StringTable.GetString(162800)
        Me.LabelX17.Size = New System.Drawing.Size(90, 23)
        Me.LabelX17.TabIndex = 22
        Me.LabelX17.Text = StringTable.GetString(162820)
        'LabelX16
        Me.LabelX16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX16.Location = New System.Drawing.Point(371, 38)
        Me.LabelX16.Name = StringTable.GetString(162840)
        Me.LabelX16.Size = New System.Drawing.Size(90, 23)
        Me.LabelX16.TabIndex = 21
        Me.LabelX16.Text = StringTable.GetString(162860)
        'LabelX15
        Me.LabelX15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX15.Location = New System.Drawing.Point(371, 3)
        Me.LabelX15.Name = StringTable.GetString(162884)
        Me.LabelX15.Size = New System.Drawing.Size(90, 23)
        Me.LabelX15.TabIndex = 20
        Me.LabelX15.Text = StringTable.GetString(162904)
        'Stat_Val_7
        Me.Stat_Val_7.BackColor = System.Drawing.Color.Transparent
        Me.Stat_Val_7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_7.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_7.Location = New System.Drawing.Point(318, 213)
        Me.Stat_Val_7.Name = StringTable.GetString(162922)
        Me.Stat_Val_7.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_7.TabIndex = 19
        Me.Stat_Val_7.Text = StringTable.GetString(162946)
        'Stat_Val_6
        Me.Stat_Val_6.BackColor = System.Drawing.Color.Transparent
        Me.Stat_Val_6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_6.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_6.Location = New System.Drawing.Point(318, 178)
        Me.Stat_Val_6.Name = StringTable.GetString(162952)
        Me.Stat_Val_6.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_6.TabIndex = 18
        Me.Stat_Val_6.Text = StringTable.GetString(162976)
        'Stat_Val_5
        Me.Stat_Val_5.BackColor = System.Drawing.Color.Transparent
        Me.Stat_Val_5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_5.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_5.Location = New System.Drawing.Point(318, 143)
        Me.Stat_Val_5.Name = StringTable.GetString(162982)
        Me.Stat_Val_5.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_5.TabIndex = 17
        Me.Stat_Val_5.Text = StringTable.GetString(163006)
        'Stat_Val_4
        Me.Stat_Val_4.BackColor = System.Drawing.Color.Transparent
        Me.Stat_Val_4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_4.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_4.Location = New System.Drawing.Point(318, 108)
        Me.Stat_Val_4.Name = StringTable.GetString(163012)
        Me.Stat_Val_4.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_4.TabIndex = 16
        Me.Stat_Val_4.Text = StringTable.GetString(163036)
        'Stat_Val_3
        Me.Stat_Val_3.BackColor = System.Drawing.Color.Transparent
        Me.Stat_Val_3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_3.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_3.Location = New System.Drawing.Point(318, 73)
        Me.Stat_Val_3.Name = StringTable.GetString(163042)
        Me.Stat_Val_3.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_3.TabIndex = 15
        Me.Stat_Val_3.Text = StringTable.GetString(163066)
        'Stat_Val_2
        Me.Stat_Val_2.BackColor = System.Drawing.Color.Transparent
        Me.Stat_Val_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_2.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_2.Location = New System.Drawing.Point(318, 38)
        Me.Stat_Val_2.Name = StringTable.GetString(163072)
        Me.Stat_Val_2.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_2.TabIndex = 14
        Me.Stat_Val_2.Text = StringTable.GetString(163096)
        'Stat_Val_1
        Me.Stat_Val_1.BackColor = System.Drawing.Color.Transparent
        Me.Stat_Val_1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_1.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_1.Location = New System.Drawing.Point(318, 3)
        Me.Stat_Val_1.Name = StringTable.GetString(163102)
        Me.Stat_Val_1.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_1.TabIndex = 13
        Me.Stat_Val_1.Text = StringTable.GetString(163126)
        'Stat_7
        Me.Stat_7.BackColor = System.Drawing.Color.Transparent
        Me.Stat_7.ForeColor = System.Drawing.Color.White
        Me.Stat_7.Location = New System.Drawing.Point(167, 213)
        Me.Stat_7.Maximum = 255
        Me.Stat_7.Name = StringTable.GetString(163132)
        Me.Stat_7.Size = New System.Drawing.Size(145, 23)
        Me.Stat_7.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_7.TabIndex = 12
        Me.Stat_7.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_7.Value = 0
        'Stat_6
        Me.Stat_6.BackColor = System.Drawing.Color.Transparent
        Me.Stat_6.Location = New System.Drawing.Point(167, 178)
        Me.Stat_6.Maximum = 255
        Me.Stat_6.Name = StringTable.GetString(163148)
        Me.Stat_6.Size = New System.Drawing.Size(145, 23)
        Me.Stat_6.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_6.TabIndex = 11
        Me.Stat_6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_6.Value = 0
        'Stat_5
        Me.Stat_5.BackColor = System.Drawing.Color.Transparent
        Me.Stat_5.Location = New System.Drawing.Point(167, 143)
        Me.Stat_5.Maximum = 255
        Me.Stat_5.Name = StringTable.GetString(163164)
        Me.Stat_5.Size = New System.Drawing.Size(145, 23)
        Me.Stat_5.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_5.TabIndex = 10
        Me.Stat_5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_5.Value = 0
        'Stat_4
        Me.Stat_4.BackColor = System.Drawing.Color.Transparent
        Me.Stat_4.Location = New System.Drawing.Point(167, 108)
        Me.Stat_4.Maximum = 255
        Me.Stat_4.Name = StringTable.GetString(163180)
        Me.Stat_4.Size = New System.Drawing.Size(145, 23)
        Me.Stat_4.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_4.TabIndex = 9
        Me.Stat_4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_4.Value = 0
        'Stat_3
        Me.Stat_3.BackColor = System.Drawing.Color.Transparent
        Me.Stat_3.Location = New System.Drawing.Point(167, 73)
        Me.Stat_3.Maximum = 255
        Me.Stat_3.Name = StringTable.GetString(163196)
        Me.Stat_3.Size = New System.Drawing.Size(145, 23)
        Me.Stat_3.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_3.TabIndex = 8
        Me.Stat_3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_3.Value = 0
        'Stat_2
        Me.Stat_2.BackColor = System.Drawing.Color.Transparent
        Me.Stat_2.Location = New System.Drawing.Point(167, 38)
        Me.Stat_2.Maximum = 255
        Me.Stat_2.Name = StringTable.GetString(163212)
        Me.Stat_2.Size = New System.Drawing.Size(145, 23)
        Me.Stat_2.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_2.TabIndex = 7
        Me.Stat_2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_2.Value = 0
        'Stat_1
        Me.Stat_1.BackColor = System.Drawing.Color.Transparent
        Me.Stat_1.Location = New System.Drawing.Point(167, 3)
        Me.Stat_1.Maximum = 255
        Me.Stat_1.Name = StringTable.GetString(163228)
        Me.Stat_1.Size = New System.Drawing.Size(145, 23)
        Me.Stat_1.Style = MetroFramework.MetroColorStyle.Red
        Me.Stat_1.TabIndex = 1
        Me.Stat_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Stat_1.Value = 0
        'LabelX7
        Me.LabelX7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX7.Location = New System.Drawing.Point(29, 213)
        Me.LabelX7.Name = StringTable.GetString(163244)
        Me.LabelX7.Size = New System.Drawing.Size(132, 23)
        Me.LabelX7.TabIndex = 6
        Me.LabelX7.Text = StringTable.GetString(163262)
        'LabelX6
        Me.LabelX6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX6.Location = New System.Drawing.Point(29, 178)
        Me.LabelX6.Name = StringTable.GetString(163274)
        Me.LabelX6.Size = New System.Drawing.Size(132, 23)
        Me.LabelX6.TabIndex = 5
        Me.LabelX6.Text = StringTable.GetString(163292)
        'LabelX5
        Me.LabelX5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX5.Location = New System.Drawing.Point(29, 143)
        Me.LabelX5.Name = StringTable.GetString(163306)
        Me.LabelX5.Size = New System.Drawing.Size(132, 23)
        Me.LabelX5.TabIndex = 4
        Me.LabelX5.Text = StringTable.GetString(163324)
        'LabelX4
        Me.LabelX4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX4.Location = New System.Drawing.Point(29, 108)
        Me.LabelX4.Name = StringTable.GetString(163358)
        Me.LabelX4.Size = New System.Drawing.Size(132, 23)
        Me.LabelX4.TabIndex = 3
        Me.LabelX4.Text = StringTable.GetString(163376)
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX3.Location = New System.Drawing.Point(29, 73)
        Me.LabelX3.Name = StringTable.GetString(163408)
        Me.LabelX3.Size = New System.Drawing.Size(132, 23)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = StringTable.GetString(163426)
        'LabelX2
        Me.LabelX2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX2.Location = New System.Drawing.Point(29, 38)
        Me.LabelX2.Name = StringTable.GetString(163450)
        Me.LabelX2.Size = New System.Drawing.Size(132, 23)
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = StringTable.GetString(163468)
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX1.Location = New System.Drawing.Point(29, 1)
        Me.LabelX1.Name = StringTable.GetString(163498)
        Me.LabelX1.Size = New System.Drawing.Size(132, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = StringTable.GetString(163516)
        'TabItem4
        Me.TabItem4.AttachedControl = Me.TabControlPanel3
        Me.TabItem4.Name = StringTable.GetString(163544)
        Me.TabItem4.Text = StringTable.GetString(163564)
        'TabControlPanel6
        Me.TabControlPanel6.Controls.Add(Me.ButtonX1)
        Me.TabControlPanel6.Controls.Add(Me.TabControl5)
        Me.TabControlPanel6.Controls.Add(Me.List_4)
        Me.TabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel6.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel6.Name = StringTable.GetString(163576)
        Me.TabControlPanel6.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel6.Size = New System.Drawing.Size(1332, 592)
        Me.TabControlPanel6.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel6.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel6.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel6.Style.GradientAngle = 90
        Me.TabControlPanel6.TabIndex = 4
        Me.TabControlPanel6.TabItem = Me.TabItem7
        'ButtonX1
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.Black
        Me.ButtonX1.Checked = True
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.ButtonX1.Font = New System.Drawing.Font(StringTable.GetString(163612), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(5, 552)
        Me.ButtonX1.Name = StringTable.GetString(163656)
        Me.ButtonX1.Size = New System.Drawing.Size(463, 33)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 91
        Me.ButtonX1.Text = StringTable.GetString(163676)
        Me.ButtonX1.TextColor = System.Drawing.Color.Silver
        'TabControl5
        Me.TabControl5.BackColor = System.Drawing.Color.Black
        Me.TabControl5.CanReorderTabs = True
        Me.TabControl5.Controls.Add(Me.TabControlPanel5)
        Me.TabControl5.Controls.Add(Me.TabControlPanel24)
        Me.TabControl5.Controls.Add(Me.TabControlPanel29)
        Me.TabControl5.ForeColor = System.Drawing.Color.White
        Me.TabControl5.Location = New System.Drawing.Point(474, 4)
        Me.TabControl5.Name = StringTable.GetString(163700)
        Me.TabControl5.SelectedTabFont = New System.Drawing.Font(StringTable.GetString(163726), 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl5.SelectedTabIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(461, 584)
        Me.TabControl5.Style = DevComponents.DotNetBar.eTabStripStyle.Metro
        Me.TabControl5.TabIndex = 1
        Me.TabControl5.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl5.Tabs.Add(Me.TabItem2)
        Me.TabControl5.Tabs.Add(Me.TabItem8)
        Me.TabControl5.Tabs.Add(Me.TabItem11)
        Me.TabControl5.Text = StringTable.GetString(163770)
        'TabControlPanel5
        Me.TabControlPanel5.Controls.Add(Me.W1)
        Me.TabControlPanel5.Controls.Add(Me.LabelX57)
        Me.TabControlPanel5.Controls.Add(Me.E4)
        Me.TabControlPanel5.Controls.Add(Me.E3)
        Me.TabControlPanel5.Controls.Add(Me.LabelX56)
        Me.TabControlPanel5.Controls.Add(Me.LabelX55)
        Me.TabControlPanel5.Controls.Add(Me.E2)
        Me.TabControlPanel5.Controls.Add(Me.LabelX54)
        Me.TabControlPanel5.Controls.Add(Me.E1)
        Me.TabControlPanel5.Controls.Add(Me.LabelX47)
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel5.Name = StringTable.GetString(163796)
        Me.TabControlPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel5.Size = New System.Drawing.Size(461, 557)
        Me.TabControlPanel5.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel5.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel5.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel5.Style.GradientAngle = 90
        Me.TabControlPanel5.TabIndex = 1
        Me.TabControlPanel5.TabItem = Me.TabItem2
        'W1
        Me.W1.FormattingEnabled = True
        Me.W1.ItemHeight = 23
        Me.W1.Items.AddRange(New Object() {StringTable.GetString(163832), StringTable.GetString(163842), StringTable.GetString(163854), StringTable.GetString(163874)})
        Me.W1.Location = New System.Drawing.Point(208, 163)
        Me.W1.Name = StringTable.GetString(163908)
        Me.W1.Size = New System.Drawing.Size(249, 29)
        Me.W1.Style = MetroFramework.MetroColorStyle.Black
        Me.W1.TabIndex = 90
        Me.W1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.W1.UseSelectable = True
        'LabelX57
        Me.LabelX57.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Font = New System.Drawing.Font(StringTable.GetString(163916), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX57.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX57.Location = New System.Drawing.Point(4, 160)
        Me.LabelX57.Name = StringTable.GetString(163960)
        Me.LabelX57.Size = New System.Drawing.Size(453, 34)
        Me.LabelX57.TabIndex = 89
        Me.LabelX57.Text = StringTable.GetString(163980)
        'E4
        Me.E4.FormattingEnabled = True
        Me.E4.ItemHeight = 23
        Me.E4.Items.AddRange(New Object() {StringTable.GetString(164014), StringTable.GetString(164044), StringTable.GetString(164068), StringTable.GetString(164106), StringTable.GetString(164146), StringTable.GetString(164178), StringTable.GetString(164220), StringTable.GetString(164248)})
        Me.E4.Location = New System.Drawing.Point(208, 124)
        Me.E4.Name = StringTable.GetString(164278)
        Me.E4.Size = New System.Drawing.Size(249, 29)
        Me.E4.Style = MetroFramework.MetroColorStyle.Black
        Me.E4.TabIndex = 88
        Me.E4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.E4.UseSelectable = True
        'E3
        Me.E3.FormattingEnabled = True
        Me.E3.ItemHeight = 23
        Me.E3.Items.AddRange(New Object() {StringTable.GetString(164286), StringTable.GetString(164298), StringTable.GetString(164314)})
        Me.E3.Location = New System.Drawing.Point(208, 85)
        Me.E3.Name = StringTable.GetString(164326)
        Me.E3.Size = New System.Drawing.Size(249, 29)
        Me.E3.Style = MetroFramework.MetroColorStyle.Black
        Me.E3.TabIndex = 87
        Me.E3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.E3.UseSelectable = True
        'LabelX56
        Me.LabelX56.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Font = New System.Drawing.Font(StringTable.GetString(164334), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX56.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX56.Location = New System.Drawing.Point(4, 121)
        Me.LabelX56.Name = StringTable.GetString(164378)
        Me.LabelX56.Size = New System.Drawing.Size(453, 34)
        Me.LabelX56.TabIndex = 42
        Me.LabelX56.Text = StringTable.GetString(164398)
        'LabelX55
        Me.LabelX55.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Font = New System.Drawing.Font(StringTable.GetString(164420), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX55.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX55.Location = New System.Drawing.Point(4, 82)
        Me.LabelX55.Name = StringTable.GetString(164464)
        Me.LabelX55.Size = New System.Drawing.Size(453, 34)
        Me.LabelX55.TabIndex = 41
        Me.LabelX55.Text = StringTable.GetString(164484)
        'E2
        Me.E2.BackColor = System.Drawing.Color.Black
        Me.E2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E2.Location = New System.Drawing.Point(387, 43)
        Me.E2.Name = StringTable.GetString(164524)
        Me.E2.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E2.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E2.Size = New System.Drawing.Size(70, 34)
        Me.E2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E2.SwitchBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E2.SwitchBorderColor = System.Drawing.Color.Yellow
        Me.E2.TabIndex = 40
        'LabelX54
        Me.LabelX54.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Font = New System.Drawing.Font(StringTable.GetString(164532), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX54.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX54.Location = New System.Drawing.Point(4, 43)
        Me.LabelX54.Name = StringTable.GetString(164576)
        Me.LabelX54.Size = New System.Drawing.Size(453, 34)
        Me.LabelX54.TabIndex = 39
        Me.LabelX54.Text = StringTable.GetString(164596)
        'E1
        Me.E1.BackColor = System.Drawing.Color.Black
        Me.E1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E1.Location = New System.Drawing.Point(387, 4)
        Me.E1.Name = StringTable.GetString(164624)
        Me.E1.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E1.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E1.Size = New System.Drawing.Size(70, 34)
        Me.E1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.E1.SwitchBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E1.SwitchBorderColor = System.Drawing.Color.Yellow
        Me.E1.TabIndex = 38
        'LabelX47
        Me.LabelX47.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Font = New System.Drawing.Font(StringTable.GetString(164632), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX47.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX47.Location = New System.Drawing.Point(4, 4)
        Me.LabelX47.Name = StringTable.GetString(164676)
        Me.LabelX47.Size = New System.Drawing.Size(453, 34)
        Me.LabelX47.TabIndex = 37
        Me.LabelX47.Text = StringTable.GetString(164696)
        'TabItem2
        Me.TabItem2.AttachedControl = Me.TabControlPanel5
        Me.TabItem2.Name = StringTable.GetString(164734)
        Me.TabItem2.Text = StringTable.GetString(164754)
        'TabControlPanel24
        Me.TabControlPanel24.Controls.Add(Me.W15)
        Me.TabControlPanel24.Controls.Add(Me.W14)
        Me.TabControlPanel24.Controls.Add(Me.W13)
        Me.TabControlPanel24.Controls.Add(Me.W12)
        Me.TabControlPanel24.Controls.Add(Me.W11)
        Me.TabControlPanel24.Controls.Add(Me.W10)
        Me.TabControlPanel24.Controls.Add(Me.W9)
        Me.TabControlPanel24.Controls.Add(Me.W8)
        Me.TabControlPanel24.Controls.Add(Me.W7)
        Me.TabControlPanel24.Controls.Add(Me.W6)
        Me.TabControlPanel24.Controls.Add(Me.W5)
        Me.TabControlPanel24.Controls.Add(Me.W4)
        Me.TabControlPanel24.Controls.Add(Me.W3)
        Me.TabControlPanel24.Controls.Add(Me.W2)
    End Sub

End Class
