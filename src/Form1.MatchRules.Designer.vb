Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        '
        'R2
        '
        Me.R2.Items.AddRange(New Object() {"Attenborough Arena", "Barclays Center", "Blackburn Center Arena", "Bud Light Center", "Carrier Dome", "Chartwell Hotel", "Chavez Pavilion", "Chicago Theatre", "Cotai Arena", "Crown Theatre", "Cruiserweight Center", "Davenport Center", "Dodge Arena", "Drumheller Center", "Eastridge Casino", "Eberflus", "Empire State Plaza", "Fantasy Island", "Grand Ole Opry", "Garden State Exhibition Center", "Garden State Hotel", "Hanshin Expo Dome", "Harper's Alley", "Hellenic Fire Arena", "Heritage Hall", "Hysan Place", "Iddon Center", "Independence Hall", "Isabel Mining Facility", "Kaiser Mansion", "Kaiser Silo", "King Tower", "Koch Runway", "Kohlar Center", "Lions Den", "Lucha Underground Arena", "M.A.P Complex", "Main Event Center", "MetLife Stadium", "Middle Eastern Television", "Midway Center", "Murphy Center", "Mysterio's Lair", "New Japan Pro Wrestling", "NXT", "Official 2K Challenge", "Old School Arena", "Open Challenge", "Packed House Studios", "Pascucci Arena", "Pittsburgh Wharf Center", "Power Pub", "ROH Tricky Dick's Tavern", "ROH Dojo", "Sabre Center", "Salem Rock Arena", "Saraceno Arena", "Sara Bella Theater", "Scotiabank Arena", "Scotiabank Saddledome", "Shotokan Training Center", "Soul Patrol Studio", "South Side Empire", "SSW Dojo", "Steel Palace", "Stellick Energy Arena", "The Death Valley Driver VIP Lounge", "The Strand Theater", "Thomes Center", "Todd Center", "Udong Stadium", "United Fight Extreme", "Venice Palazzo", "Walker Theater", "Western Stadium", "Wrestle Dojo", "Wrestling Challenge", "WWE Axxess", "WWE Palooka", "WWE Performance Center", "WWE Tapings - Attenborough Arena", "WWE Tapings - Barclays Center", "WWE Tapings - Blackburn Center Arena", "WWE Tapings - Bud Light Center", "WWE Tapings - Carrier Dome", "WWE Tapings - Chartwell Hotel", "WWE Tapings - Chavez Pavilion", "WWE Tapings - Chicago Theatre", "WWE Tapings - Cotai Arena", "WWE Tapings - Crown Theatre", "WWE Tapings - Cruiserweight Center", "WWE Tapings - Davenport Center", "WWE Tapings - Dodge Arena", "WWE Tapings - Drumheller Center", "WWE Tapings - Eastridge Casino", "WWE Tapings - Eberflus", "WWE Tapings - Empire State Plaza", "WWE Tapings - Fantasy Island", "WWE Tapings - Garden State Exhibition Center", "WWE Tapings - Grand Ole Opry", "WWE Tapings - Garden State Hotel", "WWE Tapings - Hanshin Expo Dome", "WWE Tapings - Harper's Alley", "WWE Tapings - Hellenic Fire Arena", "WWE Tapings - Heritage Hall", "WWE Tapings - Iddon Center", "WWE Tapings - Independence Hall", "WWE Tapings - Isabel Mining Facility", "WWE Tapings - Kaiser Mansion", "WWE Tapings - Kaiser Silo", "WWE Tapings - King Tower", "WWE Tapings - Koch Runway", "WWE Tapings - Kohlar Center", "WWE Tapings - Lucha Underground Arena", "WWE Tapings - M.A.P Complex", "WWE Tapings - Main Event Center", "WWE Tapings - MetLife Stadium", "WWE Tapings - Middle Eastern Television", "WWE Tapings - Midway Center", "WWE Tapings - Murphy Center", "WWE Tapings - Mysterio's Lair", "WWE Tapings - New Japan Pro Wrestling", "WWE Tapings - Old School Arena", "WWE Tapings - Open Challenge", "WWE Tapings - Packed House Studios", "WWE Tapings - Pascucci Arena", "WWE Tapings - Pittsburgh Wharf Center", "WWE Tapings - Power Pub", "WWE Tapings - ROH Tricky Dick's Tavern", "WWE Tapings - ROH Dojo", "WWE Tapings - Sabre Center", "WWE Tapings - Salem Rock Arena", "WWE Tapings - Saraceno Arena", "WWE Tapings - Sara Bella Theater", "WWE Tapings - Scotiabank Arena", "WWE Tapings - Scotiabank Saddledome", "WWE Tapings - Shotokan Training Center", "WWE Tapings - Soul Patrol Studio", "WWE Tapings - South Side Empire", "WWE Tapings - SSW Dojo", "WWE Tapings - Steel Palace", "WWE Tapings - Stellick Energy Arena", "WWE Tapings - The Death Valley Driver VIP Lounge", "WWE Tapings - The Strand Theater", "WWE Tapings - Thomes Center", "WWE Tapings - Todd Center", "WWE Tapings - Udong Stadium", "WWE Tapings - United Fight Extreme", "WWE Tapings - Venice Palazzo", "WWE Tapings - Walker Theater", "WWE Tapings - Western Stadium", "WWE Tapings - Wrestle Dojo", "WWE Tapings - Wrestling Challenge", "WWE Tapings - WWE Axxess", "WWE Tapings - WWE Palooka", "WWE Tapings - WWE Performance Center"})
        Me.R2.Location = New System.Drawing.Point(208, 46)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(249, 29)
        Me.R2.Style = MetroFramework.MetroColorStyle.Black
        Me.R2.TabIndex = 111
        Me.R2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.R2.UseSelectable = True
        '
        'R1
        '
        Me.R1.FormattingEnabled = True
        Me.R1.ItemHeight = 23
        Me.R1.Items.AddRange(New Object() {"ROW 1", "RAW 1", "WWE SATURDAY NIGHT MAIN EVENT", "SMACKDOWN", "NXT", "PLAYSTATION UNIVERSAL TITLES", "100% CLASSICS", "WWE WARROOM", "IMPACT WRESTLING", "NJPW", "Ring-o-Peril", "IN RING", "CALL THE SHOTS", "TOUGH ENOUGH", "INSIDE THE RING", "WWE 24", "SOUND OFF", "NXT OVER THE RANGE", "WWE UNDERGROUND", "BELLA VITA", "MAIN EVENT MAGAZINE", "BLUE PEARL PRODUCTIONS", "THE FIRM V1.0", "STOLEN LOVE", "STOLEN PROGRESS", "NJPWTV", "CLANDESTINE CLASH", "WWE VAULT", "ALTERCATION", "AVAILABLE", "ALBRIGHT/BOY/HEARTS CAST PARTY", "THE ART OF SUFFERING", "HERE'S MR. MECK", "ALL THE SMOKE AND MIRRORS", "CLEANLINESS IS NEXT TO JUDGMENT", "1957", "WHAT REMAINS", "THE RIGHT DIRECTION", "FROM THE INSIDE OUT", "SHATTER THE MIRROR", "OUR DAY OF HERE IS FINISHED", "TO EACH THEIR OWN", "ANOTHER DAMN LESSON", "DESPITE DOUBT OR FEAR", "I KID MSYELF", "CAN'T FORGET WHAT I WAS ONCE", "EVERY DAY THAT YOU FADE, I FADE WITH YOU", "MEMOIRS AND GHOSTS", "MAKE ME BELIEVE", "THERE'S A HERO IN EACH OF US", "I ENVY BEN AND SAM", "LESS I SEE, LESS I KNOW", "EDGE OF THOUGHT", "MONEY IN THE MIX", "LOADED", "UNCHAIN THE BEAST", "SERVE YOURSELF OR SERVE THE NECK", "DANIELSON", "NOT A PUSHOVER", "ON TOP AGAIN", "THANK YOU CHARLIE", "CONTINUE TO BELIEVE", "HOW I COME TO NEED YOU", "COULD I MISS YOU", "ANYTHING YOU CAN DO...", "I CAN DO WORSE", "WHY MUST IT STAY", "DON'T LET GO OF THAT HAND", "NO ONE STEPS OVER ME", "FOR SOMETHING BETTER", "LET GO OF YOUR SAFETY NET", "TO CLIMB THE LADDER YOU MUST SACRIFICE THE THINGS YOU LOVE", "WE LUCKY ONES", "BE MY DESTINY", "PURE BEAUTY", "SAFE HANDS", "TO TAKE BACK WHAT IS MINE", "IN THE SWING", "REACHING ACROSS THE LINE", "IT'S MY KARMA", "WHAT MATTERS IS TODAY", "ONE LAST DANCE", "INTO THE NIGHT", "NOT IN MY LIFETIME", "CLAWS OF A VICIOUS CORNER", "TAKE THE OPENING AND RUN WITH IT", "AN ENDING IS JUST A BEGINNING", "THE EPILOGUE", "YOU DRAW IT", "PROVE ME WRONG", "MONEY CAN'T BUY ME SHIT", "LOOKING OUT FOR JOHN", "HISTORY IS OVER", "I AM A DIFFERENT BEAST", "STAY SAFE W THE DEVIL", "FLY LIKE PAPER, GET HIGH LIKE PLANES", "YOU CAN'T TEACH OLD DOG A THING", "2009 NO JAMAICA", "IM GONNA DO WHAT I WANT W MY HANDS", "ONCE UPON A TIME", "SPIT IT OUT"})
        Me.R1.Location = New System.Drawing.Point(208, 7)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(249, 29)
        Me.R1.Style = MetroFramework.MetroColorStyle.Black
        Me.R1.TabIndex = 110
        Me.R1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.R1.UseSelectable = True
        '
        'LabelX77
        '
        Me.LabelX77.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX77.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX77.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX77.Location = New System.Drawing.Point(4, 199)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(453, 34)
        Me.LabelX77.TabIndex = 109
        Me.LabelX77.Text = "THEME 9:"
        '
        'LabelX76
        '
        Me.LabelX76.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX76.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX76.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX76.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX76.Location = New System.Drawing.Point(4, 160)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(453, 34)
        Me.LabelX76.TabIndex = 108
        Me.LabelX76.Text = "THEME 8:"
        '
        'LabelX75
        '
        Me.LabelX75.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX75.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX75.Location = New System.Drawing.Point(4, 121)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(453, 34)
        Me.LabelX75.TabIndex = 107
        Me.LabelX75.Text = "THEME 7:"
        '
        'LabelX74
        '
        Me.LabelX74.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX74.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX74.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX74.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX74.Location = New System.Drawing.Point(4, 82)
        Me.LabelX74.Name = "LabelX74"
        Me.LabelX74.Size = New System.Drawing.Size(453, 34)
        Me.LabelX74.TabIndex = 106
        Me.LabelX74.Text = "THEME 6:"
        '
        'LabelX73
        '
        Me.LabelX73.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX73.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX73.Location = New System.Drawing.Point(4, 43)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(453, 34)
        Me.LabelX73.TabIndex = 105
        Me.LabelX73.Text = "THEME 5:"
        '
        'LabelX72
        '
        Me.LabelX72.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX72.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX72.Location = New System.Drawing.Point(4, 4)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(453, 34)
        Me.LabelX72.TabIndex = 104
        Me.LabelX72.Text = "THEME 4:"
        '
        'TabItem11
        '
        Me.TabItem11.AttachedControl = Me.TabControlPanel29
        Me.TabItem11.Name = "TabItem11"
        Me.TabItem11.Text = "TELEVISION"
        '
        'List_4
        '
        Me.List_4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.List_4.Appearance.Font = New System.Drawing.Font("Lucida Sans Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List_4.Appearance.ForeColor = System.Drawing.Color.White
        Me.List_4.Appearance.Options.UseBackColor = True
        Me.List_4.Appearance.Options.UseFont = True
        Me.List_4.Appearance.Options.UseForeColor = True
        Me.List_4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.List_4.Location = New System.Drawing.Point(5, 0)
        Me.List_4.LookAndFeel.SkinMaskColor = System.Drawing.Color.Black
        Me.List_4.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.List_4.LookAndFeel.SkinName = "Dark Side"
        Me.List_4.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub

End Class
