Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents U_Brand As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Brand As MetroFramework.Controls.MetroComboBox
    Friend WithEvents C_List As MetroFramework.Controls.MetroComboBox
    Friend WithEvents E_Name_List As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Weight As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Gender As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Height_1 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents List_1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents NPCs_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DLCs_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Caws_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Divas_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Superstar_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel11 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents IDs_5 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_4 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_3 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_2 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TagTeam As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel8 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TitleManager As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel12 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem12 As DevComponents.DotNetBar.TabItem
    Friend WithEvents Import_btn As DevComponents.DotNetBar.ButtonX
End Class
