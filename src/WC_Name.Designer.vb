<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WC_Name
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.IDs_List = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_Values = New MetroFramework.Controls.MetroComboBox()
        Me.SuspendLayout()
        '
        'IDs_List
        '
        Me.IDs_List.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.IDs_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IDs_List.DropDownHeight = 232
        Me.IDs_List.ForeColor = System.Drawing.Color.White
        Me.IDs_List.FormattingEnabled = True
        Me.IDs_List.IntegralHeight = False
        Me.IDs_List.ItemHeight = 23
        Me.IDs_List.Items.AddRange(New Object() {"Aaron Nelson", "Abdullah the Butcher", "Adrian Neidhart", "Ahmed Johnson", "Al Snow", "Alex Riley", "Almighty Zeus", "Andre the Giant", "Antonio Cesaro", "Apollo Crews", "Arn Anderson", "Axel", "Aziz Kassar", "Bad News Barrett", "Bam Neely", "Barry Horowitz", "Batista", "Beauty", "Big Boss Man", "Big Daddy V", "Big Show", "Bo Dallas", "Bob Holly", "Bob Holly", "Brad Hawk", "Brady Maskell", "Brandi Rhodes", "Brodus Clay", "Brodus Johnson", "Brutus Beefcake", "Bubba Ray Dudley", "Buh Buh Ray Dudley", "Canadian Jesus", "Charlie Haas", "Chavo Guerrero", "Cody Rhodes", "Cornette", "Culla Kahuna", "Daniel Bryan", "Derrick Dukes", "Devon Nicholson", "Diamond Dallas Page", "Dibiase Marcus Jr.", "Dice Pendarvis", "Dick Togo", "Dingo Warrior", "Dolph Ziggler", "Dominik Dijakovic", "Doug Basham", "Doug Basham", "Dresden Hayley", "Drew McIntyre", "Dude Love", "Earthquake", "Eddie Edwards", "El Torito", "Elias Samson", "Emma", "End", "Enzo Amore", "Fabian Bristol", "Fandango", "Fary Albert", "Father Jimmy Hart", "Flash Morgan Webster", "Goldust", "Gunther Gueglia", "Hash Jakobs", "Heavy D", "Hector Guerrero", "Hercules Ayala", "Hornswoggle", "Hunter Hearst Helmsley", "Hurricane Helms", "Iron Sheik", "Ivelisse Vega", "Jack Victory", "Jacob Novak", "James Storm", "Jamie Noble", "Jamison Jorgensen", "Jawn Henning", "Jay Reso", "Jay and Mark", "Jeff Jarrett Stripesuit", "Jerry Lawler", "Jim Duggan", "Jimmy Backlunds", "Jimmy Superfly Snuka", "Jinder Mahal", "Joe Hennig", "Johnny O", "Jovan Niles", "Kalisto", "Kane", "Kanyon", "Kareem Moss", "Kassius", "Taharka", "Ken Shamrock", "Kevin Nash", "King Kong Bundy", "King Mabel", "King Tonga", "Kofi Kingston", "Kurrgan the Iranian", "Lance Laurel", "Lars Dolph", "Leif Cassidy", "Lex Luger", "Mark Calaway", "Mark Henry", "Mark Jindrak", "Mark Lauer", "Mark Vanman", "Marty Jannetty", "Menacho", "Mercurio", "Midajah", "Mideon", "Miguel Perez", "Ministry of Darkness", "Mo", "Mr. Hughes", "Mr. Mother", "Mr. Perfect", "Mr. Wrightmare", "N. O. Way Jose", "Ninja Rick Martel", "Nova", "Nunzio", "Papa Shango", "Papa Shango", "Paul Orndorff", "Paul Wight", "Peter Gunz"})
        Me.IDs_List.Location = New System.Drawing.Point(0, 0)
        Me.IDs_List.Name = "IDs_List"
        Me.IDs_List.Size = New System.Drawing.Size(244, 29)
        Me.IDs_List.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_List.TabIndex = 2
        Me.IDs_List.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_List.UseSelectable = True
        '
        'IDs_Values
        '
        Me.IDs_Values.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.IDs_Values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IDs_Values.DropDownHeight = 232
        Me.IDs_Values.ForeColor = System.Drawing.Color.White
        Me.IDs_Values.FormattingEnabled = True
        Me.IDs_Values.IntegralHeight = False
        Me.IDs_Values.ItemHeight = 23
        Me.IDs_Values.Items.AddRange(New Object() {"pblock_34b0f8ca@13Aaronn", "pblock_a2637d22@13Abdul", "pblock_4868f94c@13Adria", "pblock_53f534dc@13Ahmed", "pblock_a51d9e4d@15Alexe", "pblock_6ef3ed60@13Alexr", "pblock_0ea773bf@13Almig", "pblock_d79e3407@13Andre", "pblock_a0c4ab33@13Antoc", "pblock_4dd7102b@13Apoll", "pblock_ec9795f0@13Arneana", "pblock_c963d333@13Axela", "pblock_f1be9bd0@13Azizk", "pblock_bd131ed9@13Badne", "pblock_5e1f0a28@13Bamne", "pblock_4523f722@12barhoro", "pblock_459618c0@13batis", "pblock_bfb0c972@13Beaut", "pblock_be2c1166@13Bigbo", "pblock_71e5a28a@13Bigdaddy", "pblock_04ebdec6@12Bigs", "pblock_483fe82f@13bodal", "pblock_2829c4ff@13hobol", "pblock_6aace3bd@13Bobhol", "pblock_690230ea@13bradha", "pblock_8656ee02@14bradma", "pblock_47fbddd6@12Bran", "pblock_6aaa0fa0@7tina", "pblock_13cfe99d@10buckbro", "pblock_13b59662@10Brut", "pblock_876b6d7c@13Bubr", "pblock_fa7b2a11@13bbrd", "pblock_7ad44233@13Cana", "pblock_15116a46@11Char", "pblock_26fa7b9d@11Ch", "pblock_32cc1c1a@13Cody", "pblock_2f7314eb@12Cor", "pblock_736a4870@13Cu", "pblock_9e2d322b@13Dani", "pblock_524e1a70@9DDa", "pblock_3c43f6fd@12Der", "pblock_50ca22fc@13Devo", "pblock_a54b2d2b@13Diam", "pblock_6ca3f32b@13Marc", "pblock_dc2b2f07@14Dic", "pblock_317a989d@13Digo", "pblock_4468cd87@13Dolp", "pblock_67e0b8b1@11dok", "pblock_a1040059@15Doug", "pblock_a1040059@15Doug", "pblock_1c822dca@14Dre", "pblock_d4e456a2@17Dre", "pblock_4b0eced0@14Duglove", "pblock_492af5e0@10qua", "pblock_5632fd13@13Eddwe", "pblock_09095650@11torr", "pblock_a74fa172@13Elia", "pblock_46af4e77@st0", "pblock_094440ba@13zo", "pblock_4a9cd54e@13Enz", "pblock_cd7d2020@13Fabian", "pblock_40d5a70b@13Fandag", "pblock_22889c7e@13Fary", "pblock_755a5bd7@12Fath", "pblock_dc301dc7@12Flash", "pblock_f7af13cd@13Goldus", "pblock_15d19c96@14Gunth", "pblock_3984d9ec@13Ha", "pblock_abdb52c5@12Hare", "pblock_e3b7a3f2@12Hec", "pblock_652d00e7@13Hercu", "pblock_325d3dff@12Horns", "pblock_a4588cf5@14Hunte", "pblock_b8bc93cb@13Hurri", "pblock_e59fb1f6@12Iron", "pblock_b71fe7a5@12Iveli", "pblock_7b683174@13Jackv", "pblock_2ce47624@14Jaco", "pblock_3f9b5a0f@13Ja", "pblock_e483461e@13Ja", "pblock_e077cf45@13Jami", "pblock_e82faae3@13Jawn", "pblock_c);", "pblock_0430c262@9bestbro", "pblock_1699b307@14Jeff", "pblock_fa039240@12Jer", "pblock_97bf5ecc@11Ji", "pblock_da7f95a1@14Jimmy", "pblock_19d03eb8@15Jimmy", "pblock_d587b5cb@13Jinderma", "pblock_a8429aa0@11Jo", "pblock_d6ef23e5@12John", "pblock_d821af75@13Jovan", "pblock_e5daf6a1@15Kali", "pblock_f0471f1c@10kan", "pblock_abf240a7@12Kan", "pblock_569db0c3@12Karee", "pblock_a58755b4@12Kassiu", "pblock_d7310bc3@12Kazar", "pblock_c61fe563@12Ke", "pblock_24fafaca@12Kevin", "pblock_1fef4e30@11Kingbon", "pblock_1fef4e3b@7mable", "pblock_1fef4e31@7lupel", "pblock_7b5c445c@12Koff", "pblock_9bd8d5b6@15Kur", "pblock_e3ac7560@14Lanclau", "pblock_5b6869be@14Larldol", "pblock_dc06cd46@13Le", "pblock_f0c39ba5@14Lexl", "pblock_c39fcad8@12Mark", "pblock_a98143e6@13Mar", "pblock_0a692eee@13Markj", "pblock_51622d50@11Mar", "pblock_a10afee6@11Marv", "pblock_5db2a888@13Mart", "pblock_d705948d@13Men", "pblock_5d415818@11Merc", "pblock_d7192846@11Midaj", "pblock_4295a26a@13Midd", "pblock_c38f476d@13Migu", "pblock_5fd0c37a@16Ministryo", "pblock_92880c43@10Mo", "pblock_a515129f@13Mrhu", "pblock_a86e8bff@25Mama", "pblock_0f859a1c@17Mrpe", "pblock_8aff6f56@16Mr", "pblock_a76e414c@18Ninja", "pblock_a76e414c@18Ninja", "pblock_4cca6fd9@8med", "pblock_f5ca66d1@10nune", "pblock_252032d6@16Papas", "pblock_252032ea@19pap", "pblock_17c02f91@14Paul", "pblock_829643e8@15Paul", ""})
        Me.IDs_Values.Location = New System.Drawing.Point(0, 0)
        Me.IDs_Values.Name = "IDs_Values"
        Me.IDs_Values.Size = New System.Drawing.Size(244, 29)
        Me.IDs_Values.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_Values.TabIndex = 3
        Me.IDs_Values.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_Values.UseSelectable = True
        Me.IDs_Values.Visible = False
        '
        'WC_Name
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.IDs_Values)
        Me.Controls.Add(Me.IDs_List)
        Me.Name = "WC_Name"
        Me.Size = New System.Drawing.Size(244, 29)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IDs_List As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_Values As MetroFramework.Controls.MetroComboBox

End Class
