Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.Champ_3.Items.AddRange(New Object() {
            StringTable.GetString(107092), StringTable.GetString(107114), StringTable.GetString(107144), StringTable.GetString(107168), StringTable.GetString(107202), StringTable.GetString(107224), StringTable.GetString(107246), StringTable.GetString(107282), StringTable.GetString(107316), StringTable.GetString(107344),
            StringTable.GetString(107362), StringTable.GetString(107376), StringTable.GetString(107396), StringTable.GetString(107420), StringTable.GetString(107442), StringTable.GetString(107470), StringTable.GetString(107490), StringTable.GetString(107516), StringTable.GetString(107540), StringTable.GetString(107562),
            StringTable.GetString(107592), StringTable.GetString(107616), StringTable.GetString(107650), StringTable.GetString(107678), StringTable.GetString(107704), StringTable.GetString(107722), StringTable.GetString(107738), StringTable.GetString(107768), StringTable.GetString(107804), StringTable.GetString(107826),
            StringTable.GetString(107852), StringTable.GetString(107890), StringTable.GetString(107920), StringTable.GetString(107946), StringTable.GetString(107970), StringTable.GetString(108000), StringTable.GetString(108028), StringTable.GetString(108056), StringTable.GetString(108084), StringTable.GetString(108126),
            StringTable.GetString(108152), StringTable.GetString(108182), StringTable.GetString(108204), StringTable.GetString(108216), StringTable.GetString(108228), StringTable.GetString(108252), StringTable.GetString(108278), StringTable.GetString(108300), StringTable.GetString(108318), StringTable.GetString(108338),
            StringTable.GetString(108362), StringTable.GetString(108386), StringTable.GetString(108416), StringTable.GetString(108448), StringTable.GetString(108466), StringTable.GetString(108478), StringTable.GetString(108506), StringTable.GetString(108532), StringTable.GetString(108564), StringTable.GetString(108594),
            StringTable.GetString(108642), StringTable.GetString(108670), StringTable.GetString(108698), StringTable.GetString(108708), StringTable.GetString(108736), StringTable.GetString(108754), StringTable.GetString(108782), StringTable.GetString(108802), StringTable.GetString(108826), StringTable.GetString(108848),
            StringTable.GetString(108870), StringTable.GetString(108888), StringTable.GetString(108916), StringTable.GetString(108928), StringTable.GetString(108946), StringTable.GetString(108974), StringTable.GetString(108998), StringTable.GetString(109024), StringTable.GetString(109054), StringTable.GetString(109070),
            StringTable.GetString(109082), StringTable.GetString(109096), StringTable.GetString(109118), StringTable.GetString(109148), StringTable.GetString(109186), StringTable.GetString(109212), StringTable.GetString(109230), StringTable.GetString(109254), StringTable.GetString(109284), StringTable.GetString(109312),
            StringTable.GetString(109346), StringTable.GetString(109378), StringTable.GetString(109402), StringTable.GetString(109430), StringTable.GetString(109458), StringTable.GetString(109472), StringTable.GetString(109490), StringTable.GetString(109508), StringTable.GetString(109534), StringTable.GetString(109548),
            StringTable.GetString(109578), StringTable.GetString(109604), StringTable.GetString(109630), StringTable.GetString(109654), StringTable.GetString(109672), StringTable.GetString(109698), StringTable.GetString(109726), StringTable.GetString(109752), StringTable.GetString(109774), StringTable.GetString(109796),
            StringTable.GetString(109830), StringTable.GetString(109848), StringTable.GetString(109876), StringTable.GetString(109902), StringTable.GetString(109916), StringTable.GetString(109932), StringTable.GetString(109954), StringTable.GetString(109988), StringTable.GetString(110012), StringTable.GetString(110052),
            StringTable.GetString(110080), StringTable.GetString(110110), StringTable.GetString(110140), StringTable.GetString(110172), StringTable.GetString(110190), StringTable.GetString(110216), StringTable.GetString(110236), StringTable.GetString(110252), StringTable.GetString(110268), StringTable.GetString(110284),
            StringTable.GetString(110300), StringTable.GetString(110316), StringTable.GetString(110332), StringTable.GetString(110348), StringTable.GetString(110364), StringTable.GetString(110380),
            StringTable.GetString(110398), StringTable.GetString(110416), StringTable.GetString(110434), StringTable.GetString(110452), StringTable.GetString(110470), StringTable.GetString(110488), StringTable.GetString(110506), StringTable.GetString(110524), StringTable.GetString(110542), StringTable.GetString(110560),
            StringTable.GetString(110578), StringTable.GetString(110596), StringTable.GetString(110614), StringTable.GetString(110632), StringTable.GetString(110650), StringTable.GetString(110668), StringTable.GetString(110686), StringTable.GetString(110704), StringTable.GetString(110722), StringTable.GetString(110740),
            StringTable.GetString(110758), StringTable.GetString(110776), StringTable.GetString(110794), StringTable.GetString(110812), StringTable.GetString(110830), StringTable.GetString(110848), StringTable.GetString(110866), StringTable.GetString(110884), StringTable.GetString(110902), StringTable.GetString(110920),
            StringTable.GetString(110938), StringTable.GetString(110956), StringTable.GetString(110974), StringTable.GetString(110992), StringTable.GetString(111010), StringTable.GetString(111028), StringTable.GetString(111046), StringTable.GetString(111064), StringTable.GetString(111082), StringTable.GetString(111100),
            StringTable.GetString(111118), StringTable.GetString(111136), StringTable.GetString(111154), StringTable.GetString(111172), StringTable.GetString(111190), StringTable.GetString(111208), StringTable.GetString(111226), StringTable.GetString(111244), StringTable.GetString(111262), StringTable.GetString(111280),
            StringTable.GetString(111298), StringTable.GetString(111316), StringTable.GetString(111334), StringTable.GetString(111352), StringTable.GetString(111370), StringTable.GetString(111388), StringTable.GetString(111406), StringTable.GetString(111424), StringTable.GetString(111442), StringTable.GetString(111460),
            StringTable.GetString(111478), StringTable.GetString(111496), StringTable.GetString(111514), StringTable.GetString(111532), StringTable.GetString(111550), StringTable.GetString(111568), StringTable.GetString(111586), StringTable.GetString(111604), StringTable.GetString(111622), StringTable.GetString(111640),
            StringTable.GetString(111658), StringTable.GetString(111676), StringTable.GetString(111694), StringTable.GetString(111712), StringTable.GetString(111730), StringTable.GetString(111748), StringTable.GetString(111766), StringTable.GetString(111784), StringTable.GetString(111802), StringTable.GetString(111820),
            StringTable.GetString(111838), StringTable.GetString(111856), StringTable.GetString(111874), StringTable.GetString(111892), StringTable.GetString(111910), StringTable.GetString(111928), StringTable.GetString(111946), StringTable.GetString(111964), StringTable.GetString(111982),
            StringTable.GetString(112000), StringTable.GetString(112020), StringTable.GetString(112056), StringTable.GetString(112076), StringTable.GetString(112114), StringTable.GetString(112174), StringTable.GetString(112188), StringTable.GetString(112208), StringTable.GetString(112228), StringTable.GetString(112252),
            StringTable.GetString(112282), StringTable.GetString(112312), StringTable.GetString(112358), StringTable.GetString(112382), StringTable.GetString(112430), StringTable.GetString(112446), StringTable.GetString(112472), StringTable.GetString(112490), StringTable.GetString(112510), StringTable.GetString(112536),
            StringTable.GetString(112564), StringTable.GetString(112590), StringTable.GetString(112608), StringTable.GetString(112628), StringTable.GetString(112654), StringTable.GetString(112682), StringTable.GetString(112706), StringTable.GetString(112742), StringTable.GetString(112766), StringTable.GetString(112796),
            StringTable.GetString(112826), StringTable.GetString(112842), StringTable.GetString(112856), StringTable.GetString(112872), StringTable.GetString(112902), StringTable.GetString(112926), StringTable.GetString(112950), StringTable.GetString(112964), StringTable.GetString(112992), StringTable.GetString(113016)
        })
        Me.Champ_3.Location = New System.Drawing.Point(92, 111)
        Me.Champ_3.Name = StringTable.GetString(113040)
        Me.Champ_3.Size = New System.Drawing.Size(254, 29)
        Me.Champ_3.Style = MetroFramework.MetroColorStyle.Black
        Me.Champ_3.TabIndex = 102
        Me.Champ_3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Champ_3.UseSelectable = True
        '
        'LabelX51
        '
        Me.LabelX51.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Font = New System.Drawing.Font(StringTable.GetString(113058), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX51.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX51.Location = New System.Drawing.Point(10, 146)
        Me.LabelX51.Name = StringTable.GetString(113102)
        Me.LabelX51.Size = New System.Drawing.Size(76, 29)
        Me.LabelX51.TabIndex = 101
        Me.LabelX51.Text = StringTable.GetString(113122)
        '
        'LabelX50
        '
        Me.LabelX50.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Font = New System.Drawing.Font(StringTable.GetString(113142), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX50.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX50.Location = New System.Drawing.Point(10, 111)
        Me.LabelX50.Name = StringTable.GetString(113186)
        Me.LabelX50.Size = New System.Drawing.Size(76, 29)
        Me.LabelX50.TabIndex = 100
        Me.LabelX50.Text = StringTable.GetString(113206)
        '
        'Champ_2
        '
        Me.Champ_2.ItemHeight = 23
        Me.Champ_2.Items.AddRange(New Object() {
            StringTable.GetString(113226), StringTable.GetString(113248), StringTable.GetString(113278), StringTable.GetString(113302), StringTable.GetString(113336), StringTable.GetString(113358), StringTable.GetString(113380), StringTable.GetString(113416), StringTable.GetString(113450), StringTable.GetString(113478),
            StringTable.GetString(113496), StringTable.GetString(113510), StringTable.GetString(113530), StringTable.GetString(113554), StringTable.GetString(113576), StringTable.GetString(113604), StringTable.GetString(113624), StringTable.GetString(113650), StringTable.GetString(113674), StringTable.GetString(113696),
            StringTable.GetString(113726), StringTable.GetString(113750), StringTable.GetString(113784), StringTable.GetString(113812), StringTable.GetString(113838), StringTable.GetString(113856), StringTable.GetString(113872), StringTable.GetString(113902), StringTable.GetString(113938), StringTable.GetString(113960),
            StringTable.GetString(113986), StringTable.GetString(114024), StringTable.GetString(114054), StringTable.GetString(114080), StringTable.GetString(114104), StringTable.GetString(114134), StringTable.GetString(114162), StringTable.GetString(114190), StringTable.GetString(114218), StringTable.GetString(114260),
            StringTable.GetString(114286), StringTable.GetString(114316), StringTable.GetString(114338), StringTable.GetString(114350), StringTable.GetString(114362), StringTable.GetString(114386), StringTable.GetString(114412), StringTable.GetString(114434), StringTable.GetString(114452), StringTable.GetString(114472),
            StringTable.GetString(114496), StringTable.GetString(114520), StringTable.GetString(114550), StringTable.GetString(114582), StringTable.GetString(114600), StringTable.GetString(114612), StringTable.GetString(114640), StringTable.GetString(114666), StringTable.GetString(114698), StringTable.GetString(114728),
            StringTable.GetString(114776), StringTable.GetString(114804), StringTable.GetString(114832), StringTable.GetString(114842), StringTable.GetString(114870), StringTable.GetString(114888), StringTable.GetString(114916), StringTable.GetString(114936), StringTable.GetString(114960), StringTable.GetString(114982),
            StringTable.GetString(115004), StringTable.GetString(115022), StringTable.GetString(115050), StringTable.GetString(115062), StringTable.GetString(115080), StringTable.GetString(115108), StringTable.GetString(115132), StringTable.GetString(115158), StringTable.GetString(115188), StringTable.GetString(115204),
            StringTable.GetString(115216), StringTable.GetString(115230), StringTable.GetString(115252), StringTable.GetString(115282), StringTable.GetString(115320), StringTable.GetString(115346), StringTable.GetString(115364), StringTable.GetString(115388), StringTable.GetString(115418), StringTable.GetString(115446),
            StringTable.GetString(115480), StringTable.GetString(115512), StringTable.GetString(115536), StringTable.GetString(115564), StringTable.GetString(115592), StringTable.GetString(115606), StringTable.GetString(115624), StringTable.GetString(115642), StringTable.GetString(115668), StringTable.GetString(115682),
            StringTable.GetString(115712), StringTable.GetString(115738), StringTable.GetString(115764), StringTable.GetString(115788), StringTable.GetString(115806), StringTable.GetString(115832), StringTable.GetString(115860), StringTable.GetString(115886), StringTable.GetString(115908), StringTable.GetString(115930),
            StringTable.GetString(115964), StringTable.GetString(115982), StringTable.GetString(116010), StringTable.GetString(116036), StringTable.GetString(116050), StringTable.GetString(116066), StringTable.GetString(116088), StringTable.GetString(116122), StringTable.GetString(116146), StringTable.GetString(116186),
            StringTable.GetString(116214), StringTable.GetString(116244), StringTable.GetString(116274), StringTable.GetString(116306), StringTable.GetString(116324), StringTable.GetString(116350), StringTable.GetString(116370), StringTable.GetString(116386), StringTable.GetString(116402), StringTable.GetString(116418),
            StringTable.GetString(116434), StringTable.GetString(116450), StringTable.GetString(116466), StringTable.GetString(116482), StringTable.GetString(116498), StringTable.GetString(116514),
            StringTable.GetString(116532), StringTable.GetString(116550), StringTable.GetString(116568), StringTable.GetString(116586), StringTable.GetString(116604), StringTable.GetString(116622), StringTable.GetString(116640), StringTable.GetString(116658), StringTable.GetString(116676), StringTable.GetString(116694),
            StringTable.GetString(116712), StringTable.GetString(116730), StringTable.GetString(116748), StringTable.GetString(116766), StringTable.GetString(116784), StringTable.GetString(116802), StringTable.GetString(116820), StringTable.GetString(116838), StringTable.GetString(116856), StringTable.GetString(116874),
            StringTable.GetString(116892), StringTable.GetString(116910), StringTable.GetString(116928), StringTable.GetString(116946), StringTable.GetString(116964), StringTable.GetString(116982), StringTable.GetString(117000), StringTable.GetString(117018), StringTable.GetString(117036), StringTable.GetString(117054),
            StringTable.GetString(117072), StringTable.GetString(117090), StringTable.GetString(117108), StringTable.GetString(117126), StringTable.GetString(117144), StringTable.GetString(117162), StringTable.GetString(117180), StringTable.GetString(117198), StringTable.GetString(117216), StringTable.GetString(117234),
            StringTable.GetString(117252), StringTable.GetString(117270), StringTable.GetString(117288), StringTable.GetString(117306), StringTable.GetString(117324), StringTable.GetString(117342), StringTable.GetString(117360), StringTable.GetString(117378), StringTable.GetString(117396), StringTable.GetString(117414),
            StringTable.GetString(117432), StringTable.GetString(117450), StringTable.GetString(117468), StringTable.GetString(117486), StringTable.GetString(117504), StringTable.GetString(117522), StringTable.GetString(117540), StringTable.GetString(117558), StringTable.GetString(117576), StringTable.GetString(117594),
            StringTable.GetString(117612), StringTable.GetString(117630), StringTable.GetString(117648), StringTable.GetString(117666), StringTable.GetString(117684), StringTable.GetString(117702), StringTable.GetString(117720), StringTable.GetString(117738), StringTable.GetString(117756), StringTable.GetString(117774),
            StringTable.GetString(117792), StringTable.GetString(117810), StringTable.GetString(117828), StringTable.GetString(117846), StringTable.GetString(117864), StringTable.GetString(117882), StringTable.GetString(117900), StringTable.GetString(117918), StringTable.GetString(117936), StringTable.GetString(117954),
            StringTable.GetString(117972), StringTable.GetString(117990), StringTable.GetString(118008), StringTable.GetString(118026), StringTable.GetString(118044), StringTable.GetString(118062), StringTable.GetString(118080), StringTable.GetString(118098), StringTable.GetString(118116),
            StringTable.GetString(118134), StringTable.GetString(118154), StringTable.GetString(118190), StringTable.GetString(118210), StringTable.GetString(118248), StringTable.GetString(118308), StringTable.GetString(118322), StringTable.GetString(118342), StringTable.GetString(118362), StringTable.GetString(118386),
            StringTable.GetString(118416), StringTable.GetString(118446), StringTable.GetString(118492), StringTable.GetString(118516), StringTable.GetString(118564), StringTable.GetString(118580), StringTable.GetString(118606), StringTable.GetString(118624), StringTable.GetString(118644), StringTable.GetString(118670),
            StringTable.GetString(118698), StringTable.GetString(118724), StringTable.GetString(118742), StringTable.GetString(118762), StringTable.GetString(118788), StringTable.GetString(118816), StringTable.GetString(118840), StringTable.GetString(118876), StringTable.GetString(118900), StringTable.GetString(118930),
            StringTable.GetString(118960), StringTable.GetString(118976), StringTable.GetString(118990), StringTable.GetString(119006), StringTable.GetString(119036), StringTable.GetString(119060), StringTable.GetString(119084), StringTable.GetString(119098), StringTable.GetString(119126), StringTable.GetString(119150)
        })
        Me.Champ_2.Location = New System.Drawing.Point(92, 76)
        Me.Champ_2.Name = StringTable.GetString(119174)
        Me.Champ_2.Size = New System.Drawing.Size(254, 29)
        Me.Champ_2.Style = MetroFramework.MetroColorStyle.Black
        Me.Champ_2.TabIndex = 99
        Me.Champ_2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Champ_2.UseSelectable = True
        '
        'LabelX49
        '
        Me.LabelX49.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Font = New System.Drawing.Font(StringTable.GetString(119192), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX49.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX49.Location = New System.Drawing.Point(10, 76)
        Me.LabelX49.Name = StringTable.GetString(119236)
        Me.LabelX49.Size = New System.Drawing.Size(76, 29)
        Me.LabelX49.TabIndex = 98
        Me.LabelX49.Text = StringTable.GetString(119256)
        '
        'Champ_1
        '
        Me.Champ_1.ItemHeight = 23
    End Sub
End Class
