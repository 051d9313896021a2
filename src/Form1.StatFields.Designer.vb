Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Stat_Val_18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents HP_4 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents HP_3 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents HP_2 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents HP_1 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_14 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_13 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_12 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_11 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_10 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_9 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents Stat_8 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_Val_1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Stat_7 As MetroFramework.Controls.MetroTrackBar
End Class
