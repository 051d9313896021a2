Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart7()
        '
        'IDs_7
        '
        IDs_7.Items.AddRange(New Object() {"0 - None", "1 - Brock Lesnar", "2 - AJ Styles", "3 - Finn Bálor", "4 - Seth Rollins", "5 - Roman Reigns", "6 - Dean Ambrose", "7 - John Cena", "8 - Chris Jericho", "9 - Dolph Ziggler", "10 - Randy Orton", "11 - Big Show", "12 - Kane", "13 - Sheamus", "14 - Cesaro", "15 - Kevin Owens", "16 - Chris Benoit", "17 - Bray Wyatt & Luke Harper", "18 - The New Day", "19 - The Shield", "20 - The Wyatt Family", "21 - The Ascension", "22 - Sami Zayn", "23 - Bully Ray", "24 - Hardcore Holly", "25 - Curt Hawkins", "26 - R-Truth", "27 - Rusev", "28 - The Miz", "29 - Neville", "30 - Sin Cara", "31 - Rey Mysterio", "32 - Alberto Del Rio", "33 - Chad Gable", "34 - Jason Jordan", "35 - Jack Swagger", "36 - Dimitri Mazzini", "37 - Tyson Kidd", "38 - R-Truth & Jack Swagger", "39 - Titus OConnell", "40 - Titus Worldwide", "41 - Mason Ryan", "42 - Daniel Bryan", "43 - Alicia Fox", "44 - Paige", "45 - Rosa Mendes", "46 - Eva Marie", "47 - Natalya", "48 - Naomi", "49 - Rusev", "50 - Lana", "51 - IRS", "52 - Primo & Epico", "53 - Rybaxel", "54 - Lightning Kid", "55 - The Hart Foundation", "56 - Fit Finlay", "57 - The Usos", "58 - The Wyatt Family", "59 - The Big Red Machine", "60 - Iron Sheik", "61 - Khali", "62 - Chavo Guerrero", "63 - Scott Hall", "64 - The Shawn Michaels", "65 - The Viscera", "66 - Tim Horner", "67 - Test", "68 - Shad Gaspard", "69 - The Assassin", "70 - Hacksaw Jim Duggan", "71 - Giant Gonzales", "72 - Koko B. Ware", "73 - Goldust", "74 - Drew McIntyre", "75 - Dolph Ziggler & Drew McIntyre", "76 - The Funkasaurus", "77 - Justin Gabriel & Heath Slaters", "78 - Goldust & Justin Gabriel", "79 - Funkadelic", "80 - Roman Reigns & Seth Rollins", "81 - Brock Lesnar & Samoa Joe", "82 - Brock Lesnar & Kane", "83 - Roman Reigns & Kane", "84 - Vince McMahon", "85 - Ted DiBiase", "86 - The Rock", "87 - Colin Cassady", "88 - Ric Flair", "89 - Kevin Nash", "90 - Road Dogg", "91 - Big Boss Man", "92 - Billy Gunn", "93 - Triple H", "94 - Erick Rowan", "95 - Ryback", "96 - Darren Young", "97 - Caylee", "98 - AJ Lee", "99 - Layla El", "100 - Eva Marie & Sable", "101 - Paige & B Fab", "102 - P.J. Black", "103 - Ivory", "104 - Jey Uso & Jimmy Uso", "105 - Gazelle", "106 - Zeb Coulter", "107 - Steve Blackman", "108 - Jimmy Hart", "109 - Mark Henry", "110 - Jim Ross", "111 - Howard Finkel", "112 - Michael Cole", "113 - David Otunga", "114 - Goldust & Stardust", "115 - Jeff Hardy", "116 - Dolph Ziggler & Matt Hardy", "117 - Matt Hardy", "118 - The G.O.A.T.", "119 - The Great Khali", "120 - Asuka", "121 - Enzo Amore & Big Cass", "122 - Enzo Amore", "123 - Big Cass", "124 - Nikki Bella", "125 - Nikki Bella & Brie Bella", "126 - Mojo Rawley", "127 - Summer Rae", "128 - Emma", "129 - Tyler Breeze", "130 - Rockstar Spud", "131 - Cameron", "132 - Jinder Mahal", "133 - Badd Bones", "A1 - Darren Young (New Name)", "A2 - Cameron (New Name)", "A3 - Tyler Breeze (New Name)"})
        Me.IDs_7.Location = New System.Drawing.Point(61, 84)
        Me.IDs_7.Name = "IDs_7"
        Me.IDs_7.Size = New System.Drawing.Size(257, 29)
        Me.IDs_7.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_7.TabIndex = 85
        Me.IDs_7.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_7.UseSelectable = True
        '
        'IDs_6
        '
        Me.IDs_6.ItemHeight = 23
        Me.IDs_6.Items.AddRange(New Object() {"0 - None", "1 - Brock Lesnar", "2 - AJ Styles", "3 - Finn Bálor", "4 - Seth Rollins", "5 - Roman Reigns", "6 - Dean Ambrose", "7 - John Cena", "8 - Chris Jericho", "9 - Dolph Ziggler", "10 - Randy Orton", "11 - Big Show", "12 - Kane", "13 - Sheamus", "14 - Cesaro", "15 - Kevin Owens", "16 - Chris Benoit", "17 - Bray Wyatt & Luke Harper", "18 - The New Day", "19 - The Shield", "20 - The Wyatt Family", "21 - The Ascension", "22 - Sami Zayn", "23 - Bully Ray", "24 - Hardcore Holly", "25 - Curt Hawkins", "26 - R-Truth", "27 - Rusev", "28 - The Miz", "29 - Neville", "30 - Sin Cara", "31 - Rey Mysterio", "32 - Alberto Del Rio", "33 - Chad Gable", "34 - Jason Jordan", "35 - Jack Swagger", "36 - Dimitri Mazzini", "37 - Tyson Kidd", "38 - R-Truth & Jack Swagger", "39 - Titus OConnell", "40 - Titus Worldwide", "41 - Mason Ryan", "42 - Daniel Bryan", "43 - Alicia Fox", "44 - Paige", "45 - Rosa Mendes", "46 - Eva Marie", "47 - Natalya", "48 - Naomi", "49 - Rusev", "50 - Lana", "51 - IRS", "52 - Primo & Epico", "53 - Rybaxel", "54 - Lightning Kid", "55 - The Hart Foundation", "56 - Fit Finlay", "57 - The Usos", "58 - The Wyatt Family", "59 - The Big Red Machine", "60 - Iron Sheik", "61 - Khali", "62 - Chavo Guerrero", "63 - Scott Hall", "64 - The Shawn Michaels", "65 - The Viscera", "66 - Tim Horner", "67 - Test", "68 - Shad Gaspard", "69 - The Assassin", "70 - Hacksaw Jim Duggan", "71 - Giant Gonzales", "72 - Koko B. Ware", "73 - Goldust", "74 - Drew McIntyre", "75 - Dolph Ziggler & Drew McIntyre", "76 - The Funkasaurus", "77 - Justin Gabriel & Heath Slaters", "78 - Goldust & Justin Gabriel", "79 - Funkadelic", "80 - Roman Reigns & Seth Rollins", "81 - Brock Lesnar & Samoa Joe", "82 - Brock Lesnar & Kane", "83 - Roman Reigns & Kane", "84 - Vince McMahon", "85 - Ted DiBiase", "86 - The Rock", "87 - Colin Cassady", "88 - Ric Flair", "89 - Kevin Nash", "90 - Road Dogg", "91 - Big Boss Man", "92 - Billy Gunn", "93 - Triple H", "94 - Erick Rowan", "95 - Ryback", "96 - Darren Young", "97 - Caylee", "98 - AJ Lee", "99 - Layla El", "100 - Eva Marie & Sable", "101 - Paige & B Fab", "102 - P.J. Black", "103 - Ivory", "104 - Jey Uso & Jimmy Uso", "105 - Gazelle", "106 - Zeb Coulter", "107 - Steve Blackman", "108 - Jimmy Hart", "109 - Mark Henry", "110 - Jim Ross", "111 - Howard Finkel", "112 - Michael Cole", "113 - David Otunga", "114 - Goldust & Stardust", "115 - Jeff Hardy", "116 - Dolph Ziggler & Matt Hardy", "117 - Matt Hardy", "118 - The G.O.A.T.", "119 - The Great Khali", "120 - Asuka", "121 - Enzo Amore & Big Cass", "122 - Enzo Amore", "123 - Big Cass", "124 - Nikki Bella", "125 - Nikki Bella & Brie Bella", "126 - Mojo Rawley", "127 - Summer Rae", "128 - Emma", "129 - Tyler Breeze", "130 - Rockstar Spud", "131 - Bo Dallas", "132 - Jinder Mahal", "133 - Badd Bones"})
        Me.IDs_6.Location = New System.Drawing.Point(61, 39)
        Me.IDs_6.Name = "IDs_6"
        Me.IDs_6.Size = New System.Drawing.Size(257, 29)
        Me.IDs_6.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_6.TabIndex = 84
        Me.IDs_6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_6.UseSelectable = True
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX13.Location = New System.Drawing.Point(4, 219)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(51, 29)
        Me.LabelX13.TabIndex = 83
        Me.LabelX13.Text = "ID:"
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX14.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX14.Location = New System.Drawing.Point(4, 174)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(51, 29)
        Me.LabelX14.TabIndex = 82
        Me.LabelX14.Text = "ID:"
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX26.Location = New System.Drawing.Point(4, 129)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(51, 29)
        Me.LabelX26.TabIndex = 81
        Me.LabelX26.Text = "ID:"
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX27.Location = New System.Drawing.Point(4, 84)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(51, 29)
        Me.LabelX27.TabIndex = 80
        Me.LabelX27.Text = "ID:"
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX28.Location = New System.Drawing.Point(4, 39)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(51, 29)
        Me.LabelX28.TabIndex = 79
        Me.LabelX28.Text = "ID:"
        '
        'TabItem10
        '
        Me.TabItem10.AttachedControl = Me.TabControlPanel10
        Me.TabItem10.Name = "TabItem10"
        Me.TabItem10.Text = "Tag Team"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.TagSave_btn)
        Me.TabControlPanel1.Controls.Add(Me.M_Number)
        Me.TabControlPanel1.Controls.Add(Me.Member_5)
        Me.TabControlPanel1.Controls.Add(Me.Member_4)
        Me.TabControlPanel1.Controls.Add(Me.Member_3)
        Me.TabControlPanel1.Controls.Add(Me.Member_2)
        Me.TabControlPanel1.Controls.Add(Me.Member_1)
        Me.TabControlPanel1.Controls.Add(Me.LabelX46)
        Me.TabControlPanel1.Controls.Add(Me.LabelX36)
        Me.TabControlPanel1.Controls.Add(Me.LabelX35)
        Me.TabControlPanel1.Controls.Add(Me.LabelX34)
        Me.TabControlPanel1.Controls.Add(Me.LabelX33)
        Me.TabControlPanel1.Controls.Add(Me.LabelX32)
        Me.TabControlPanel1.Controls.Add(Me.Team_Name)
        Me.TabControlPanel1.Controls.Add(Me.LabelX30)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(350, 286)
        '
        '
        '
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 3
        Me.TabControlPanel1.TabItem = Me.TagTeam
        '
        'TagSave_btn
        '
        Me.TagSave_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TagSave_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagSave_btn.Location = New System.Drawing.Point(260, 232)
        Me.TagSave_btn.Name = "TagSave_btn"
        Me.TagSave_btn.Size = New System.Drawing.Size(86, 29)
        Me.TagSave_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TagSave_btn.Symbol = ""
        Me.TagSave_btn.TabIndex = 103
        Me.TagSave_btn.Text = "Save"
        Me.TagSave_btn.TextColor = System.Drawing.Color.White
        '
        'M_Number
        '
        Me.M_Number.ItemHeight = 23
        Me.M_Number.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.M_Number.Location = New System.Drawing.Point(92, 232)
        Me.M_Number.Name = "M_Number"
        Me.M_Number.Size = New System.Drawing.Size(72, 29)
        Me.M_Number.Style = MetroFramework.MetroColorStyle.Black
        Me.M_Number.TabIndex = 101
        Me.M_Number.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.M_Number.UseSelectable = True
        '
        'Member_5
        '
        Me.Member_5.ItemHeight = 23
    End Sub

End Class
