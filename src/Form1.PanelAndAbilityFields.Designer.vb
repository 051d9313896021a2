Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Stat_6 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_5 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_4 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_3 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_2 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Max_255 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Max_100 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TabControl4 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel9 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem9 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel10 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem10 As DevComponents.DotNetBar.TabItem
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Attire_Panel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Height_Panel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Name_Panel_3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Name_Panel_1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Name_Panel_2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Abilitiy_8 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Abilitiy_7 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Abilitiy_6 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Abilitiy_5 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Abilitiy_4 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Abilitiy_3 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Abilitiy_2 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Abilitiy_1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Name_List As MetroFramework.Controls.MetroComboBox


End Class
