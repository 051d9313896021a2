Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.IDs_1.Items.AddRange(New Object() {"Empty", "The Rock", "Stone Cold 97", "Triple H", "Undertaker", "Chris Jericho", "Kane", "Booker T", "Mr McMahon", "William Regal", "André The Giant", "Big Show", _
            "Ric Flair", "Jake Roberts", "Sgt Slaughter", "John Cena", "Shawn Michaels", "Rick Rude", "Stephanie McMahon", "Shane McMahon", "Batista", "Randy Orton", "Kofi Kingston", "Bret Hart", _
            "Mark Henry", "Jim Neidhart", "Santino Marella", "Undertaker 01", "British Bulldog", "The Miz", "Zack Ryder", "Honky Tonk Man", "Layla", "Randy Savage", "Cactus Jack", "Mankind", _
            "Dude Love", "Ultimate Warrior", "Jack Swagger", "Col Mustafa", "General Adnan", "R Truth", "Dolph Ziggler", "Goldust", "Sheamus", "Tyson Kidd", "Natalya", "Alicia Fox", _
            "Tamina", "Faarooq", "Ken Shamrock", "Billy Gunn", "X Pac", "Daniel Bryan", "Bad News Barrett", "Jimmy Uso", "Jey Uso", "Kevin Nash", "Ricky Steamboat", "Vader", _
            "Heath Slater", "Sin Cara", "Brock Lesnar", "The Rock 03", "Hunter Hearst Helmsley", "Undertaker 99", "Chris Jericho 01", "Kane 01", "Paul Wight", "Ryback", "Cameron", "Naomi", _
            "Triple H 01", "Cesaro", "Damien Mizdow", "Dean Ambrose", "Roman Reigns", "Seth Rollins", "Darren Young", "Titus O Neil", "Big E", "Fandango", "Brie Bella", "Nikki Bella", _
            "Summer Rae", "Curtis Axel", "Bray Wyatt", "Erick Rowan", "Luke Harper", "Lex Luger", "Bam Bam Bigelow", "Diamond Dallas Page", "Fit Finlay", "Lord Steven Regal", "Sting 99", "Sting 91", _
            "Viktor", "Konnor", "Xavier Woods", "Neville", "JBL", "Rusev", "Bo Dallas", "Adam Rose", "Sami Zayn", "Paige", "Emma", "Christian", _
            "Edge", "Mark Henry 98", "Sting", "Kalisto", "Stunning Steve Austin", "Superstar Steve Austin", "Stone Cold 03", "Eva Marie", "Stone Cold", "Haku", "Mikey Whipwreck", "Brian Pillman", _
            "D Lo Brown", "Kama Mustafa", "Rikishi", "Savio Vega", "Stardust", "Aiden English", "Baron Corbin", "Colin Cassady", "Enzo Amore", "Finn Bálor", "Hideo Itami", "Kevin Owens", _
            "Simon Gotch", "Tyler Breeze", "Arnold T1", "Arnold T2", "Bobby Heenan", "Brad Maddox", "Col Robert Parker", "Dok Hendrix", "Gerald Briscoe", "Howard Finkel", "Jerry Lawler", "Jim Ross", _
            "Jimmy Hart", "Lana", "Lilian Garcia", "Michael Cole", "Miss Elizabeth", "Mr McMahon 1", "Mr McMahon 2", "Pat Patterson", "Paul Bearer", "Paul Heyman", "Renee Young", "Rosa Mendes", _
            "Sensational Sherri", "Special Enforcer", "Stephanie McMahon Black Suit", "Ted DiBiase", "Tony Chimel", "Trainer", "WWE Crew 1", "WWE Crew 2", "Zeb Colter", "Slot 1", "Slot 2", "Slot 3", _
            "Slot 4", "Slot 5", "Slot 6", "Slot 7", "Slot 8", "Slot 9", "Slot 10", "Slot 11", "Slot 12", "Slot 13", "Slot 14", "Slot 15", _
            "Slot 16", "Slot 17", "Slot 18", "Slot 19", "Slot 20", "Slot 21", "Slot 22", "Slot 23", "Slot 24", "Slot 25", "Slot 26", "Slot 27", _
            "Slot 28", "Slot 29", "Slot 30", "Slot 31", "Slot 32", "Slot 33", "Slot 34", "Slot 35", "Slot 36", "Slot 37", "Slot 38", "Slot 39", _
            "Slot 40", "Slot 41", "Slot 42", "Slot 43", "Slot 44", "Slot 45", "Slot 46", "Slot 47", "Slot 48", "Slot 49", "Slot 50", "Slot 51", _
            "Slot 52", "Slot 53", "Slot 54", "Slot 55", "Slot 56", "Slot 57", "Slot 58", "Slot 59", "Slot 60", "Slot 61", "Slot 62", "Slot 63", _
            "Slot 64", "Slot 65", "Slot 66", "Slot 67", "Slot 68", "Slot 69", "Slot 70", "Slot 71", "Slot 72", "Slot 73", "Slot 74", "Slot 75", _
            "Slot 76", "Slot 77", "Slot 78", "Slot 79", "Slot 80", "Slot 81", "Slot 82", "Slot 83", "Slot 84", "Slot 85", "Slot 86", "Slot 87", _
            "Slot 88", "Slot 89", "Slot 90", "Slot 91", "Slot 92", "Slot 93", "Slot 94", "Slot 95", "Slot 96", "Slot 97", "Slot 98", "Slot 99", _
            "Slot 100"})
        Me.IDs_1.Location = New System.Drawing.Point(61, 39)
        Me.IDs_1.Name = "IDs_1"
        Me.IDs_1.Size = New System.Drawing.Size(257, 29)
        Me.IDs_1.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_1.TabIndex = 81
        Me.IDs_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_1.UseSelectable = True
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(4, 219)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(51, 29)
        Me.LabelX12.TabIndex = 80
        Me.LabelX12.Text = "ID:"
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(4, 174)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(51, 29)
        Me.LabelX11.TabIndex = 79
        Me.LabelX11.Text = "ID:"
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(4, 129)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(51, 29)
        Me.LabelX10.TabIndex = 78
        Me.LabelX10.Text = "ID:"
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(4, 84)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(51, 29)
        Me.LabelX9.TabIndex = 77
        Me.LabelX9.Text = "ID:"
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(4, 39)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(51, 29)
        Me.LabelX8.TabIndex = 76
        Me.LabelX8.Text = "ID:"
        '
        'TabItem9
        '
        Me.TabItem9.AttachedControl = Me.TabControlPanel9
        Me.TabItem9.Name = "TabItem9"
        Me.TabItem9.Text = "IDs"
        '
        'TabControlPanel10
        '
        Me.TabControlPanel10.Controls.Add(Me.IDs_10)
        Me.TabControlPanel10.Controls.Add(Me.IDs_9)
        Me.TabControlPanel10.Controls.Add(Me.IDs_8)
        Me.TabControlPanel10.Controls.Add(Me.IDs_7)
        Me.TabControlPanel10.Controls.Add(Me.IDs_6)
        Me.TabControlPanel10.Controls.Add(Me.LabelX13)
        Me.TabControlPanel10.Controls.Add(Me.LabelX14)
        Me.TabControlPanel10.Controls.Add(Me.LabelX26)
        Me.TabControlPanel10.Controls.Add(Me.LabelX27)
        Me.TabControlPanel10.Controls.Add(Me.LabelX28)
        Me.TabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel10.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel10.Name = "TabControlPanel10"
        Me.TabControlPanel10.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel10.Size = New System.Drawing.Size(350, 286)
        Me.TabControlPanel10.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel10.TabIndex = 3
        Me.TabControlPanel10.TabItem = Me.TabItem10
        '
        'IDs_10
        '
        Me.IDs_10.ItemHeight = 23
        Me.IDs_10.Items.AddRange(New Object() {"Empty", "The Rock", "Stone Cold 97", "Triple H", "Undertaker", "Chris Jericho", "Kane", "Booker T", "Mr McMahon", "William Regal", "André The Giant", "Big Show", _
            "Ric Flair", "Jake Roberts", "Sgt Slaughter", "John Cena", "Shawn Michaels", "Rick Rude", "Stephanie McMahon", "Shane McMahon", "Batista", "Randy Orton", "Kofi Kingston", "Bret Hart", _
            "Mark Henry", "Jim Neidhart", "Santino Marella", "Undertaker 01", "British Bulldog", "The Miz", "Zack Ryder", "Honky Tonk Man", "Layla", "Randy Savage", "Cactus Jack", "Mankind", _
            "Dude Love", "Ultimate Warrior", "Jack Swagger", "Col Mustafa", "General Adnan", "R Truth", "Dolph Ziggler", "Goldust", "Sheamus", "Tyson Kidd", "Natalya", "Alicia Fox", _
            "Tamina", "Faarooq", "Ken Shamrock", "Billy Gunn", "X Pac", "Daniel Bryan", "Bad News Barrett", "Jimmy Uso", "Jey Uso", "Kevin Nash", "Ricky Steamboat", "Vader", _
            "Heath Slater", "Sin Cara", "Brock Lesnar", "The Rock 03", "Hunter Hearst Helmsley", "Undertaker 99", "Chris Jericho 01", "Kane 01", "Paul Wight", "Ryback", "Cameron", "Naomi", _
            "Triple H 01", "Cesaro", "Damien Mizdow", "Dean Ambrose", "Roman Reigns", "Seth Rollins", "Darren Young", "Titus O Neil", "Big E", "Fandango", "Brie Bella", "Nikki Bella", _
            "Summer Rae", "Curtis Axel", "Bray Wyatt", "Erick Rowan", "Luke Harper", "Lex Luger", "Bam Bam Bigelow", "Diamond Dallas Page", "Fit Finlay", "Lord Steven Regal", "Sting 99", "Sting 91", _
            "Viktor", "Konnor", "Xavier Woods", "Neville", "JBL", "Rusev", "Bo Dallas", "Adam Rose", "Sami Zayn", "Paige", "Emma", "Christian", _
            "Edge", "Mark Henry 98", "Sting", "Kalisto", "Stunning Steve Austin", "Superstar Steve Austin", "Stone Cold 03", "Eva Marie", "Stone Cold", "Haku", "Mikey Whipwreck", "Brian Pillman", _
            "D Lo Brown", "Kama Mustafa", "Rikishi", "Savio Vega", "Stardust", "Aiden English", "Baron Corbin", "Colin Cassady", "Enzo Amore", "Finn Bálor", "Hideo Itami", "Kevin Owens", _
            "Simon Gotch", "Tyler Breeze", "Arnold T1", "Arnold T2", "Bobby Heenan", "Brad Maddox", "Col Robert Parker", "Dok Hendrix", "Gerald Briscoe", "Howard Finkel", "Jerry Lawler", "Jim Ross", _
            "Jimmy Hart", "Lana", "Lilian Garcia", "Michael Cole", "Miss Elizabeth", "Mr McMahon 1", "Mr McMahon 2", "Pat Patterson", "Paul Bearer", "Paul Heyman", "Renee Young", "Rosa Mendes", _
            "Sensational Sherri", "Special Enforcer", "Stephanie McMahon Black Suit", "Ted DiBiase", "Tony Chimel", "Trainer", "WWE Crew 1", "WWE Crew 2", "Zeb Colter", "Slot 1", "Slot 2", "Slot 3", _
            "Slot 4", "Slot 5", "Slot 6", "Slot 7", "Slot 8", "Slot 9", "Slot 10", "Slot 11", "Slot 12", "Slot 13", "Slot 14", "Slot 15", _
            "Slot 16", "Slot 17", "Slot 18", "Slot 19", "Slot 20", "Slot 21", "Slot 22", "Slot 23", "Slot 24", "Slot 25", "Slot 26", "Slot 27", _
            "Slot 28", "Slot 29", "Slot 30", "Slot 31", "Slot 32", "Slot 33", "Slot 34", "Slot 35", "Slot 36", "Slot 37", "Slot 38", "Slot 39", _
            "Slot 40", "Slot 41", "Slot 42", "Slot 43", "Slot 44", "Slot 45", "Slot 46", "Slot 47", "Slot 48", "Slot 49", "Slot 50", "Slot 51", _
            "Slot 52", "Slot 53", "Slot 54", "Slot 55", "Slot 56", "Slot 57", "Slot 58", "Slot 59", "Slot 60", "Slot 61", "Slot 62", "Slot 63", _
            "Slot 64", "Slot 65", "Slot 66", "Slot 67", "Slot 68", "Slot 69", "Slot 70", "Slot 71", "Slot 72", "Slot 73", "Slot 74", "Slot 75", _
            "Slot 76", "Slot 77", "Slot 78", "Slot 79", "Slot 80", "Slot 81", "Slot 82", "Slot 83", "Slot 84", "Slot 85", "Slot 86", "Slot 87", _
            "Slot 88", "Slot 89", "Slot 90", "Slot 91", "Slot 92", "Slot 93", "Slot 94", "Slot 95", "Slot 96", "Slot 97", "Slot 98", "Slot 99", _
            "Slot 100"})
        Me.IDs_10.Location = New System.Drawing.Point(61, 219)
        Me.IDs_10.Name = "IDs_10"
        Me.IDs_10.Size = New System.Drawing.Size(257, 29)
        Me.IDs_10.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_10.TabIndex = 88
        Me.IDs_10.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_10.UseSelectable = True
        '
        'IDs_9
        '
        Me.IDs_9.ItemHeight = 23
    End Sub

End Class
