Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControlPanel14 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents H_F_Turn As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Import_List As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents Everyone_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Btn_Text As System.Windows.Forms.Timer
    Friend WithEvents Import_To As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabControlPanel6 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem7 As DevComponents.DotNetBar.TabItem
    Friend WithEvents U_Toggle As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Playable As MetroFramework.Controls.MetroComboBox
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Attire_Toggle As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Attire_List As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Import_From_Btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Import_From As DevComponents.DotNetBar.LabelX
    Friend WithEvents IDs_10 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_9 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_8 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_7 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_6 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents M_Number As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Member_5 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Member_4 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Member_3 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Member_2 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Member_1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Team_Name As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stables_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents List_2 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Titles_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TagSave_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Champ_Type As MetroFramework.Controls.MetroComboBox
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
End Class
