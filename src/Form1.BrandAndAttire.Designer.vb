Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.Champ_1.Items.AddRange(New Object() {StringTable.GetString(119276), StringTable.GetString(119298), StringTable.GetString(119328), StringTable.GetString(119352), StringTable.GetString(119386), StringTable.GetString(119408), StringTable.GetString(119430), StringTable.GetString(119466), StringTable.GetString(119500), StringTable.GetString(119528), StringTable.GetString(119546), StringTable.GetString(119560), StringTable.GetString(119580), StringTable.GetString(119604), StringTable.GetString(119626), StringTable.GetString(119654), StringTable.GetString(119674), StringTable.GetString(119700), StringTable.GetString(119724), StringTable.GetString(119746), StringTable.GetString(119776), StringTable.GetString(119800), StringTable.GetString(119834), StringTable.GetString(119862), StringTable.GetString(119888), StringTable.GetString(119906), StringTable.GetString(119922), StringTable.GetString(119952), StringTable.GetString(119988), StringTable.GetString(120010), StringTable.GetString(120036), StringTable.GetString(120074), StringTable.GetString(120104), StringTable.GetString(120130), StringTable.GetString(120154), StringTable.GetString(120184), StringTable.GetString(120212), StringTable.GetString(120240), StringTable.GetString(120268), StringTable.GetString(120310), StringTable.GetString(120336), StringTable.GetString(120366), StringTable.GetString(120388), StringTable.GetString(120400), StringTable.GetString(120412), StringTable.GetString(120436), StringTable.GetString(120462), StringTable.GetString(120484), StringTable.GetString(120502), StringTable.GetString(120522), StringTable.GetString(120546), StringTable.GetString(120570), StringTable.GetString(120600), StringTable.GetString(120632), StringTable.GetString(120650), StringTable.GetString(120662), StringTable.GetString(120690), StringTable.GetString(120716), StringTable.GetString(120748), StringTable.GetString(120778), StringTable.GetString(120826), StringTable.GetString(120854), StringTable.GetString(120882), StringTable.GetString(120892), StringTable.GetString(120920), StringTable.GetString(120938), StringTable.GetString(120966), StringTable.GetString(120986), StringTable.GetString(121010), StringTable.GetString(121032), StringTable.GetString(121054), StringTable.GetString(121072), StringTable.GetString(121100), StringTable.GetString(121112), StringTable.GetString(121130), StringTable.GetString(121158), StringTable.GetString(121182), StringTable.GetString(121208), StringTable.GetString(121238), StringTable.GetString(121254), StringTable.GetString(121266), StringTable.GetString(121280), StringTable.GetString(121302), StringTable.GetString(121332), StringTable.GetString(121370), StringTable.GetString(121396), StringTable.GetString(121414), StringTable.GetString(121438), StringTable.GetString(121468), StringTable.GetString(121496), StringTable.GetString(121530), StringTable.GetString(121562), StringTable.GetString(121586), StringTable.GetString(121614), StringTable.GetString(121642), StringTable.GetString(121656), StringTable.GetString(121674), StringTable.GetString(121692), StringTable.GetString(121718), StringTable.GetString(121732), StringTable.GetString(121762), StringTable.GetString(121788), StringTable.GetString(121814), StringTable.GetString(121838), StringTable.GetString(121856), StringTable.GetString(121882), StringTable.GetString(121910), StringTable.GetString(121936), StringTable.GetString(121958), StringTable.GetString(121980), StringTable.GetString(122014), StringTable.GetString(122032), StringTable.GetString(122060), StringTable.GetString(122086), StringTable.GetString(122100), StringTable.GetString(122116), StringTable.GetString(122138), StringTable.GetString(122172), StringTable.GetString(122196), StringTable.GetString(122236), StringTable.GetString(122264), StringTable.GetString(122294), StringTable.GetString(122324), StringTable.GetString(122356), StringTable.GetString(122374), StringTable.GetString(122400), StringTable.GetString(122420), StringTable.GetString(122436), StringTable.GetString(122452), StringTable.GetString(122468), StringTable.GetString(122484), StringTable.GetString(122500), StringTable.GetString(122516), StringTable.GetString(122532), StringTable.GetString(122548), StringTable.GetString(122564), StringTable.GetString(122582), StringTable.GetString(122600), StringTable.GetString(122618), StringTable.GetString(122636), StringTable.GetString(122654), StringTable.GetString(122672), StringTable.GetString(122690), StringTable.GetString(122708), StringTable.GetString(122726), StringTable.GetString(122744), StringTable.GetString(122762), StringTable.GetString(122780), StringTable.GetString(122798), StringTable.GetString(122816), StringTable.GetString(122834), StringTable.GetString(122852), StringTable.GetString(122870), StringTable.GetString(122888), StringTable.GetString(122906), StringTable.GetString(122924), StringTable.GetString(122942), StringTable.GetString(122960), StringTable.GetString(122978), StringTable.GetString(122996), StringTable.GetString(123014), StringTable.GetString(123032), StringTable.GetString(123050), StringTable.GetString(123068), StringTable.GetString(123086), StringTable.GetString(123104), StringTable.GetString(123122), StringTable.GetString(123140), StringTable.GetString(123158), StringTable.GetString(123176), StringTable.GetString(123194), StringTable.GetString(123212), StringTable.GetString(123230), StringTable.GetString(123248), StringTable.GetString(123266), StringTable.GetString(123284), StringTable.GetString(123302), StringTable.GetString(123320), StringTable.GetString(123338), StringTable.GetString(123356), StringTable.GetString(123374), StringTable.GetString(123392), StringTable.GetString(123410), StringTable.GetString(123428), StringTable.GetString(123446), StringTable.GetString(123464), StringTable.GetString(123482), StringTable.GetString(123500), StringTable.GetString(123518), StringTable.GetString(123536), StringTable.GetString(123554), StringTable.GetString(123572), StringTable.GetString(123590), StringTable.GetString(123608), StringTable.GetString(123626), StringTable.GetString(123644), StringTable.GetString(123662), StringTable.GetString(123680), StringTable.GetString(123698), StringTable.GetString(123716), StringTable.GetString(123734), StringTable.GetString(123752), StringTable.GetString(123770), StringTable.GetString(123788), StringTable.GetString(123806), StringTable.GetString(123824), StringTable.GetString(123842), StringTable.GetString(123860), StringTable.GetString(123878), StringTable.GetString(123896), StringTable.GetString(123914), StringTable.GetString(123932), StringTable.GetString(123950), StringTable.GetString(123968), StringTable.GetString(123986), StringTable.GetString(124004), StringTable.GetString(124022), StringTable.GetString(124040), StringTable.GetString(124058), StringTable.GetString(124076), StringTable.GetString(124094), StringTable.GetString(124112), StringTable.GetString(124130), StringTable.GetString(124148), StringTable.GetString(124166), StringTable.GetString(124184), StringTable.GetString(124204), StringTable.GetString(124240), StringTable.GetString(124260), StringTable.GetString(124298), StringTable.GetString(124358), StringTable.GetString(124372), StringTable.GetString(124392), StringTable.GetString(124412), StringTable.GetString(124436), StringTable.GetString(124466), StringTable.GetString(124496), StringTable.GetString(124542), StringTable.GetString(124566), StringTable.GetString(124614), StringTable.GetString(124630), StringTable.GetString(124656), StringTable.GetString(124674), StringTable.GetString(124694), StringTable.GetString(124720), StringTable.GetString(124748), StringTable.GetString(124774), StringTable.GetString(124792), StringTable.GetString(124812), StringTable.GetString(124838), StringTable.GetString(124866), StringTable.GetString(124890), StringTable.GetString(124926), StringTable.GetString(124950), StringTable.GetString(124980), StringTable.GetString(125010), StringTable.GetString(125026), StringTable.GetString(125040), StringTable.GetString(125056), StringTable.GetString(125086), StringTable.GetString(125110), StringTable.GetString(125134), StringTable.GetString(125148), StringTable.GetString(125176), StringTable.GetString(125200)})
        Me.Champ_1.Location = New System.Drawing.Point(92, 41)
        Me.Champ_1.Name = StringTable.GetString(125224)
        Me.Champ_1.Size = New System.Drawing.Size(254, 29)
        Me.Champ_1.Style = MetroFramework.MetroColorStyle.Black
        Me.Champ_1.TabIndex = 97
        Me.Champ_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Champ_1.UseSelectable = True
        'LabelX48
        Me.LabelX48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Font = New System.Drawing.Font(StringTable.GetString(125242), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX48.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX48.Location = New System.Drawing.Point(10, 41)
        Me.LabelX48.Name = StringTable.GetString(125286)
        Me.LabelX48.Size = New System.Drawing.Size(76, 29)
        Me.LabelX48.TabIndex = 91
        Me.LabelX48.Text = StringTable.GetString(125306)
        'TitleManager
        Me.TitleManager.AttachedControl = Me.TabControlPanel8
        Me.TitleManager.Name = StringTable.GetString(125326)
        Me.TitleManager.Text = StringTable.GetString(125354)
        'GroupPanel9
        Me.GroupPanel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.U_Brand)
        Me.GroupPanel9.Font = New System.Drawing.Font(StringTable.GetString(125384), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel9.Location = New System.Drawing.Point(791, 489)
        Me.GroupPanel9.Name = StringTable.GetString(125428)
        Me.GroupPanel9.Size = New System.Drawing.Size(181, 68)
        Me.GroupPanel9.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.TabIndex = 10
        Me.GroupPanel9.Text = StringTable.GetString(125454)
        'U_Brand
        Me.U_Brand.FormattingEnabled = True
        Me.U_Brand.ItemHeight = 23
        Me.U_Brand.Items.AddRange(New Object() {StringTable.GetString(125486), StringTable.GetString(125496), StringTable.GetString(125518), StringTable.GetString(125528), StringTable.GetString(125534), StringTable.GetString(125552), StringTable.GetString(125576), StringTable.GetString(125600), StringTable.GetString(125620), StringTable.GetString(125640), StringTable.GetString(125660), StringTable.GetString(125680), StringTable.GetString(125700), StringTable.GetString(125720)})
        Me.U_Brand.Location = New System.Drawing.Point(3, 8)
        Me.U_Brand.Name = StringTable.GetString(125740)
        Me.U_Brand.Size = New System.Drawing.Size(169, 29)
        Me.U_Brand.Style = MetroFramework.MetroColorStyle.Black
        Me.U_Brand.TabIndex = 82
        Me.U_Brand.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.U_Brand.UseSelectable = True
        'Attire_Panel
        Me.Attire_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Attire_Panel.CanvasColor = System.Drawing.SystemColors.Control
        Me.Attire_Panel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Attire_Panel.Controls.Add(Me.Attire_Toggle)
        Me.Attire_Panel.Controls.Add(Me.Attire_List)
        Me.Attire_Panel.Font = New System.Drawing.Font(StringTable.GetString(125758), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attire_Panel.Location = New System.Drawing.Point(509, 489)
        Me.Attire_Panel.Name = StringTable.GetString(125802)
        Me.Attire_Panel.Size = New System.Drawing.Size(276, 68)
        Me.Attire_Panel.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.Attire_Panel.Style.BackColorGradientAngle = 90
        Me.Attire_Panel.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.Attire_Panel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Attire_Panel.Style.BorderBottomWidth = 1
        Me.Attire_Panel.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.Attire_Panel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Attire_Panel.Style.BorderLeftWidth = 1
        Me.Attire_Panel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Attire_Panel.Style.BorderRightWidth = 1
        Me.Attire_Panel.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Attire_Panel.Style.BorderTopWidth = 1
        Me.Attire_Panel.Style.CornerDiameter = 4
        Me.Attire_Panel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.Attire_Panel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.Attire_Panel.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.Attire_Panel.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.Attire_Panel.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Attire_Panel.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Attire_Panel.TabIndex = 9
        Me.Attire_Panel.Text = StringTable.GetString(125830)
        'Attire_Toggle
        Me.Attire_Toggle.BackColor = System.Drawing.Color.Transparent
        Me.Attire_Toggle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Attire_Toggle.Location = New System.Drawing.Point(251, 8)
        Me.Attire_Toggle.Name = StringTable.GetString(125846)
        Me.Attire_Toggle.Size = New System.Drawing.Size(16, 29)
        Me.Attire_Toggle.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Attire_Toggle.TabIndex = 84
        'Attire_List
        Me.Attire_List.FormattingEnabled = True
        Me.Attire_List.ItemHeight = 23
        Me.Attire_List.Items.AddRange(New Object() {StringTable.GetString(125876), StringTable.GetString(125898), StringTable.GetString(125928), StringTable.GetString(125952), StringTable.GetString(125986), StringTable.GetString(126008), StringTable.GetString(126030), StringTable.GetString(126066), StringTable.GetString(126100), StringTable.GetString(126128), StringTable.GetString(126146), StringTable.GetString(126160), StringTable.GetString(126180), StringTable.GetString(126204), StringTable.GetString(126226), StringTable.GetString(126254), StringTable.GetString(126274), StringTable.GetString(126300), StringTable.GetString(126324), StringTable.GetString(126346), StringTable.GetString(126376), StringTable.GetString(126400), StringTable.GetString(126434), StringTable.GetString(126462), StringTable.GetString(126488), StringTable.GetString(126506), StringTable.GetString(126522), StringTable.GetString(126552), StringTable.GetString(126588), StringTable.GetString(126610), StringTable.GetString(126636), StringTable.GetString(126674), StringTable.GetString(126704), StringTable.GetString(126730), StringTable.GetString(126754), StringTable.GetString(126784), StringTable.GetString(126812), StringTable.GetString(126840), StringTable.GetString(126868), StringTable.GetString(126910), StringTable.GetString(126936), StringTable.GetString(126966), StringTable.GetString(126988), StringTable.GetString(127000), StringTable.GetString(127012), StringTable.GetString(127036), StringTable.GetString(127062), StringTable.GetString(127084), StringTable.GetString(127102), StringTable.GetString(127122), StringTable.GetString(127146), StringTable.GetString(127170), StringTable.GetString(127200), StringTable.GetString(127232), StringTable.GetString(127250), StringTable.GetString(127262), StringTable.GetString(127290), StringTable.GetString(127316), StringTable.GetString(127348), StringTable.GetString(127378), StringTable.GetString(127426), StringTable.GetString(127454), StringTable.GetString(127482), StringTable.GetString(127492), StringTable.GetString(127520), StringTable.GetString(127538), StringTable.GetString(127566), StringTable.GetString(127586), StringTable.GetString(127610), StringTable.GetString(127632), StringTable.GetString(127654), StringTable.GetString(127672), StringTable.GetString(127700), StringTable.GetString(127712), StringTable.GetString(127730), StringTable.GetString(127758), StringTable.GetString(127782), StringTable.GetString(127808), StringTable.GetString(127838), StringTable.GetString(127854), StringTable.GetString(127866), StringTable.GetString(127880), StringTable.GetString(127902), StringTable.GetString(127932), StringTable.GetString(127970), StringTable.GetString(127996), StringTable.GetString(128014), StringTable.GetString(128038), StringTable.GetString(128068), StringTable.GetString(128096), StringTable.GetString(128130), StringTable.GetString(128162), StringTable.GetString(128186), StringTable.GetString(128214), StringTable.GetString(128242), StringTable.GetString(128256), StringTable.GetString(128274), StringTable.GetString(128292), StringTable.GetString(128318), StringTable.GetString(128332), StringTable.GetString(128362), StringTable.GetString(128388), StringTable.GetString(128414), StringTable.GetString(128438), StringTable.GetString(128456), StringTable.GetString(128482), StringTable.GetString(128510), StringTable.GetString(128536), StringTable.GetString(128558), StringTable.GetString(128580), StringTable.GetString(128614), StringTable.GetString(128632), StringTable.GetString(128660), StringTable.GetString(128686), StringTable.GetString(128700), StringTable.GetString(128716), StringTable.GetString(128738), StringTable.GetString(128772), StringTable.GetString(128796), StringTable.GetString(128836), StringTable.GetString(128864), StringTable.GetString(128894), StringTable.GetString(128924), StringTable.GetString(128956), StringTable.GetString(128974), StringTable.GetString(129000), StringTable.GetString(129020), StringTable.GetString(129036), StringTable.GetString(129052), StringTable.GetString(129068), StringTable.GetString(129084), StringTable.GetString(129100), StringTable.GetString(129116), StringTable.GetString(129132), StringTable.GetString(129148), StringTable.GetString(129164), StringTable.GetString(129182), StringTable.GetString(129200), StringTable.GetString(129218), StringTable.GetString(129236), StringTable.GetString(129254), StringTable.GetString(129272), StringTable.GetString(129290), StringTable.GetString(129308), StringTable.GetString(129326), StringTable.GetString(129344), StringTable.GetString(129362), StringTable.GetString(129380), StringTable.GetString(129398), StringTable.GetString(129416), StringTable.GetString(129434), StringTable.GetString(129452), StringTable.GetString(129470), StringTable.GetString(129488), StringTable.GetString(129506), StringTable.GetString(129524), StringTable.GetString(129542), StringTable.GetString(129560), StringTable.GetString(129578), StringTable.GetString(129596), StringTable.GetString(129614), StringTable.GetString(129632), StringTable.GetString(129650), StringTable.GetString(129668), StringTable.GetString(129686), StringTable.GetString(129704), StringTable.GetString(129722), StringTable.GetString(129740), StringTable.GetString(129758), StringTable.GetString(129776), StringTable.GetString(129794), StringTable.GetString(129812), StringTable.GetString(129830), StringTable.GetString(129848), StringTable.GetString(129866), StringTable.GetString(129884), StringTable.GetString(129902), StringTable.GetString(129920), StringTable.GetString(129938), StringTable.GetString(129956), StringTable.GetString(129974), StringTable.GetString(129992), StringTable.GetString(130010), StringTable.GetString(130028), StringTable.GetString(130046), StringTable.GetString(130064), StringTable.GetString(130082), StringTable.GetString(130100), StringTable.GetString(130118), StringTable.GetString(130136), StringTable.GetString(130154), StringTable.GetString(130172), StringTable.GetString(130190), StringTable.GetString(130208), StringTable.GetString(130226), StringTable.GetString(130244), StringTable.GetString(130262), StringTable.GetString(130280), StringTable.GetString(130298), StringTable.GetString(130316), StringTable.GetString(130334), StringTable.GetString(130352), StringTable.GetString(130370), StringTable.GetString(130388), StringTable.GetString(130406), StringTable.GetString(130424), StringTable.GetString(130442), StringTable.GetString(130460), StringTable.GetString(130478), StringTable.GetString(130496), StringTable.GetString(130514), StringTable.GetString(130532), StringTable.GetString(130550), StringTable.GetString(130568), StringTable.GetString(130586), StringTable.GetString(130604), StringTable.GetString(130622), StringTable.GetString(130640), StringTable.GetString(130658), StringTable.GetString(130676), StringTable.GetString(130694), StringTable.GetString(130712), StringTable.GetString(130730), StringTable.GetString(130748), StringTable.GetString(130766), StringTable.GetString(130784), StringTable.GetString(130804), StringTable.GetString(130840), StringTable.GetString(130860), StringTable.GetString(130898), StringTable.GetString(130958), StringTable.GetString(130972), StringTable.GetString(130992), StringTable.GetString(131012), StringTable.GetString(131036), StringTable.GetString(131066), StringTable.GetString(131096), StringTable.GetString(131142), StringTable.GetString(131166), StringTable.GetString(131214), StringTable.GetString(131230), StringTable.GetString(131256), StringTable.GetString(131274), StringTable.GetString(131294), StringTable.GetString(131320), StringTable.GetString(131348), StringTable.GetString(131374), StringTable.GetString(131392), StringTable.GetString(131412), StringTable.GetString(131438), StringTable.GetString(131466), StringTable.GetString(131490), StringTable.GetString(131526), StringTable.GetString(131550), StringTable.GetString(131580), StringTable.GetString(131610), StringTable.GetString(131624), StringTable.GetString(131640), StringTable.GetString(131670), StringTable.GetString(131694), StringTable.GetString(131718), StringTable.GetString(131732), StringTable.GetString(131760), StringTable.GetString(131784)})
        Me.Attire_List.Location = New System.Drawing.Point(3, 8)
        Me.Attire_List.Name = StringTable.GetString(131808)
        Me.Attire_List.Size = New System.Drawing.Size(242, 29)
        Me.Attire_List.Style = MetroFramework.MetroColorStyle.Black
        Me.Attire_List.TabIndex = 83
        Me.Attire_List.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Attire_List.UseSelectable = True
        'Height_Panel
        Me.Height_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Height_Panel.CanvasColor = System.Drawing.SystemColors.Control
        Me.Height_Panel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Height_Panel.Controls.Add(Me.Height_1)
        Me.Height_Panel.Font = New System.Drawing.Font(StringTable.GetString(131834), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Height_Panel.Location = New System.Drawing.Point(280, 489)
        Me.Height_Panel.Name = StringTable.GetString(131878)
        Me.Height_Panel.Size = New System.Drawing.Size(223, 68)
        Me.Height_Panel.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.Height_Panel.Style.BackColorGradientAngle = 90
        Me.Height_Panel.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.Height_Panel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Height_Panel.Style.BorderBottomWidth = 1
        Me.Height_Panel.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.Height_Panel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Height_Panel.Style.BorderLeftWidth = 1
        Me.Height_Panel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Height_Panel.Style.BorderRightWidth = 1
        Me.Height_Panel.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Height_Panel.Style.BorderTopWidth = 1
        Me.Height_Panel.Style.CornerDiameter = 4
        Me.Height_Panel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.Height_Panel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
    End Sub

End Class
