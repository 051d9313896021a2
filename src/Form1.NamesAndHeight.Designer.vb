Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        '
        'Height_Panel
        '
        Me.Height_Panel.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.Height_Panel.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.Height_Panel.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Height_Panel.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Height_Panel.TabIndex = 8
        Me.Height_Panel.Text = "&Height"
        '
        'Height_1
        '
        Me.Height_1.BackColor = System.Drawing.Color.Transparent
        Me.Height_1.ForeColor = System.Drawing.Color.White
        Me.Height_1.Location = New System.Drawing.Point(4, 11)
        Me.Height_1.Maximum = 65535
        Me.Height_1.MouseWheelBarPartitions = 1
        Me.Height_1.Name = "Height_1"
        Me.Height_1.Size = New System.Drawing.Size(208, 23)
        Me.Height_1.Style = MetroFramework.MetroColorStyle.Red
        Me.Height_1.TabIndex = 42
        Me.Height_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Height_1.Value = 0
        '
        'Name_Panel_3
        '
        Me.Name_Panel_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Name_Panel_3.CanvasColor = System.Drawing.SystemColors.Control
        Me.Name_Panel_3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Name_Panel_3.Controls.Add(Me.C_List)
        Me.Name_Panel_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name_Panel_3.Location = New System.Drawing.Point(5, 489)
        Me.Name_Panel_3.Name = "Name_Panel_3"
        Me.Name_Panel_3.Size = New System.Drawing.Size(269, 68)
        '
        '
        '
        Me.Name_Panel_3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.Name_Panel_3.Style.BackColorGradientAngle = 90
        Me.Name_Panel_3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.Name_Panel_3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_3.Style.BorderBottomWidth = 1
        Me.Name_Panel_3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.Name_Panel_3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_3.Style.BorderLeftWidth = 1
        Me.Name_Panel_3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_3.Style.BorderRightWidth = 1
        Me.Name_Panel_3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_3.Style.BorderTopWidth = 1
        Me.Name_Panel_3.Style.CornerDiameter = 4
        Me.Name_Panel_3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.Name_Panel_3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.Name_Panel_3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.Name_Panel_3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.Name_Panel_3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Name_Panel_3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Name_Panel_3.TabIndex = 7
        Me.Name_Panel_3.Text = "Collar"
        '
        'C_List
        '
        Me.C_List.FormattingEnabled = True
        Me.C_List.ItemHeight = 23
        Me.C_List.Items.AddRange(New Object() {"", "Black Shield Airstrip Choker", "Bling Choker", "Blue Studded Leather Collar", "Brown Buffalo Leather Collar", "Brown Packer Leather Collar", "Brown Studded And Ringed Spiked Leather Collar", "Champagne Spiked Leather Collar", "Classic Triple H Championship Choker", "Cult Choker", "Dark Blue and Blue Spiked Choker", "Gold Extreme Spiked Choker", "Gold Studded Spiked Leather Collar", "Green and White Spiked Leather Collar", "Green Studded Spiked Leather Collar", "Green Turquoise Gold And Brass Buckle Choker", "Grey Leather Choker with Gold Chain Links", "Gun Metal Extreme Spiked Choker", "Kendo Nagasaki Steel and Chain Leather Choker", "Purple Studded Spiked Leather Collar", "Spiked Brick And Gold Studded Leather Choker", "Wrestling Belt Middle Connector Choker", "Wrestling Bowtie", "Wrestling Neck Piece", "Wrestling Tie", "Black Big Tuff Scarf", "Black Necklace", "Black Pendant Necklace", "Blue Bead Chain Necklace with Pendant", "Bull Dog Chain Medallion Necklace", "Celtic Cross Wrestling Rosary", "Championship Medallion Necklace", "Close But No Cigar Necklace", "Corleone Family Necklace", "Eagle Head Medallion Necklace", "Giurista Chain", "Gold and Black Bead Chain Necklace with Small Brick Pendant", "Gold and Black Brick Chain and Eagle Pendant Necklace", "Gold Bead Chain Necklace with Small Brick Pendant", "Gold Bling Chain", "Gold Chain Necklace with Gold Brick Pendant", "Gold Cornerstone Necklace", "Gold Cross Necklace", "Gold Dollar and Brick Necklace", "Gold Dollar Chain Necklace with Diamond and Ruby Pendant", "Gold Dollar Sign Necklace", "Gold Ice Chain", "Gold Iron Cross Necklace with Chain", "Gold Lion Chain", "Gold Lion Head Necklace", "Gold Studded Cuban Chain", "Gold Studded Eagle Head Necklace", "Green Stone Bead Necklace", "Green wooden Necklaces", "Heavy Gold Chain Necklace", "Infinity Cross Necklace", "Large Brick Wall Necklace", "Long Gold and Brown Crocodile Necklace", "Long Thick Gold Chain Necklace", "Middle Finger Necklace", "Montreal Screwjob Necklace", "Necklace with Doubled Thick Chains and Tie Dye Medallion", "Parental Train Necklace", "Powerline Necklace", "Red Bead Chain Necklace with Pendant", "Red Chain Necklace with Brick Pendant", "Red Wood Necklace", "Red, Orange And Black Scarf", "Royal Rumble Medallion Necklace", "Rubber Large Pirate Necklace", "Ruby and Diamond Necklace with Pocket Watch", "Silver Skull Ring", "Star Medallion Necklace", "Tiger Claw Head Necklace", "White and Gold Bead Cross Necklace", "Yellow and Black Scarf"})
        Me.C_List.Location = New System.Drawing.Point(3, 8)
        Me.C_List.Name = "C_List"
        Me.C_List.Size = New System.Drawing.Size(257, 29)
        Me.C_List.Sorted = True
        Me.C_List.Style = MetroFramework.MetroColorStyle.Black
        Me.C_List.TabIndex = 81
        Me.C_List.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.C_List.UseSelectable = True
        '
        'GroupPanel5
        '
        Me.GroupPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.Brand)
        Me.GroupPanel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel5.Location = New System.Drawing.Point(791, 415)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(181, 68)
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
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 6
        Me.GroupPanel5.Text = "Brand"
        '
        'Brand
        '
        Me.Brand.FormattingEnabled = True
        Me.Brand.ItemHeight = 23
        Me.Brand.Items.AddRange(New Object() {"", "Bad News", "Blue Meanie", "Bob Holly", "Goldust", "Insane Clown Posse", "Kane", "Rusev", "Sgt. Slaughter", "Shawn Michaels", "T-Bone"})
        Me.Brand.Location = New System.Drawing.Point(3, 8)
        Me.Brand.Name = "Brand"
        Me.Brand.Size = New System.Drawing.Size(169, 29)
        Me.Brand.Style = MetroFramework.MetroColorStyle.Black
        Me.Brand.TabIndex = 81
        Me.Brand.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Brand.UseSelectable = True
        '
        'Name_Panel_1
        '
        Me.Name_Panel_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Name_Panel_1.CanvasColor = System.Drawing.SystemColors.Control
        Me.Name_Panel_1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Name_Panel_1.Controls.Add(Me.Name_List)
        Me.Name_Panel_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name_Panel_1.Location = New System.Drawing.Point(5, 415)
        Me.Name_Panel_1.Name = "Name_Panel_1"
        Me.Name_Panel_1.Size = New System.Drawing.Size(269, 68)
        '
        '
        '
        Me.Name_Panel_1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.Name_Panel_1.Style.BackColorGradientAngle = 90
        Me.Name_Panel_1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.Name_Panel_1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_1.Style.BorderBottomWidth = 1
        Me.Name_Panel_1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.Name_Panel_1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_1.Style.BorderLeftWidth = 1
        Me.Name_Panel_1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_1.Style.BorderRightWidth = 1
        Me.Name_Panel_1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_1.Style.BorderTopWidth = 1
        Me.Name_Panel_1.Style.CornerDiameter = 4
        Me.Name_Panel_1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.Name_Panel_1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.Name_Panel_1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.Name_Panel_1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.Name_Panel_1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Name_Panel_1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Name_Panel_1.TabIndex = 5
        Me.Name_Panel_1.Text = "Name"
        '
        'Name_List
        '
        Me.Name_List.FormattingEnabled = True
        Me.Name_List.ItemHeight = 23
        Me.Name_List.Items.AddRange(New Object() {"", "-Absent-", "-Available-", "-Unknown-", "950 Ibushi", "A.J. Style", "Abel Thorn", "Abyss", "Adam Rose", "Adamchik", "Adeline", "Adrian Abdiel", "Adrian Neville", "Aiden English", "Aiden Hall", "Aiden Quinton", "Aidon Greene", "Al Snow", "Albert Bowman", "Aldis Hodge", "Alex Kozlov", "Alex Riley", "Alexa Bliss", "Allen Jacobs", "Alundra Blayze", "AMALE", "Alvin Burke", "Abraham Washington", "Andre The Giant", "Andrew Martin", "Angelo Mosca", "Animal Warrior", "Apollo Crews", "Apple", "Apterix", "Archie Spencer", "Aria Blake", "Armando Alejandro Estrada", "Arn Anderson", "Artemis&nbsp& Arthur McGhinnis", "Avery", "Aziz Ozgul", "B-Boy", "B. Brian Blair", "Bad News Allen", "Barbed Wire", "Barknerd", "Bastion Booker", "Batista", "Beau Bentley", "Beaver (UFC)", "Bebop", "Bennett Humphrey", "Big Cass", "Big Daddy V", "Ricardo Rodriguez", "Ricochet", "Riddick Moss", "Rita", "Rob Van Dam", "Randy Savage", "Rikishi", "Road Dogg", "Roberto Soto", "Rick Rude", "Rocky Johnson", "Rocky Maivia", "Rory Wilson", "Rowdy Roddy Piper", "Rudy Boy Gonzalez", "Ryback", "Sable", "Sami Zayn", "Sugar Dunkerton", "Sandman", "Scarlett", "Scorpio", "Scotty 2 Hotty", "Sean Waltman", "Seth Rollins", "Sexton Hawkins", "Sharmel", "Shawn Michaels", "Shane McMahon", "Shark Cuz", "Shark Boy", "Sheamus", "Shelton Benjamin", "Shinsuke Nakamura", "Shockmaster", "Sin Cara", "Smackdown", "Stardust", "Star Singh", "Steel", "Steve Austin", "Stone Cold Steve Austin", "Stooker Swamswoged", "Sting", "Sunny", "Sycho Sid", "Sylvain Grenier", "Taka Michinoku", "Tamina", "Tatanka", "Tatsumi Fujinami", "T.L. Hopper", "Taker", "Trish stratus", "Tony Atlas", "Triple H", "Umaga"})
        Me.Name_List.Location = New System.Drawing.Point(3, 8)
        Me.Name_List.Name = "Name_List"
        Me.Name_List.Size = New System.Drawing.Size(257, 29)
        Me.Name_List.Sorted = True
        Me.Name_List.Style = MetroFramework.MetroColorStyle.Black
        Me.Name_List.TabIndex = 80
        Me.Name_List.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Name_List.UseSelectable = True
        '
        'Name_Panel_2
        '
        Me.Name_Panel_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Name_Panel_2.CanvasColor = System.Drawing.SystemColors.Control
        Me.Name_Panel_2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Name_Panel_2.Controls.Add(Me.E_Name_List)
        Me.Name_Panel_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name_Panel_2.Location = New System.Drawing.Point(280, 415)
        Me.Name_Panel_2.Name = "Name_Panel_2"
        Me.Name_Panel_2.Size = New System.Drawing.Size(269, 68)
        '
        '
        '
        Me.Name_Panel_2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.Name_Panel_2.Style.BackColorGradientAngle = 90
        Me.Name_Panel_2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.Name_Panel_2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_2.Style.BorderBottomWidth = 1
        Me.Name_Panel_2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.Name_Panel_2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_2.Style.BorderLeftWidth = 1
        Me.Name_Panel_2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_2.Style.BorderRightWidth = 1
        Me.Name_Panel_2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Name_Panel_2.Style.BorderTopWidth = 1
        Me.Name_Panel_2.Style.CornerDiameter = 4
        Me.Name_Panel_2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.Name_Panel_2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.Name_Panel_2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.Name_Panel_2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.Name_Panel_2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Name_Panel_2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Name_Panel_2.TabIndex = 4
        Me.Name_Panel_2.Text = "Entrance Name"
        '
        'E_Name_List
        '
        Me.E_Name_List.FormattingEnabled = True
        Me.E_Name_List.ItemHeight = 23
    End Sub

End Class
