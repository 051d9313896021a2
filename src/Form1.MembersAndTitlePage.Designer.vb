Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.MetroComboBox1.Items.AddRange(New Object() {"Empty", "The Rock", "Stone Cold 97", "Triple H", "Undertaker", "Chris Jericho", "Kane", "Booker T", "Mr McMahon", "William Regal", "André The Giant", "Big Show", _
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
        Me.MetroComboBox1.Location = New System.Drawing.Point(92, 57)
        Me.MetroComboBox1.Name = "MetroComboBox1"
        Me.MetroComboBox1.Size = New System.Drawing.Size(254, 29)
        Me.MetroComboBox1.Style = MetroFramework.MetroColorStyle.Black
        Me.MetroComboBox1.TabIndex = 96
        Me.MetroComboBox1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroComboBox1.UseSelectable = True
        Me.TabControlPanel1.Controls.Add(Me.MetroComboBox1)
        Me.TabControlPanel1.Controls.Add(Me.MetroComboBox2)
        Me.TabControlPanel1.Controls.Add(Me.MetroComboBox3)
        '
        'Member_3
        '
        Me.Member_3.ItemHeight = 23
        Me.Member_3.Items.AddRange(New Object() {"Empty", "The Rock", "Stone Cold 97", "Triple H", "Undertaker", "Chris Jericho", "Kane", "Booker T", "Mr McMahon", "William Regal", "André The Giant", "Big Show", _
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
        Me.Member_3.Location = New System.Drawing.Point(92, 127)
        Me.Member_3.Name = "Member_3"
        Me.Member_3.Size = New System.Drawing.Size(254, 29)
        Me.Member_3.Style = MetroFramework.MetroColorStyle.Black
        Me.Member_3.TabIndex = 98
        Me.Member_3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Member_3.UseSelectable = True
        '
        'Member_2
        '
        Me.Member_2.ItemHeight = 23
        Me.Member_2.Items.AddRange(New Object() {"Empty", "The Rock", "Stone Cold 97", "Triple H", "Undertaker", "Chris Jericho", "Kane", "Booker T", "Mr McMahon", "William Regal", "André The Giant", "Big Show", _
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
        Me.Member_2.Location = New System.Drawing.Point(92, 92)
        Me.Member_2.Name = "Member_2"
        Me.Member_2.Size = New System.Drawing.Size(254, 29)
        Me.Member_2.Style = MetroFramework.MetroColorStyle.Black
        Me.Member_2.TabIndex = 97
        Me.Member_2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Member_2.UseSelectable = True
        '
        'Member_1
        '
        Me.Member_1.ItemHeight = 23
        Me.Member_1.Items.AddRange(New Object() {"Empty", "The Rock", "Stone Cold 97", "Triple H", "Undertaker", "Chris Jericho", "Kane", "Booker T", "Mr McMahon", "William Regal", "André The Giant", "Big Show", _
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
        Me.Member_1.Location = New System.Drawing.Point(92, 57)
        Me.Member_1.Name = "Member_1"
        Me.Member_1.Size = New System.Drawing.Size(254, 29)
        Me.Member_1.Style = MetroFramework.MetroColorStyle.Black
        Me.Member_1.TabIndex = 96
        Me.Member_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Member_1.UseSelectable = True
        '
        'LabelX46
        '
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Location = New System.Drawing.Point(10, 232)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(76, 29)
        Me.LabelX46.TabIndex = 102
        Me.LabelX46.Text = "Members:"
        '
        'LabelX36
        '
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Location = New System.Drawing.Point(10, 197)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(76, 29)
        Me.LabelX36.TabIndex = 95
        Me.LabelX36.Text = "Member 5:"
        '
        'LabelX35
        '
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(10, 162)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(76, 29)
        Me.LabelX35.TabIndex = 94
        Me.LabelX35.Text = "Member 4:"
        '
        'LabelX34
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(10, 127)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(76, 29)
        Me.LabelX34.TabIndex = 93
        Me.LabelX34.Text = "Member 3:"
        '
        'LabelX33
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Location = New System.Drawing.Point(10, 92)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(76, 29)
        Me.LabelX33.TabIndex = 92
        Me.LabelX33.Text = "Member 2:"
        '
        'LabelX32
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(10, 57)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(76, 29)
        Me.LabelX32.TabIndex = 91
        Me.LabelX32.Text = "Member 1:"
        '
        'Team_Name
        '
        Me.Team_Name.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Team_Name.Location = New System.Drawing.Point(92, 22)
        Me.Team_Name.Name = "Team_Name"
        Me.Team_Name.Size = New System.Drawing.Size(254, 29)
        Me.Team_Name.TabIndex = 91
        '
        'LabelX30
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Location = New System.Drawing.Point(10, 22)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(76, 29)
        Me.LabelX30.TabIndex = 90
        Me.LabelX30.Text = "Name:"
        '
        'TagTeam
        '
        Me.TagTeam.AttachedControl = Me.TabControlPanel1
        Me.TagTeam.Name = "TagTeam"
        Me.TagTeam.Text = "Stable"
        '
        'TabControlPanel8
        '
        Me.TabControlPanel8.Controls.Add(Me.TitleSave_btn)
        Me.TabControlPanel8.Controls.Add(Me.Vacant_btn)
        Me.TabControlPanel8.Controls.Add(Me.Champ_Slot)
        Me.TabControlPanel8.Controls.Add(Me.LabelX53)
        Me.TabControlPanel8.Controls.Add(Me.Champ_Type)
        Me.TabControlPanel8.Controls.Add(Me.LabelX52)
        Me.TabControlPanel8.Controls.Add(Me.Champ_4)
        Me.TabControlPanel8.Controls.Add(Me.Champ_3)
        Me.TabControlPanel8.Controls.Add(Me.LabelX51)
        Me.TabControlPanel8.Controls.Add(Me.LabelX50)
        Me.TabControlPanel8.Controls.Add(Me.Champ_2)
        Me.TabControlPanel8.Controls.Add(Me.LabelX49)
        Me.TabControlPanel8.Controls.Add(Me.Champ_1)
        Me.TabControlPanel8.Controls.Add(Me.LabelX48)
        Me.TabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel8.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel8.Name = "TabControlPanel8"
        Me.TabControlPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel8.Size = New System.Drawing.Size(350, 286)
        Me.TabControlPanel8.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel8.TabIndex = 5
        Me.TabControlPanel8.TabItem = Me.TitleManager
        '
        'TitleSave_btn
        '
        Me.TitleSave_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TitleSave_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.TitleSave_btn.Location = New System.Drawing.Point(260, 251)
        Me.TitleSave_btn.Name = "TitleSave_btn"
        Me.TitleSave_btn.Size = New System.Drawing.Size(86, 29)
        Me.TitleSave_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TitleSave_btn.TabIndex = 109
        Me.TitleSave_btn.Text = "Save"
        '
        'Vacant_btn
        '
        Me.Vacant_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Vacant_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Vacant_btn.Location = New System.Drawing.Point(92, 251)
        Me.Vacant_btn.Name = "Vacant_btn"
        Me.Vacant_btn.Size = New System.Drawing.Size(86, 29)
        Me.Vacant_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Vacant_btn.TabIndex = 108
        Me.Vacant_btn.Text = "Vacant"
        '
        'Champ_Slot
        '
        Me.Champ_Slot.ItemHeight = 23
        Me.Champ_Slot.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", _
            "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", _
            "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", _
            "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", _
            "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", _
            "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", _
            "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", _
            "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", _
            "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", _
            "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", _
            "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", _
            "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", _
            "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", _
            "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", _
            "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", _
            "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", _
            "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", _
            "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", _
            "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", _
            "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", _
            "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", _
            "253", "254", "255", "256"})
        Me.Champ_Slot.Location = New System.Drawing.Point(92, 216)
        Me.Champ_Slot.Name = "Champ_Slot"
        Me.Champ_Slot.Size = New System.Drawing.Size(86, 29)
        Me.Champ_Slot.Style = MetroFramework.MetroColorStyle.Black
        Me.Champ_Slot.TabIndex = 107
        Me.Champ_Slot.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Champ_Slot.UseSelectable = True
        '
        'LabelX53
        '
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Location = New System.Drawing.Point(10, 216)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(76, 29)
        Me.LabelX53.TabIndex = 106
        Me.LabelX53.Text = "Slot:"
    End Sub

    Friend WithEvents MetroComboBox1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroComboBox2 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroComboBox3 As MetroFramework.Controls.MetroComboBox

End Class
