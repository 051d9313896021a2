Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.MetroTabItem2 = New DevComponents.DotNetBar.Metro.MetroTabItem()
        Me.MetroShell1 = New DevComponents.DotNetBar.Metro.MetroShell()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Load_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Save_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.TabControlPanel7 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Team_Offsets = New DevExpress.XtraEditors.ListBoxControl()
        Me.TabControlPanel17 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabControlPanel26 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel27 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabControlPanel15 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabControl2 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.GroupPanel11 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.List_1 = New MetroFramework.Controls.MetroComboBox()
        Me.List_3 = New MetroFramework.Controls.MetroComboBox()
        Me.List_2 = New MetroFramework.Controls.MetroComboBox()
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Titles_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Custom_Title_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Stables_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Everyone_btn = New DevComponents.DotNetBar.ButtonX()
        Me.NPCs_btn = New DevComponents.DotNetBar.ButtonX()
        Me.DLCs_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Caws_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Divas_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Superstar_btn = New DevComponents.DotNetBar.ButtonX()
        Me.TabControl4 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel12 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Import_From = New DevComponents.DotNetBar.LabelX()
        Me.Import_From_Btn = New DevComponents.DotNetBar.ButtonX()
        Me.Import_To = New DevComponents.DotNetBar.LabelX()
        Me.Import_List = New DevExpress.XtraEditors.ListBoxControl()
        Me.Import_btn = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem12 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel9 = New DevComponents.DotNetBar.TabControlPanel()
        Me.IDs_5 = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_4 = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_3 = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_2 = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_1 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.TabItem9 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel10 = New DevComponents.DotNetBar.TabControlPanel()
        Me.IDs_10 = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_9 = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_8 = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_7 = New MetroFramework.Controls.MetroComboBox()
        Me.IDs_6 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.TabItem10 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TagSave_btn = New DevComponents.DotNetBar.ButtonX()
        Me.M_Number = New MetroFramework.Controls.MetroComboBox()
        Me.Member_5 = New MetroFramework.Controls.MetroComboBox()
        Me.Member_4 = New MetroFramework.Controls.MetroComboBox()
        Me.Member_3 = New MetroFramework.Controls.MetroComboBox()
        Me.Member_2 = New MetroFramework.Controls.MetroComboBox()
        Me.Member_1 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroComboBox1 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroComboBox2 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroComboBox3 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.Team_Name = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.TagTeam = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel8 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TitleSave_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Vacant_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Champ_Slot = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.Champ_Type = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.Champ_4 = New MetroFramework.Controls.MetroComboBox()
        Me.Champ_3 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.Champ_2 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.Champ_1 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.TitleManager = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.U_Brand = New MetroFramework.Controls.MetroComboBox()
        Me.Attire_Panel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Attire_Toggle = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Attire_List = New MetroFramework.Controls.MetroComboBox()
        Me.Height_Panel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Height_1 = New MetroFramework.Controls.MetroTrackBar()
        Me.Name_Panel_3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.C_List = New MetroFramework.Controls.MetroComboBox()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Brand = New MetroFramework.Controls.MetroComboBox()
        Me.Name_Panel_1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Name_List = New MetroFramework.Controls.MetroComboBox()
        Me.Name_Panel_2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.E_Name_List = New MetroFramework.Controls.MetroComboBox()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Weight = New MetroFramework.Controls.MetroComboBox()
        Me.Gender = New MetroFramework.Controls.MetroComboBox()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.U_Toggle = New MetroFramework.Controls.MetroComboBox()
        Me.Playable = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.H_F_Turn = New MetroFramework.Controls.MetroComboBox()
        Me.Max_255 = New DevComponents.DotNetBar.ButtonX()
        Me.Max_100 = New DevComponents.DotNetBar.ButtonX()
        Me.Abilitiy_8 = New MetroFramework.Controls.MetroComboBox()
        Me.Abilitiy_7 = New MetroFramework.Controls.MetroComboBox()
        Me.Abilitiy_6 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.Abilitiy_5 = New MetroFramework.Controls.MetroComboBox()
        Me.Stat_Val_18 = New DevComponents.DotNetBar.LabelX()
        Me.Abilitiy_4 = New MetroFramework.Controls.MetroComboBox()
        Me.Stat_Val_17 = New DevComponents.DotNetBar.LabelX()
        Me.Abilitiy_3 = New MetroFramework.Controls.MetroComboBox()
        Me.Stat_Val_14 = New DevComponents.DotNetBar.LabelX()
        Me.Abilitiy_2 = New MetroFramework.Controls.MetroComboBox()
        Me.Stat_Val_13 = New DevComponents.DotNetBar.LabelX()
        Me.Abilitiy_1 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.HP_4 = New MetroFramework.Controls.MetroTrackBar()
        Me.HP_3 = New MetroFramework.Controls.MetroTrackBar()
        Me.HP_2 = New MetroFramework.Controls.MetroTrackBar()
        Me.HP_1 = New MetroFramework.Controls.MetroTrackBar()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_14 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_13 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_12 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_11 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_10 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_9 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_8 = New MetroFramework.Controls.MetroTrackBar()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_7 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_6 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_5 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_4 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_3 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_2 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_Val_1 = New DevComponents.DotNetBar.LabelX()
        Me.Stat_7 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_6 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_5 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_4 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_3 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_2 = New MetroFramework.Controls.MetroTrackBar()
        Me.Stat_1 = New MetroFramework.Controls.MetroTrackBar()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TabItem4 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel6 = New DevComponents.DotNetBar.TabControlPanel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.TabControl5 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel()
        Me.W1 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.E4 = New MetroFramework.Controls.MetroComboBox()
        Me.E3 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.E2 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.E1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel24 = New DevComponents.DotNetBar.TabControlPanel()
        Me.W15 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W14 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W13 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W12 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W11 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W10 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W9 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W8 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W7 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W6 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W5 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W4 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W3 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.W2 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.TabItem8 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel29 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Weapons_4 = New MetroFramework.Controls.MetroComboBox()
        Me.Weapons_3 = New MetroFramework.Controls.MetroComboBox()
        Me.Weapons_2 = New MetroFramework.Controls.MetroComboBox()
        Me.Weapon_1 = New MetroFramework.Controls.MetroComboBox()
        Me.R2 = New MetroFramework.Controls.MetroComboBox()
        Me.R1 = New MetroFramework.Controls.MetroComboBox()
        Me.LabelX77 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX76 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX74 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.TabItem11 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.List_4 = New DevExpress.XtraEditors.ListBoxControl()
        Me.TabItem7 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel14 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem14 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.Btn_Text = New System.Windows.Forms.Timer(Me.components)
        Me.TabItem5 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabControl3 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel16 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem15 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel18 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem16 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel19 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem17 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel20 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem18 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel21 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem19 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel22 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem20 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel23 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem21 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel28 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem24 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel25 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem23 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel13 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem13 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.MetroShell1.SuspendLayout()
        Me.TabControlPanel7.SuspendLayout()
        CType(Me.Team_Offsets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.GroupPanel11.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        CType(Me.TabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl4.SuspendLayout()
        Me.TabControlPanel12.SuspendLayout()
        CType(Me.Import_List, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel9.SuspendLayout()
        Me.TabControlPanel10.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.TabControlPanel8.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.Attire_Panel.SuspendLayout()
        Me.Height_Panel.SuspendLayout()
        Me.Name_Panel_3.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.Name_Panel_1.SuspendLayout()
        Me.Name_Panel_2.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.TabControlPanel6.SuspendLayout()
        CType(Me.TabControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl5.SuspendLayout()
        Me.TabControlPanel5.SuspendLayout()
        Me.TabControlPanel24.SuspendLayout()
        Me.TabControlPanel29.SuspendLayout()
        CType(Me.List_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel4.SuspendLayout()
        CType(Me.TabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl3.SuspendLayout()
        Me.SuspendLayout()
        'StyleManager1
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.Black, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)))
        'MetroTabItem2
        Me.MetroTabItem2.Name = "MetroTabItem2"
        Me.MetroTabItem2.Text = "MetroTabItem2"
        'MetroShell1
        Me.MetroShell1.BackColor = System.Drawing.Color.Black
        Me.MetroShell1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroShell1.CaptionVisible = True
        Me.MetroShell1.Controls.Add(Me.Button1)
        Me.MetroShell1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroShell1.ForeColor = System.Drawing.Color.White
        Me.MetroShell1.HelpButtonText = Nothing
        Me.MetroShell1.HelpButtonVisible = False
        Me.MetroShell1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Load_btn, Me.Save_btn})
        Me.MetroShell1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.MetroShell1.Location = New System.Drawing.Point(0, 0)
        Me.MetroShell1.Name = "MetroShell1"
        Me.MetroShell1.SettingsButtonVisible = False
        Me.MetroShell1.Size = New System.Drawing.Size(1340, 714)
        Me.MetroShell1.SystemText.MaximizeRibbonText = "Maximize the Ribbon"
        Me.MetroShell1.SystemText.MinimizeRibbonText = "Minimize the Ribbon"
        Me.MetroShell1.SystemText.QatAddItemText = "Add to Toolbar"
        Me.MetroShell1.SystemText.QatCustomizeMenuLabel = "<b>Customize Toolbar</b>"
        Me.MetroShell1.SystemText.QatCustomizeText = "Customize Toolbar..."
        Me.MetroShell1.SystemText.QatDialogAddButton = "&Add >>"
        Me.MetroShell1.SystemText.QatDialogCancelButton = "Cancel"
        Me.MetroShell1.SystemText.QatDialogCaption = "Customize Toolbar"
        Me.MetroShell1.SystemText.QatDialogCategoriesLabel = "&Choose commands from:"
        Me.MetroShell1.SystemText.QatDialogOkButton = "OK"
        Me.MetroShell1.SystemText.QatDialogPlacementCheckbox = "&Place Toolbar below the Ribbon"
        Me.MetroShell1.SystemText.QatDialogRemoveButton = "<< &Remove"
        Me.MetroShell1.SystemText.QatPlaceAboveRibbonText = "Place Toolbar &above the Ribbon"
        Me.MetroShell1.SystemText.QatPlaceBelowRibbonText = "Place Toolbar &below the Ribbon"
        Me.MetroShell1.SystemText.QatRemoveItemText = "Remove from Toolbar"
        Me.MetroShell1.TabIndex = 0
        Me.MetroShell1.TabStripFont = New System.Drawing.Font("Segoe UI Symbol", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroShell1.Text = "Form1"
        'Button1
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(620, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        'Load_btn
        Me.Load_btn.Name = "Load_btn"
        Me.Load_btn.Text = "Load Game"
        'Save_btn
        Me.Save_btn.Name = "Save_btn"
        Me.Save_btn.Text = "Save Game"
        'TabControlPanel7
        Me.TabControlPanel7.Controls.Add(Me.Team_Offsets)
        Me.TabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel7.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel7.Name = "TabControlPanel7"
        Me.TabControlPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel7.Size = New System.Drawing.Size(344, 617)
        Me.TabControlPanel7.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel7.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel7.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel7.Style.GradientAngle = 90
        Me.TabControlPanel7.TabIndex = 4
        'Team_Offsets
        Me.Team_Offsets.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Team_Offsets.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Team_Offsets.Appearance.ForeColor = System.Drawing.Color.White
        Me.Team_Offsets.Appearance.Options.UseBackColor = True
        Me.Team_Offsets.Appearance.Options.UseFont = True
        Me.Team_Offsets.Appearance.Options.UseForeColor = True
        Me.Team_Offsets.Items.AddRange(New Object() {"Legends: ", "1.) Jim 'The Anvil' Neidhart - 554038072", "2.) Mr. Fuji - 554038112", "3.) Mr. Wonderful Paul Orndorff - 554038152", "4.) Andre The Giant - 554038232", "5.) Sgt. Slaughter - 554038272", "6.) Butch Reed - 554038352", "7.) Hulk Hogan - 554038432", "8.) Ricky The Dragon Steamboat - 554038672", "9.) Ultimate Warrior - 554038752", "10.) Undertaker - 554038792", "11.) Kane - 554038912", "12.) Sting - 554039032", "13.) Yokozuna - 554039072", "14.) Bret The Hitman Hart - 554039312", "15.) Lex Luger - 554039392", "16.) Bam Bam Bigelow - 554039512", "17.) D-Lo Brown - 554039672", "18.) Shawn Michaels - 554039712", " 19. ) Kevin Nash - 554039872", "20.) Roddy S. Piper - 554040432", "21.) Razor Ramon Scott Hall - 554040512", "22. ) Stone Cold Steve Austin - 554040912", "23.) Brian Pillman - 554040952", "24.) Taker - 554041032", "25.) Taker - 554041192", "26.) The Rock - 554041472", "27.) Mankind Mick Foley - 554041552", "28.) Rob Van Dam - 554041592", "29.) Kane - 554041872", "30.) Mr. Perfect Curtis Hennings - 554041912", "31.) Goldberg - 554042072", "32.) Big Show - 554042152", "33.) Eddie Guerrero - 554042192", "34.) Chris Jericho - 554042232", "35.) Chris Benoit - 554042392", "36.) Batista - 554042512", "37.) John Cena - 554042832", "38.) Bray Wyatt - 554042912", "39.) Rey Mysterio - 554043312", "40.) Edge - 554043464", "41.) Kofi Kingston - 554043864", "42.) Sheamus - 554044224", "Current Roster: ", "O.) Selected Superstar - 554068192", "1. Last Superstar Profile talked to - 554391740 | 554391744 [2 byte type]", "2. Selected Superstar Type/Name From Offset 554068192", "3. b1r4 - 554068197", "4. b1r5 - 554068198", "5. b1r6 - 554068199", "6. b1r7 - 554068200", "7. b1r8 - 554068201", "8. c1r14 - 554068252", "9. c1r15 - 554068253", "10. c1bf - Bio/Faction is off +4 from the previous value but the bio and faction itself starts close to the shoe color values.", "11.) c1bf0 - 554068258", "12. c1bf1 - 554068259", "13. c1bf2 - 554068260", "14. c1bf3 - 554068261", "15. c1bf4 - 554068262", "16. c1bf5 - 554068263", "17. c1bf6 - 554068264", "c1 - * above is the last 3 pages of the PS_1 section.", "18. # GOAP Bio and Faction Stuff - FULL | OFFSET | NAME (deco doesnt start until r15 | 554068194 - 554068197 | bio00        | 554068198 | faction      ", "19. Top Shoe Color - 554068199 | 0 black, 1 white, 2 red", "20. Bottom Shoe Color - 554068200 | 0 black, 1 white, 2 red", "21. Boots Color - 554068201 | 0 black, 1 white, 2 red", "22. Top Shoe Color - 554068202 | 0 black, 1 white, 2 red ??? BELT ?", "23. Lance Storm's Base Points - Top Dog / Short Sword - 554391108", "c2r14 - 554068204", "c2r15 - 554068205", "24. Hand Style - 554068214 | Standard Deviation Limits - 0% to 200%, so 0 - 40", "25.) Hand Style # Deviation Devider Value = ((Rounded Deviation %) / 5)"})
        Me.Team_Offsets.Location = New System.Drawing.Point(7, 22)
        Me.Team_Offsets.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Team_Offsets.LookAndFeel.SkinName = "McSkin"
        Me.Team_Offsets.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Team_Offsets.Name = "Team_Offsets"
        Me.Team_Offsets.Size = New System.Drawing.Size(333, 241)
        Me.Team_Offsets.TabIndex = 5
        Me.Team_Offsets.Visible = False
        'TabControlPanel17
        Me.TabControlPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel17.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel17.Name = "TabControlPanel17"
        Me.TabControlPanel17.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel17.Size = New System.Drawing.Size(873, 594)
        Me.TabControlPanel17.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel17.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel17.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel17.Style.GradientAngle = 90
        Me.TabControlPanel17.TabIndex = 2
        'TabControlPanel26
        Me.TabControlPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel26.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel26.Name = "TabControlPanel26"
        Me.TabControlPanel26.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel26.Size = New System.Drawing.Size(872, 263)
        Me.TabControlPanel26.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel26.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel26.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel26.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel26.Style.GradientAngle = 90
        Me.TabControlPanel26.TabIndex = 4
        'TabItem1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "Stats/Appeal"
        'TabControlPanel27
        Me.TabControlPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel27.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel27.Name = "TabControlPanel27"
        Me.TabControlPanel27.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel27.Size = New System.Drawing.Size(872, 268)
        Me.TabControlPanel27.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel27.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel27.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel27.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel27.Style.GradientAngle = 90
        Me.TabControlPanel27.TabIndex = 2
        'TabControlPanel15
        Me.TabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel15.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel15.Name = "TabControlPanel15"
        Me.TabControlPanel15.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel15.Size = New System.Drawing.Size(1237, 335)
        Me.TabControlPanel15.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel15.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel15.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel15.Style.GradientAngle = 90
        Me.TabControlPanel15.TabIndex = 2
        'TabControl1
        Me.TabControl1.BackColor = System.Drawing.Color.Black
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.ForeColor = System.Drawing.Color.White
        Me.TabControl1.Location = New System.Drawing.Point(6, 54)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1334, 648)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.Metro
        Me.TabControl1.TabIndex = 3
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem3)
        Me.TabControl1.Text = "Profiles"
        'TabControlPanel2
        Me.TabControlPanel2.Controls.Add(Me.TabControl2)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(1334, 621)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TabItem3
        'TabControl2
        Me.TabControl2.BackColor = System.Drawing.Color.Black
        Me.TabControl2.CanReorderTabs = True
        Me.TabControl2.Controls.Add(Me.TabControlPanel3)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
        InitializeComponentPart20()
        InitializeComponentPart21()
        InitializeComponentPart22()
        InitializeComponentPart23()
        InitializeComponentPart24()
        InitializeComponentPart25()
    End Sub

End Class
