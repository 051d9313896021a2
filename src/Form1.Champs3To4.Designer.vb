Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'Champ_Type
        '
        Me.Champ_Type.ItemHeight = 23
        Me.Champ_Type.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", _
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
        Me.Champ_Type.Location = New System.Drawing.Point(92, 181)
        Me.Champ_Type.Name = "Champ_Type"
        Me.Champ_Type.Size = New System.Drawing.Size(86, 29)
        Me.Champ_Type.Style = MetroFramework.MetroColorStyle.Black
        Me.Champ_Type.TabIndex = 105
        Me.Champ_Type.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Champ_Type.UseSelectable = True
        '
        'LabelX52
        '
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Location = New System.Drawing.Point(10, 181)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(76, 29)
        Me.LabelX52.TabIndex = 104
        Me.LabelX52.Text = "Type:"
        '
        'Champ_4
        '
        Me.Champ_4.ItemHeight = 23
        Me.Champ_4.Items.AddRange(New Object() {"Vacant", "The Rock", "Stone Cold 97", "Triple H", "Undertaker", "Chris Jericho", "Kane", "Booker T", "Mr McMahon", "William Regal", "André The Giant", "Big Show", _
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
        Me.Champ_4.Location = New System.Drawing.Point(92, 146)
        Me.Champ_4.Name = "Champ_4"
        Me.Champ_4.Size = New System.Drawing.Size(254, 29)
        Me.Champ_4.Style = MetroFramework.MetroColorStyle.Black
        Me.Champ_4.TabIndex = 103
        Me.Champ_4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Champ_4.UseSelectable = True
        '
        'Champ_3
        '
        Me.Champ_3.ItemHeight = 23
    End Sub

End Class
