Partial Public Class Form1
    Inherits Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Me.E_Name_List.Items.AddRange(New Object() {"Tim White", "Bad News Barrett", "Mojo Rawley", "Heath Slater", "Dolph Ziggler", "Kofi Kingston", "Kalisto", "Brodus Clay", "Cody Rhodes", "R-Truth", "Damien Mizdow", "Rusev", "Stardust", "Sin Cara", "Tyson Kidd", "Luke Gallows", "Rey Mysterio", "Darren Young", "Zack Ryder", "Heidenreich", "Tino Sabbatelli", "CJ", "Alexander Rusev", "Dabba-Kato", "Cesaro", "Doug Basham", "Rhyno", "T.J. Wilson", "Swing Mods", "Shelton Benjamin", "Chris Masters", "Scott Steiner", "Rosey", "Hornswoggle", "Jack Swagger", "Great Khali", "Santino Marella", "William Regal", "Viktor", "Ascension", "Stu Bennett", "The Miz", "Booker T", "Ryback", "Rowan", "John Morrison", "Jimmy Uso", "Jey Uso", "Big E", "Sheamus", "Wade Barrett", "Bray Wyatt", "Harper", "Curtis Axel", "Justin Gabriel", "Scotty 2 Hotty", "Summer Rae", "Carlito", "Santino Marella", "Carlito", "Santino Marella", "Carlito", "Santino Marella", "Seth Rollins", "Samoa Joe", "Eva Marie", "Mark Henry", "Tensai", "Aiden English", "Konnor", "Emma", "Damien Sandow", "Cody Rhodes", "Paul Storm", "Ryback", "Jinder Mahal", "Hugo Savinovich", "Other Possibilites", "", "==Miscellaneous & Legends==", "Dean Ambrose", "Roman Reigns", "Luke Harper", "Erick Rowan", "Goldust", "Rybaxel", "Heath Slater", "Rhyno", "Heath Slater", "Rhyno", "Tensai", "Tognoni", "Novak", "Ting", "Paul Wight", "", "Miz TV", "Goldust", "Ryback", "Primo", "Epico", "Titus Worldwide", "Titus O' Neil", "Primo", "Epico", "Titus Worldwide", "Titus O' Neil", "Zack Ryder", "Santino Marella", "Tyson Kidd", "Mr. McMahon", "Simon Gotch", "The Brain", "Bob Backlund", "Dr. Tom Prichard", "Honky Tonk Man", "Dusty Rhodes", "Dutch Mantel", "Road Warrior Animal", "Road Warrior Hawk", "Tully Blanchard", "Arn Anderson", "Eddie Guerrero", "Vickie Guerrero", "Stan Hansen", "Baron Von Raschke", "Sgt. Slaughter", "Korchov", "Hacksaw Duggy", "Boris Zhukov", "One Man Gang", "Latest Possibilities", "", "==Custom==", "Chris Benoit", "Edge", "Community Wrestler", "Tajiri", "Rikishi", "Tomko", "Akebono", "Chavo Guerrero", "Sting", "Mark Callous", "JBL", "Funaki", "Doink", "Matt Hardy", "Jeff Hardy", "Ric Flair", "Umaga", "Shawn Michaels", "Warrior", "Undertaker", "Brock Lesnar", "Kane", "Shawn Michaels", "Mick Foley", "Triple H", "Maxx - Cactus Jack", "Maxx - Mankind", "Maxx - Dude Love", "Maxx - Terri Runnels", "Stone Cold", "Stone Cold", "Stone Cold", "Austin Rattlesnake", "Stacy Keibler", "Maria Kanellis", "Ivory", "Nia Jax", "Acolyte Taker", "Blue Blazer", "Jobber - Singles", "Jobber - Tag", "Pepper Parks", "Referee ", "", "==Nexen Tires OVW Rookie Studio==", "Bradshaw- JBL", "Buh Buh Ray", "Christopher Daniels", "Finlay", "Kamala", "Kanyon", "Kaz", "Lance Storm", "Rey Mysterio", "The Hurricane", "Spike Dudley", "Test", "The Goon", "The Rock", "Taylor Wilde", "X-Pac", "", "==UFC Pack==", "Bob Sapp", "Brock Lesnar", "Chael Sonnen", "Forrest Griffin", "Frank Tackett", "Georges St. Pierre", "Junior dos Santos", "Jon Jones", "Matt Hughes", "Rampage Jackson", "Randy Couture", "Randy Orton", "Rich Franklin", "Ronda Rousey", "", "==Ultimate Warrior Bundle==", "Ultimate Warrior - Vintage Model", "Ultimate Warrior - Modern Gear", "Hulk Hogan Bundle", "Hulk Hogan - Vintage Model", "Hulk Hogan - Modern Gear", "Hulk Hogan - '96HH + Tron", "", "==Championship Bundle==", "Hulk Hogan", "WWE Championship", "WWE Intercontinental Championship", "WWE Tag Team Championship", "", "Legends Of The Squared Circle Bundle", "Hulk Hogan", "HHH", "Ric Flair", "Stone Cold", "Steve Austin", "Shawn Michaels", "Bret Heart", "Undertaker 2012", "", "==New Day Bundle==", "Big E Langston", "Kofi Kingston", "Xavier Woods", "", "==Attitude Era Legends==", "D-Generation X", "New World Order", "Van Dam", "RVD", "Rob Van Dam", "Money Incorporated", "Dudz With Buddies", "1 DX Member", "2 DX Members", "3 DX Members", "4 DX Members", "DX- Austin Attire", "The Brood", "Cactus Jack And Chainz", "Kanellis And Eugene", "Teddy Long", "Shamrock", "Psychosis", "Rhodes Scholar", "Daniel Puder", "New Jack"})
        Me.E_Name_List.Location = New System.Drawing.Point(3, 8)
        Me.E_Name_List.Name = "E_Name_List"
        Me.E_Name_List.Size = New System.Drawing.Size(257, 29)
        Me.E_Name_List.Sorted = True
        Me.E_Name_List.Style = MetroFramework.MetroColorStyle.Black
        Me.E_Name_List.TabIndex = 81
        Me.E_Name_List.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.E_Name_List.UseSelectable = True
        '
        'GroupPanel4
        '
        Me.GroupPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.Weight)
        Me.GroupPanel4.Controls.Add(Me.Gender)
        Me.GroupPanel4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel4.Location = New System.Drawing.Point(555, 415)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(230, 68)
        '
        '
        '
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
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 3
        Me.GroupPanel4.Text = "*"
        '
        'Weight
        '
        Me.Weight.FormattingEnabled = True
        Me.Weight.ItemHeight = 23
        Me.Weight.Items.AddRange(New Object() {"- Weight -", "Obese", "Heavyweight", "Middleweight", "Lightweight", "Cruiserweight"})
        Me.Weight.Location = New System.Drawing.Point(70, 8)
        Me.Weight.Name = "Weight"
        Me.Weight.Size = New System.Drawing.Size(151, 29)
        Me.Weight.Style = MetroFramework.MetroColorStyle.Black
        Me.Weight.TabIndex = 83
        Me.Weight.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Weight.UseSelectable = True
        '
        'Gender
        '
        Me.Gender.FormattingEnabled = True
        Me.Gender.ItemHeight = 23
        Me.Gender.Items.AddRange(New Object() {"Male", "Female"})
        Me.Gender.Location = New System.Drawing.Point(3, 8)
        Me.Gender.Name = "Gender"
        Me.Gender.Size = New System.Drawing.Size(66, 29)
        Me.Gender.Style = MetroFramework.MetroColorStyle.Black
        Me.Gender.TabIndex = 82
        Me.Gender.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Gender.UseSelectable = True
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.Black
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.Color.Transparent
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.U_Toggle)
        Me.GroupPanel1.Controls.Add(Me.Playable)
        Me.GroupPanel1.Controls.Add(Me.LabelX31)
        Me.GroupPanel1.Controls.Add(Me.LabelX29)
        Me.GroupPanel1.Controls.Add(Me.H_F_Turn)
        Me.GroupPanel1.Controls.Add(Me.Max_255)
        Me.GroupPanel1.Controls.Add(Me.Max_100)
        Me.GroupPanel1.Controls.Add(Me.Abilitiy_8)
        Me.GroupPanel1.Controls.Add(Me.Abilitiy_7)
        Me.GroupPanel1.Controls.Add(Me.Abilitiy_6)
        Me.GroupPanel1.Controls.Add(Me.LabelX37)
        Me.GroupPanel1.Controls.Add(Me.Abilitiy_5)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_18)
        Me.GroupPanel1.Controls.Add(Me.Abilitiy_4)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_17)
        Me.GroupPanel1.Controls.Add(Me.Abilitiy_3)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_14)
        Me.GroupPanel1.Controls.Add(Me.Abilitiy_2)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_13)
        Me.GroupPanel1.Controls.Add(Me.Abilitiy_1)
        Me.GroupPanel1.Controls.Add(Me.LabelX45)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_12)
        Me.GroupPanel1.Controls.Add(Me.LabelX44)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_11)
        Me.GroupPanel1.Controls.Add(Me.LabelX43)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_10)
        Me.GroupPanel1.Controls.Add(Me.LabelX42)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_9)
        Me.GroupPanel1.Controls.Add(Me.LabelX41)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_8)
        Me.GroupPanel1.Controls.Add(Me.LabelX40)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_16)
        Me.GroupPanel1.Controls.Add(Me.LabelX39)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_15)
        Me.GroupPanel1.Controls.Add(Me.LabelX38)
        Me.GroupPanel1.Controls.Add(Me.HP_4)
        Me.GroupPanel1.Controls.Add(Me.HP_3)
        Me.GroupPanel1.Controls.Add(Me.HP_2)
        Me.GroupPanel1.Controls.Add(Me.HP_1)
        Me.GroupPanel1.Controls.Add(Me.LabelX25)
        Me.GroupPanel1.Controls.Add(Me.LabelX24)
        Me.GroupPanel1.Controls.Add(Me.LabelX23)
        Me.GroupPanel1.Controls.Add(Me.LabelX22)
        Me.GroupPanel1.Controls.Add(Me.Stat_14)
        Me.GroupPanel1.Controls.Add(Me.Stat_13)
        Me.GroupPanel1.Controls.Add(Me.Stat_12)
        Me.GroupPanel1.Controls.Add(Me.Stat_11)
        Me.GroupPanel1.Controls.Add(Me.Stat_10)
        Me.GroupPanel1.Controls.Add(Me.Stat_9)
        Me.GroupPanel1.Controls.Add(Me.Stat_8)
        Me.GroupPanel1.Controls.Add(Me.LabelX21)
        Me.GroupPanel1.Controls.Add(Me.LabelX20)
        Me.GroupPanel1.Controls.Add(Me.LabelX19)
        Me.GroupPanel1.Controls.Add(Me.LabelX18)
        Me.GroupPanel1.Controls.Add(Me.LabelX17)
        Me.GroupPanel1.Controls.Add(Me.LabelX16)
        Me.GroupPanel1.Controls.Add(Me.LabelX15)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_7)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_6)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_5)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_4)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_3)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_2)
        Me.GroupPanel1.Controls.Add(Me.Stat_Val_1)
        Me.GroupPanel1.Controls.Add(Me.Stat_7)
        Me.GroupPanel1.Controls.Add(Me.Stat_6)
        Me.GroupPanel1.Controls.Add(Me.Stat_5)
        Me.GroupPanel1.Controls.Add(Me.Stat_4)
        Me.GroupPanel1.Controls.Add(Me.Stat_3)
        Me.GroupPanel1.Controls.Add(Me.Stat_2)
        Me.GroupPanel1.Controls.Add(Me.Stat_1)
        Me.GroupPanel1.Controls.Add(Me.LabelX7)
        Me.GroupPanel1.Controls.Add(Me.LabelX6)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(5, 4)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(967, 389)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 0
        Me.GroupPanel1.Text = "*"
        '
        'U_Toggle
        '
        Me.U_Toggle.BackColor = System.Drawing.Color.Black
        Me.U_Toggle.ForeColor = System.Drawing.Color.White
        Me.U_Toggle.FormattingEnabled = True
        Me.U_Toggle.ItemHeight = 23
        Me.U_Toggle.Items.AddRange(New Object() {"Unlocked", "Locked"})
        Me.U_Toggle.Location = New System.Drawing.Point(741, 322)
        Me.U_Toggle.Name = "U_Toggle"
        Me.U_Toggle.Size = New System.Drawing.Size(217, 29)
        Me.U_Toggle.Style = MetroFramework.MetroColorStyle.Black
        Me.U_Toggle.TabIndex = 90
        Me.U_Toggle.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.U_Toggle.UseSelectable = True
        '
        'Playable
        '
        Me.Playable.BackColor = System.Drawing.Color.Black
        Me.Playable.ForeColor = System.Drawing.Color.White
        Me.Playable.FormattingEnabled = True
        Me.Playable.ItemHeight = 23
        Me.Playable.Items.AddRange(New Object() {"Created", "Default", "Created Not Used", "Not Available"})
        Me.Playable.Location = New System.Drawing.Point(741, 286)
        Me.Playable.Name = "Playable"
        Me.Playable.Size = New System.Drawing.Size(217, 29)
        Me.Playable.Style = MetroFramework.MetroColorStyle.Black
        Me.Playable.TabIndex = 89
        Me.Playable.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Playable.UseSelectable = True
        '
        'LabelX31
        '
        Me.LabelX31.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX31.Location = New System.Drawing.Point(670, 322)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(65, 29)
        Me.LabelX31.Symbol = ""
        Me.LabelX31.TabIndex = 88
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX29.Location = New System.Drawing.Point(670, 286)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(65, 29)
        Me.LabelX29.Symbol = ""
        Me.LabelX29.TabIndex = 87
        '
        'H_F_Turn
        '
        Me.H_F_Turn.FormattingEnabled = True
        Me.H_F_Turn.ItemHeight = 23
        Me.H_F_Turn.Items.AddRange(New Object() {"Face", "Heel"})
        Me.H_F_Turn.Location = New System.Drawing.Point(371, 320)
        Me.H_F_Turn.Name = "H_F_Turn"
        Me.H_F_Turn.Size = New System.Drawing.Size(268, 29)
        Me.H_F_Turn.Sorted = True
        Me.H_F_Turn.Style = MetroFramework.MetroColorStyle.Black
        Me.H_F_Turn.TabIndex = 86
        Me.H_F_Turn.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.H_F_Turn.UseSelectable = True
        '
        'Max_255
        '
        Me.Max_255.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Max_255.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Max_255.Location = New System.Drawing.Point(234, 320)
        Me.Max_255.Name = "Max_255"
        Me.Max_255.Size = New System.Drawing.Size(78, 29)
        Me.Max_255.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Max_255.Symbol = ""
        Me.Max_255.TabIndex = 67
        Me.Max_255.Text = "255"
        '
        'Max_100
        '
        Me.Max_100.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Max_100.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Max_100.Location = New System.Drawing.Point(167, 320)
        Me.Max_100.Name = "Max_100"
        Me.Max_100.Size = New System.Drawing.Size(61, 29)
        Me.Max_100.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Max_100.Symbol = ""
        Me.Max_100.TabIndex = 66
        Me.Max_100.Text = "100"
        '
        'Abilitiy_8
        '
        Me.Abilitiy_8.FormattingEnabled = True
        Me.Abilitiy_8.ItemHeight = 23
    End Sub

End Class
