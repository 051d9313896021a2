Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.Champ_1.Items.AddRange(New Object() {EncryptedStrings.Decode(119276), EncryptedStrings.Decode(119298), EncryptedStrings.Decode(119328), EncryptedStrings.Decode(119352), EncryptedStrings.Decode(119386), EncryptedStrings.Decode(119408), EncryptedStrings.Decode(119430), EncryptedStrings.Decode(119466), EncryptedStrings.Decode(119500), EncryptedStrings.Decode(119528), EncryptedStrings.Decode(119546), EncryptedStrings.Decode(119560), EncryptedStrings.Decode(119580), EncryptedStrings.Decode(119604), EncryptedStrings.Decode(119626), EncryptedStrings.Decode(119654), EncryptedStrings.Decode(119674), EncryptedStrings.Decode(119700), EncryptedStrings.Decode(119724), EncryptedStrings.Decode(119746), EncryptedStrings.Decode(119776), EncryptedStrings.Decode(119800), EncryptedStrings.Decode(119834), EncryptedStrings.Decode(119862), EncryptedStrings.Decode(119888), EncryptedStrings.Decode(119906), EncryptedStrings.Decode(119922), EncryptedStrings.Decode(119952), EncryptedStrings.Decode(119988), EncryptedStrings.Decode(120010), EncryptedStrings.Decode(120036), EncryptedStrings.Decode(120074), EncryptedStrings.Decode(120104), EncryptedStrings.Decode(120130), EncryptedStrings.Decode(120154), EncryptedStrings.Decode(120184), EncryptedStrings.Decode(120212), EncryptedStrings.Decode(120240), EncryptedStrings.Decode(120268), EncryptedStrings.Decode(120310), EncryptedStrings.Decode(120336), EncryptedStrings.Decode(120366), EncryptedStrings.Decode(120388), EncryptedStrings.Decode(120400), EncryptedStrings.Decode(120412), EncryptedStrings.Decode(120436), EncryptedStrings.Decode(120462), EncryptedStrings.Decode(120484), EncryptedStrings.Decode(120502), EncryptedStrings.Decode(120522), EncryptedStrings.Decode(120546), EncryptedStrings.Decode(120570), EncryptedStrings.Decode(120600), EncryptedStrings.Decode(120632), EncryptedStrings.Decode(120650), EncryptedStrings.Decode(120662), EncryptedStrings.Decode(120690), EncryptedStrings.Decode(120716), EncryptedStrings.Decode(120748), EncryptedStrings.Decode(120778), EncryptedStrings.Decode(120826), EncryptedStrings.Decode(120854), EncryptedStrings.Decode(120882), EncryptedStrings.Decode(120892), EncryptedStrings.Decode(120920), EncryptedStrings.Decode(120938), EncryptedStrings.Decode(120966), EncryptedStrings.Decode(120986), EncryptedStrings.Decode(121010), EncryptedStrings.Decode(121032), EncryptedStrings.Decode(121054), EncryptedStrings.Decode(121072), EncryptedStrings.Decode(121100), EncryptedStrings.Decode(121112), EncryptedStrings.Decode(121130), EncryptedStrings.Decode(121158), EncryptedStrings.Decode(121182), EncryptedStrings.Decode(121208), EncryptedStrings.Decode(121238), EncryptedStrings.Decode(121254), EncryptedStrings.Decode(121266), EncryptedStrings.Decode(121280), EncryptedStrings.Decode(121302), EncryptedStrings.Decode(121332), EncryptedStrings.Decode(121370), EncryptedStrings.Decode(121396), EncryptedStrings.Decode(121414), EncryptedStrings.Decode(121438), EncryptedStrings.Decode(121468), EncryptedStrings.Decode(121496), EncryptedStrings.Decode(121530), EncryptedStrings.Decode(121562), EncryptedStrings.Decode(121586), EncryptedStrings.Decode(121614), EncryptedStrings.Decode(121642), EncryptedStrings.Decode(121656), EncryptedStrings.Decode(121674), EncryptedStrings.Decode(121692), EncryptedStrings.Decode(121718), EncryptedStrings.Decode(121732), EncryptedStrings.Decode(121762), EncryptedStrings.Decode(121788), EncryptedStrings.Decode(121814), EncryptedStrings.Decode(121838), EncryptedStrings.Decode(121856), EncryptedStrings.Decode(121882), EncryptedStrings.Decode(121910), EncryptedStrings.Decode(121936), EncryptedStrings.Decode(121958), EncryptedStrings.Decode(121980), EncryptedStrings.Decode(122014), EncryptedStrings.Decode(122032), EncryptedStrings.Decode(122060), EncryptedStrings.Decode(122086), EncryptedStrings.Decode(122100), EncryptedStrings.Decode(122116), EncryptedStrings.Decode(122138), EncryptedStrings.Decode(122172), EncryptedStrings.Decode(122196), EncryptedStrings.Decode(122236), EncryptedStrings.Decode(122264), EncryptedStrings.Decode(122294), EncryptedStrings.Decode(122324), EncryptedStrings.Decode(122356), EncryptedStrings.Decode(122374), EncryptedStrings.Decode(122400), EncryptedStrings.Decode(122420), EncryptedStrings.Decode(122436), EncryptedStrings.Decode(122452), EncryptedStrings.Decode(122468), EncryptedStrings.Decode(122484), EncryptedStrings.Decode(122500), EncryptedStrings.Decode(122516), EncryptedStrings.Decode(122532), EncryptedStrings.Decode(122548), EncryptedStrings.Decode(122564), EncryptedStrings.Decode(122582), EncryptedStrings.Decode(122600), EncryptedStrings.Decode(122618), EncryptedStrings.Decode(122636), EncryptedStrings.Decode(122654), EncryptedStrings.Decode(122672), EncryptedStrings.Decode(122690), EncryptedStrings.Decode(122708), EncryptedStrings.Decode(122726), EncryptedStrings.Decode(122744), EncryptedStrings.Decode(122762), EncryptedStrings.Decode(122780), EncryptedStrings.Decode(122798), EncryptedStrings.Decode(122816), EncryptedStrings.Decode(122834), EncryptedStrings.Decode(122852), EncryptedStrings.Decode(122870), EncryptedStrings.Decode(122888), EncryptedStrings.Decode(122906), EncryptedStrings.Decode(122924), EncryptedStrings.Decode(122942), EncryptedStrings.Decode(122960), EncryptedStrings.Decode(122978), EncryptedStrings.Decode(122996), EncryptedStrings.Decode(123014), EncryptedStrings.Decode(123032), EncryptedStrings.Decode(123050), EncryptedStrings.Decode(123068), EncryptedStrings.Decode(123086), EncryptedStrings.Decode(123104), EncryptedStrings.Decode(123122), EncryptedStrings.Decode(123140), EncryptedStrings.Decode(123158), EncryptedStrings.Decode(123176), EncryptedStrings.Decode(123194), EncryptedStrings.Decode(123212), EncryptedStrings.Decode(123230), EncryptedStrings.Decode(123248), EncryptedStrings.Decode(123266), EncryptedStrings.Decode(123284), EncryptedStrings.Decode(123302), EncryptedStrings.Decode(123320), EncryptedStrings.Decode(123338), EncryptedStrings.Decode(123356), EncryptedStrings.Decode(123374), EncryptedStrings.Decode(123392), EncryptedStrings.Decode(123410), EncryptedStrings.Decode(123428), EncryptedStrings.Decode(123446), EncryptedStrings.Decode(123464), EncryptedStrings.Decode(123482), EncryptedStrings.Decode(123500), EncryptedStrings.Decode(123518), EncryptedStrings.Decode(123536), EncryptedStrings.Decode(123554), EncryptedStrings.Decode(123572), EncryptedStrings.Decode(123590), EncryptedStrings.Decode(123608), EncryptedStrings.Decode(123626), EncryptedStrings.Decode(123644), EncryptedStrings.Decode(123662), EncryptedStrings.Decode(123680), EncryptedStrings.Decode(123698), EncryptedStrings.Decode(123716), EncryptedStrings.Decode(123734), EncryptedStrings.Decode(123752), EncryptedStrings.Decode(123770), EncryptedStrings.Decode(123788), EncryptedStrings.Decode(123806), EncryptedStrings.Decode(123824), EncryptedStrings.Decode(123842), EncryptedStrings.Decode(123860), EncryptedStrings.Decode(123878), EncryptedStrings.Decode(123896), EncryptedStrings.Decode(123914), EncryptedStrings.Decode(123932), EncryptedStrings.Decode(123950), EncryptedStrings.Decode(123968), EncryptedStrings.Decode(123986), EncryptedStrings.Decode(124004), EncryptedStrings.Decode(124022), EncryptedStrings.Decode(124040), EncryptedStrings.Decode(124058), EncryptedStrings.Decode(124076), EncryptedStrings.Decode(124094), EncryptedStrings.Decode(124112), EncryptedStrings.Decode(124130), EncryptedStrings.Decode(124148), EncryptedStrings.Decode(124166), EncryptedStrings.Decode(124184), EncryptedStrings.Decode(124204), EncryptedStrings.Decode(124240), EncryptedStrings.Decode(124260), EncryptedStrings.Decode(124298), EncryptedStrings.Decode(124358), EncryptedStrings.Decode(124372), EncryptedStrings.Decode(124392), EncryptedStrings.Decode(124412), EncryptedStrings.Decode(124436), EncryptedStrings.Decode(124466), EncryptedStrings.Decode(124496), EncryptedStrings.Decode(124542), EncryptedStrings.Decode(124566), EncryptedStrings.Decode(124614), EncryptedStrings.Decode(124630), EncryptedStrings.Decode(124656), EncryptedStrings.Decode(124674), EncryptedStrings.Decode(124694), EncryptedStrings.Decode(124720), EncryptedStrings.Decode(124748), EncryptedStrings.Decode(124774), EncryptedStrings.Decode(124792), EncryptedStrings.Decode(124812), EncryptedStrings.Decode(124838), EncryptedStrings.Decode(124866), EncryptedStrings.Decode(124890), EncryptedStrings.Decode(124926), EncryptedStrings.Decode(124950), EncryptedStrings.Decode(124980), EncryptedStrings.Decode(125010), EncryptedStrings.Decode(125026), EncryptedStrings.Decode(125040), EncryptedStrings.Decode(125056), EncryptedStrings.Decode(125086), EncryptedStrings.Decode(125110), EncryptedStrings.Decode(125134), EncryptedStrings.Decode(125148), EncryptedStrings.Decode(125176), EncryptedStrings.Decode(125200)})
        Me.Champ_1.Location = New System.Drawing.Point(92, 41)
        Me.Champ_1.Name = EncryptedStrings.Decode(125224)
        Me.Champ_1.Size = New System.Drawing.Size(254, 29)
        Me.Champ_1.Style = MetroFramework.MetroColorStyle.Black
        Me.Champ_1.TabIndex = 97
        Me.Champ_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Champ_1.UseSelectable = True
        'LabelX48
        Me.LabelX48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Font = New System.Drawing.Font(EncryptedStrings.Decode(125242), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX48.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX48.Location = New System.Drawing.Point(10, 41)
        Me.LabelX48.Name = EncryptedStrings.Decode(125286)
        Me.LabelX48.Size = New System.Drawing.Size(76, 29)
        Me.LabelX48.TabIndex = 91
        Me.LabelX48.Text = EncryptedStrings.Decode(125306)
        'TitleManager
        Me.TitleManager.AttachedControl = Me.TabControlPanel8
        Me.TitleManager.Name = EncryptedStrings.Decode(125326)
        Me.TitleManager.Text = EncryptedStrings.Decode(125354)
        'GroupPanel9
        Me.GroupPanel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.U_Brand)
        Me.GroupPanel9.Font = New System.Drawing.Font(EncryptedStrings.Decode(125384), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel9.Location = New System.Drawing.Point(791, 489)
        Me.GroupPanel9.Name = EncryptedStrings.Decode(125428)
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
        Me.GroupPanel9.Text = EncryptedStrings.Decode(125454)
        'U_Brand
        Me.U_Brand.FormattingEnabled = True
        Me.U_Brand.ItemHeight = 23
        Me.U_Brand.Items.AddRange(New Object() {EncryptedStrings.Decode(125486), EncryptedStrings.Decode(125496), EncryptedStrings.Decode(125518), EncryptedStrings.Decode(125528), EncryptedStrings.Decode(125534), EncryptedStrings.Decode(125552), EncryptedStrings.Decode(125576), EncryptedStrings.Decode(125600), EncryptedStrings.Decode(125620), EncryptedStrings.Decode(125640), EncryptedStrings.Decode(125660), EncryptedStrings.Decode(125680), EncryptedStrings.Decode(125700), EncryptedStrings.Decode(125720)})
        Me.U_Brand.Location = New System.Drawing.Point(3, 8)
        Me.U_Brand.Name = EncryptedStrings.Decode(125740)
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
        Me.Attire_Panel.Font = New System.Drawing.Font(EncryptedStrings.Decode(125758), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attire_Panel.Location = New System.Drawing.Point(509, 489)
        Me.Attire_Panel.Name = EncryptedStrings.Decode(125802)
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
        Me.Attire_Panel.Text = EncryptedStrings.Decode(125830)
        'Attire_Toggle
        Me.Attire_Toggle.BackColor = System.Drawing.Color.Transparent
        Me.Attire_Toggle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Attire_Toggle.Location = New System.Drawing.Point(251, 8)
        Me.Attire_Toggle.Name = EncryptedStrings.Decode(125846)
        Me.Attire_Toggle.Size = New System.Drawing.Size(16, 29)
        Me.Attire_Toggle.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Attire_Toggle.TabIndex = 84
        'Attire_List
        Me.Attire_List.FormattingEnabled = True
        Me.Attire_List.ItemHeight = 23
        Me.Attire_List.Items.AddRange(New Object() {EncryptedStrings.Decode(125876), EncryptedStrings.Decode(125898), EncryptedStrings.Decode(125928), EncryptedStrings.Decode(125952), EncryptedStrings.Decode(125986), EncryptedStrings.Decode(126008), EncryptedStrings.Decode(126030), EncryptedStrings.Decode(126066), EncryptedStrings.Decode(126100), EncryptedStrings.Decode(126128), EncryptedStrings.Decode(126146), EncryptedStrings.Decode(126160), EncryptedStrings.Decode(126180), EncryptedStrings.Decode(126204), EncryptedStrings.Decode(126226), EncryptedStrings.Decode(126254), EncryptedStrings.Decode(126274), EncryptedStrings.Decode(126300), EncryptedStrings.Decode(126324), EncryptedStrings.Decode(126346), EncryptedStrings.Decode(126376), EncryptedStrings.Decode(126400), EncryptedStrings.Decode(126434), EncryptedStrings.Decode(126462), EncryptedStrings.Decode(126488), EncryptedStrings.Decode(126506), EncryptedStrings.Decode(126522), EncryptedStrings.Decode(126552), EncryptedStrings.Decode(126588), EncryptedStrings.Decode(126610), EncryptedStrings.Decode(126636), EncryptedStrings.Decode(126674), EncryptedStrings.Decode(126704), EncryptedStrings.Decode(126730), EncryptedStrings.Decode(126754), EncryptedStrings.Decode(126784), EncryptedStrings.Decode(126812), EncryptedStrings.Decode(126840), EncryptedStrings.Decode(126868), EncryptedStrings.Decode(126910), EncryptedStrings.Decode(126936), EncryptedStrings.Decode(126966), EncryptedStrings.Decode(126988), EncryptedStrings.Decode(127000), EncryptedStrings.Decode(127012), EncryptedStrings.Decode(127036), EncryptedStrings.Decode(127062), EncryptedStrings.Decode(127084), EncryptedStrings.Decode(127102), EncryptedStrings.Decode(127122), EncryptedStrings.Decode(127146), EncryptedStrings.Decode(127170), EncryptedStrings.Decode(127200), EncryptedStrings.Decode(127232), EncryptedStrings.Decode(127250), EncryptedStrings.Decode(127262), EncryptedStrings.Decode(127290), EncryptedStrings.Decode(127316), EncryptedStrings.Decode(127348), EncryptedStrings.Decode(127378), EncryptedStrings.Decode(127426), EncryptedStrings.Decode(127454), EncryptedStrings.Decode(127482), EncryptedStrings.Decode(127492), EncryptedStrings.Decode(127520), EncryptedStrings.Decode(127538), EncryptedStrings.Decode(127566), EncryptedStrings.Decode(127586), EncryptedStrings.Decode(127610), EncryptedStrings.Decode(127632), EncryptedStrings.Decode(127654), EncryptedStrings.Decode(127672), EncryptedStrings.Decode(127700), EncryptedStrings.Decode(127712), EncryptedStrings.Decode(127730), EncryptedStrings.Decode(127758), EncryptedStrings.Decode(127782), EncryptedStrings.Decode(127808), EncryptedStrings.Decode(127838), EncryptedStrings.Decode(127854), EncryptedStrings.Decode(127866), EncryptedStrings.Decode(127880), EncryptedStrings.Decode(127902), EncryptedStrings.Decode(127932), EncryptedStrings.Decode(127970), EncryptedStrings.Decode(127996), EncryptedStrings.Decode(128014), EncryptedStrings.Decode(128038), EncryptedStrings.Decode(128068), EncryptedStrings.Decode(128096), EncryptedStrings.Decode(128130), EncryptedStrings.Decode(128162), EncryptedStrings.Decode(128186), EncryptedStrings.Decode(128214), EncryptedStrings.Decode(128242), EncryptedStrings.Decode(128256), EncryptedStrings.Decode(128274), EncryptedStrings.Decode(128292), EncryptedStrings.Decode(128318), EncryptedStrings.Decode(128332), EncryptedStrings.Decode(128362), EncryptedStrings.Decode(128388), EncryptedStrings.Decode(128414), EncryptedStrings.Decode(128438), EncryptedStrings.Decode(128456), EncryptedStrings.Decode(128482), EncryptedStrings.Decode(128510), EncryptedStrings.Decode(128536), EncryptedStrings.Decode(128558), EncryptedStrings.Decode(128580), EncryptedStrings.Decode(128614), EncryptedStrings.Decode(128632), EncryptedStrings.Decode(128660), EncryptedStrings.Decode(128686), EncryptedStrings.Decode(128700), EncryptedStrings.Decode(128716), EncryptedStrings.Decode(128738), EncryptedStrings.Decode(128772), EncryptedStrings.Decode(128796), EncryptedStrings.Decode(128836), EncryptedStrings.Decode(128864), EncryptedStrings.Decode(128894), EncryptedStrings.Decode(128924), EncryptedStrings.Decode(128956), EncryptedStrings.Decode(128974), EncryptedStrings.Decode(129000), EncryptedStrings.Decode(129020), EncryptedStrings.Decode(129036), EncryptedStrings.Decode(129052), EncryptedStrings.Decode(129068), EncryptedStrings.Decode(129084), EncryptedStrings.Decode(129100), EncryptedStrings.Decode(129116), EncryptedStrings.Decode(129132), EncryptedStrings.Decode(129148), EncryptedStrings.Decode(129164), EncryptedStrings.Decode(129182), EncryptedStrings.Decode(129200), EncryptedStrings.Decode(129218), EncryptedStrings.Decode(129236), EncryptedStrings.Decode(129254), EncryptedStrings.Decode(129272), EncryptedStrings.Decode(129290), EncryptedStrings.Decode(129308), EncryptedStrings.Decode(129326), EncryptedStrings.Decode(129344), EncryptedStrings.Decode(129362), EncryptedStrings.Decode(129380), EncryptedStrings.Decode(129398), EncryptedStrings.Decode(129416), EncryptedStrings.Decode(129434), EncryptedStrings.Decode(129452), EncryptedStrings.Decode(129470), EncryptedStrings.Decode(129488), EncryptedStrings.Decode(129506), EncryptedStrings.Decode(129524), EncryptedStrings.Decode(129542), EncryptedStrings.Decode(129560), EncryptedStrings.Decode(129578), EncryptedStrings.Decode(129596), EncryptedStrings.Decode(129614), EncryptedStrings.Decode(129632), EncryptedStrings.Decode(129650), EncryptedStrings.Decode(129668), EncryptedStrings.Decode(129686), EncryptedStrings.Decode(129704), EncryptedStrings.Decode(129722), EncryptedStrings.Decode(129740), EncryptedStrings.Decode(129758), EncryptedStrings.Decode(129776), EncryptedStrings.Decode(129794), EncryptedStrings.Decode(129812), EncryptedStrings.Decode(129830), EncryptedStrings.Decode(129848), EncryptedStrings.Decode(129866), EncryptedStrings.Decode(129884), EncryptedStrings.Decode(129902), EncryptedStrings.Decode(129920), EncryptedStrings.Decode(129938), EncryptedStrings.Decode(129956), EncryptedStrings.Decode(129974), EncryptedStrings.Decode(129992), EncryptedStrings.Decode(130010), EncryptedStrings.Decode(130028), EncryptedStrings.Decode(130046), EncryptedStrings.Decode(130064), EncryptedStrings.Decode(130082), EncryptedStrings.Decode(130100), EncryptedStrings.Decode(130118), EncryptedStrings.Decode(130136), EncryptedStrings.Decode(130154), EncryptedStrings.Decode(130172), EncryptedStrings.Decode(130190), EncryptedStrings.Decode(130208), EncryptedStrings.Decode(130226), EncryptedStrings.Decode(130244), EncryptedStrings.Decode(130262), EncryptedStrings.Decode(130280), EncryptedStrings.Decode(130298), EncryptedStrings.Decode(130316), EncryptedStrings.Decode(130334), EncryptedStrings.Decode(130352), EncryptedStrings.Decode(130370), EncryptedStrings.Decode(130388), EncryptedStrings.Decode(130406), EncryptedStrings.Decode(130424), EncryptedStrings.Decode(130442), EncryptedStrings.Decode(130460), EncryptedStrings.Decode(130478), EncryptedStrings.Decode(130496), EncryptedStrings.Decode(130514), EncryptedStrings.Decode(130532), EncryptedStrings.Decode(130550), EncryptedStrings.Decode(130568), EncryptedStrings.Decode(130586), EncryptedStrings.Decode(130604), EncryptedStrings.Decode(130622), EncryptedStrings.Decode(130640), EncryptedStrings.Decode(130658), EncryptedStrings.Decode(130676), EncryptedStrings.Decode(130694), EncryptedStrings.Decode(130712), EncryptedStrings.Decode(130730), EncryptedStrings.Decode(130748), EncryptedStrings.Decode(130766), EncryptedStrings.Decode(130784), EncryptedStrings.Decode(130804), EncryptedStrings.Decode(130840), EncryptedStrings.Decode(130860), EncryptedStrings.Decode(130898), EncryptedStrings.Decode(130958), EncryptedStrings.Decode(130972), EncryptedStrings.Decode(130992), EncryptedStrings.Decode(131012), EncryptedStrings.Decode(131036), EncryptedStrings.Decode(131066), EncryptedStrings.Decode(131096), EncryptedStrings.Decode(131142), EncryptedStrings.Decode(131166), EncryptedStrings.Decode(131214), EncryptedStrings.Decode(131230), EncryptedStrings.Decode(131256), EncryptedStrings.Decode(131274), EncryptedStrings.Decode(131294), EncryptedStrings.Decode(131320), EncryptedStrings.Decode(131348), EncryptedStrings.Decode(131374), EncryptedStrings.Decode(131392), EncryptedStrings.Decode(131412), EncryptedStrings.Decode(131438), EncryptedStrings.Decode(131466), EncryptedStrings.Decode(131490), EncryptedStrings.Decode(131526), EncryptedStrings.Decode(131550), EncryptedStrings.Decode(131580), EncryptedStrings.Decode(131610), EncryptedStrings.Decode(131624), EncryptedStrings.Decode(131640), EncryptedStrings.Decode(131670), EncryptedStrings.Decode(131694), EncryptedStrings.Decode(131718), EncryptedStrings.Decode(131732), EncryptedStrings.Decode(131760), EncryptedStrings.Decode(131784)})
        Me.Attire_List.Location = New System.Drawing.Point(3, 8)
        Me.Attire_List.Name = EncryptedStrings.Decode(131808)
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
        Me.Height_Panel.Font = New System.Drawing.Font(EncryptedStrings.Decode(131834), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Height_Panel.Location = New System.Drawing.Point(280, 489)
        Me.Height_Panel.Name = EncryptedStrings.Decode(131878)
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
