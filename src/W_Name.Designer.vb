<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class W_Name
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
        Me.IDs_List.Items.AddRange(New Object() {"", "[AAE] Dean Ambrose (Past)", "[ABS] The Fiend", "[ACE] Zack Ryder", "[AJL] AJ Lee", "[AJS] AJ Styles", "[ALB] Primo", "[ALS] Alberto Del Rio", "[ALW] Mick Foley (Past)", "[AMA] Akam", "[AND] Andre the Giant", "[ANG] Diamond Dallas Page", "[ANL] Animal", "[ANR] Animal", "[AOI] Aoife O'Neil", "[APS] Apollo Crews", "[ARN] Arn Anderson", "[ARO] Arkangel", "[ASM] Aiden English", "[ASU] Asuka", "[AXL] Axel", "[AZM] Award", "[BAR] Big Bossman (Past)", "[BAS] Bo Dallas", "[BAT] Batista (Past)", "[BEC] Bad News Brown", "[BET] Beth Phoenix", "[BIG] Viscera (Past)", "[BOB] Bob Backlund", "[BOR] The Warrior", "[BOY] Rocky Johnson", "[BRD] Finn Bálor", "[BRK] Braccio", "[BRO] Brodus Clay", "[BRU] Jeff Hardy (Past)", "[BRZ] Bronson Reed", "[BSH] Bushwhacker Luke", "[BSL] Billy Silverman", "[BUG] Buggsy", "[BUS] Bushwhacker Butch", "[CAL] Antonio Cesaro", "[CAN] Carlito", "[CAR] Ilja Dragunov", "[CAT] Cass Turner", "[CBT] Ciampa", "[CDL] Candice Michelle", "[CES] Cesaro", "[CFA] Chris Adams (Past)", "[CHU] Chuck Palumbo", "[CHY] Calisto", "[CLL] Charlie Sutton", "[CLM] Colin Cassady", "[CLU] Nikki Bella", "[CMA] Candido", "[CME] Carmella", "[CMN] Christian", "[COD] Corey Graves", "[COR] Cornelius", "[COS] Cody Rhodes", "[CRL] Carlos Amezcua", "[CRS] Curt Hawkins", "[DAG] Daniel Bryan", "[DAN] Dan Rose", "[DAT] Darren Young", "[DBS] D-Lo Brown", "[DBY] D'Bry", "[DEA] Dean Ambrose", "[DEC] Mr. Perfect", "[DES] Tyson Kidd", "[DIX] Scott Dixon", "[DOM] Dominik Dijakovic", "[DRM] The Great Khali", "[DRW] Daryl Rotten", "[DUG] Dolph Ziggler", "[DYK] Damien Dyke", "[DYL] Damien Dyke", "[DYS] Damien Sandow", "[EBJ] Jey Uso", "[EBR] Kalisto", "[EBU] Jimmy Uso", "[ECK] Kenny Omega", "[ECW] CM Punk (Past)", "[EGO] George T. Baldwin", "[ELL] Mister Elliott", "[ENZ] Enzo Amore (Past)", "[EVO] Tye Dillinger", "[EVY] Eva Marie", "[FAN] Fandango", "[FLR] Fandango? V 1", "[FON] Owen Hart", "[FOR] Funaki", "[FOX] Fox", "[FOY] Foley Young", "[FRE] Mick Foley (Past?)", "[FRW] Fandango (Variation)", "[GBL] Gabriel Tenma", "[GDN] Malakai Black", "[GDS] Goldust", "[GIL] Perro de Gilbert", "[GLA] Gallus", "[GON] Gorilla Monsoon", "[GON\F] Kimura", "[GRD] Great Balls of Fire", "[GRY] Doink", "[GUN] Killer Bee", "[GUR] Garrison Cade", "[GUS] Golden Boy Rodriguez", "[GZL] Gail Kim", "[HBK] Shawn Michaels (?)", "[HDD] Hurricane Helms", "[HDS] Heath Slater", "[HHH] Triple H", "[HIT] Hideo Itami", "[HOG] Hawk Warrior", "[HOK] Hurricane Rodriguez", "[HOR] Hornswoggle", "[HTD] Honky Tonk Man", "[HYG] Boss 'n' Hug", "[ITG] Goldust", "[IWR] Shawn Michaels", "[JAD] Jamie Dillinger", "[JAY] Jay Uso (Past)", "[JBL] John Cena (Past)", "[JEF] Jeff Hardy", "[JEK] Jeff Hardy (Past)", "[JER] Jerry Lawler", "[JEY] Jimmy Uso", "[JFY] Jey Uso", "[JIN] Jinder Mahal", "[JK] Jillian Kelly", "[JKA] The Miracle Man", "[JOH] John Cena", "[JON] Jonathan Wyatt", "[JPR] Jon Uso", "[JWL] Jerry Lawler"})
        Me.IDs_List.Location = New System.Drawing.Point(0, 0)
        Me.IDs_List.Name = "IDs_List"
        Me.IDs_List.Size = New System.Drawing.Size(244, 29)
        Me.IDs_List.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_List.TabIndex = 0
        Me.IDs_List.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_List.UseSelectable = True
        '
        'IDs_Values
        '
        Me.IDs_Values.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.IDs_Values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IDs_Values.ForeColor = System.Drawing.Color.White
        Me.IDs_Values.FormattingEnabled = True
        Me.IDs_Values.ItemHeight = 23
        Me.IDs_Values.Items.AddRange(New Object() {"", "W_CR01_02_ZZ00_00", "W_CR01_07_ZZ00_00", "W_FL01_01_ZZ00_00", "W_CR01_08_ZZ00_00", "W_CR01_05_ZZ00_00", "W_CR01_10_ZZ00_00", "W_CR01_04_ZZ00_00", "W_CR02_07_ZZ00_00", "W_CR03_03_ZZ00_00", "W_CR01_09_ZZ00_00", "W_CR01_03_ZZ00_00", "W_CR03_09_ZZ00_00", "W_CR03_07_ZZ00_00", "W_CR01_01_ZZ00_00", "W_CR02_03_ZZ00_00", "W_CR02_04_ZZ00_00", "W_CR02_01_ZZ00_00", "W_CR01_06_ZZ00_00", "W_CR02_09", "W_CR02_05", "W_CR01_03", "W_CR02_09", "W_CR02_02_ZZ00_00", "W_CR01_09", "W_CR02_06", "W_CR03_08_ZZ00_00", "W_CR03_01", "W_FL01_03", "W_FL01_01", "W_FL02_01_ZZ00_00", "W_CR02_09", "W_CR02_08", "W_FL01_02_ZZ00_00", "W_CR03_09", "W_CR03_05", "W_CR03_04", "W_FL02_07_ZZ00_00", "W_CR03_06", "W_CR02_09", "W_CR02_09", "W_CR01_04", "W_FL02_04", "W_FL02_09_ZZ00_00", "W_FL03_01_ZZ00_00", "W_CR03_09", "W_FL02_01", "W_FL01_04_ZZ00_00", "W_FL01_06_ZZ00_00", "W_CR02_05", "W_CR02_02", "W_CR02_09", "W_FL04_19_ZZ00_00", "W_FL02_02_ZZ00_00", "W_FL03_05_ZZ00_00", "W_FL05_01_ZZ00_00", "W_FL01_03", "W_FL01_09", "W_FL01_07_ZZ00_00", "W_CR01_06", "W_FL01_01", "W_CR02_09", "W_CR03_03_ZZ00_00_BONUS_DLC", "W_FL02_06_ZZ00_00", "W_FL04_15_ZZ00_00", "W_FL01_05_ZZ00_00", "W_FL02_03", "W_FL02_05", "W_FL02_08", "W_FL03_09_ZZ00_00", "W_FL01_09", "W_FL02_07", "W_FL02_08_ZZ00_00", "W_FL02_01", "W_FL03_03_ZZ00_00", "W_FL04_18", "W_FL04_12_ZZ00_00", "W_FL01_19_ZZ00_00", "W_FL04_13_ZZ00_00", "W_FL04_17_ZZ00_00", "W_FL03_13_ZZ00_00", "W_CR02_06", "W_FL01_08", "W_FL02_02", "W_CR03_02_ZZ00_00_BONUS_DLC", "W_FL04_08_ZZ00_00", "W_FL04_11_ZZ00_00", "W_CR02_09", "W_FL04_14_ZZ00_00", "W_FL06_01", "W_FL04_07_ZZ00_00_BONUS_DLC", "W_FL04_10_ZZ00_00", "W_FL04_09", "W_FL04_03_ZZ00_00", "W_FL03_12_ZZ00_00", "W_FL03_11_ZZ00_00", "W_FL02_05_ZZ00_00", "W_FL02_03", "W_FL01_02", "W_FL01_03", "W_FL02_02", "W_CR03_09", "W_CR03_02", "W_FL02_05_ZZ00_00_BONUS_DLC", "W_CR02_09", "W_FL04_02_ZZ00_00", "W_FL03_02_ZZ00_00", "W_FL01_04", "W_FL01_07", "W_FL01_08", "W_CR02_03", "W_FL02_10", "W_FL01_10_ZZ00_00", "W_FL04_22_ZZ00_00", "W_CR02_04", "W_CR01_08", "W_FL03_07_ZZ00_00", "W_CR03_03", "W_FL04_04_ZZ00_00_BONUS_DLC", "W_FL01_01b", "W_FL01_02b", "W_CR02_02", "W_CR01_07", "W_CR02_04", "W_CR01_10", "W_FL02_05_ZZ00_00", "W_FL04_17_ZZ00_00", "W_FL01_06", "W_FL06_01", "W_FL03_04_ZZ00_00_BONUS_DLC", "W_CR01_01", "W_CR01_02", "W_CR01_08", "W_CR01_05", "W_CR03_01"})
        Me.IDs_Values.Location = New System.Drawing.Point(0, 0)
        Me.IDs_Values.Name = "IDs_Values"
        Me.IDs_Values.Size = New System.Drawing.Size(244, 29)
        Me.IDs_Values.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_Values.TabIndex = 1
        Me.IDs_Values.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_Values.UseSelectable = True
        Me.IDs_Values.Visible = False
        '
        'W_Name
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.IDs_Values)
        Me.Controls.Add(Me.IDs_List)
        Me.Name = "W_Name"
        Me.Size = New System.Drawing.Size(244, 29)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IDs_List As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_Values As MetroFramework.Controls.MetroComboBox
End Class
