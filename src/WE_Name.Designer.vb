<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WE_Name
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
        Me.IDs_List.Items.AddRange(New Object() {"2K15 Announce Table", "Signature Moves", "Versus Intro", "Finishing Moves", "Boss Room (rage) Win Pose", "Boss Moves", "Boss Room (rage) Moveset", "Boss BattleCry", "Boss Room (rage) Loss Pos", "Boss Room (rage) McM Moves", "Boss Elite Move", "Boss", "Miracle", "Damned", "Monster create a move", "Halloween Classic Edge Hooks", "America's Nightmare Hooks", "Miracle Finisher", "Damned Finisher", "Boss finisher", "Final Encounter: Finisher", "Monster Create a Move Finisher", "Faction Finisher", "Money in the Bank Win", "Boss Evolve Win Pose", "Boss Evolve Loss Pose", "Boss Evolve Intro", "Signature Moves part 2", "Wotr Win Pose", "Wotr Lose Pose", "Wotr Boon Pose", "Wotr Curse Pose", "Wotr Shoot Pose", "Wotr Champion Pose", "Wotr Enter Arena", "Wotr Taunt", "Automatton Summon Pose", "Wotr Champion Challenger Entr", "Wotr Greeting", "Wotr Denial", "Wotr Refusal", "Wotr Breakwater CUE", "M_WotR_Tele", "F_WotR_Tele", "M_WotR_Gun_BW_move", "M_WotR_Boon_BWPU_move", "M_WotR_BWFK_Move", "M_WotR_BW_Move", "M_WotR_BWPost_Move", "M_WotR_BWSO_Pose", "M_WotR_CC_Move", "F_WotR_Gun_BW_move", "F_WotR_Boon_BWPU_move", "F_WotR_BWFK_Move", "F_WotR_BW_Move", "F_WotR_BWPost_Move", "F_WotR_BWSO_Pose", "F_WotR_CC_Move", "WotR_FS_move", "2k16 Ladder Match Start", "2k16 Ladder Match Win", "2k16 Ladder Match Escape", "2k16 Cell Escape", "2k16 Ladder Match Siganture", "Cell Success", "Ladder Match Success", "Ladder Match Pulley", "Hurricane Superkick", "2k16 Extreme Rules (weapon)ex1", "2k16 Helms Deep setup", "2k16 Helms Deep pickup Sword", "2k16 Helms Deep pickup Shield", "2k16 Helms Deep pickup L Lance", "2k16 Helms Deep drop Sword", "2k16 Helms Deep drop Shield", "2k16 Helms Deep drop Lance", "2k16 Helms Deep victory", "2k16 Helms Deep loss", "2k16 Helms Deep win Sig", "2k16 Elimination Chamber", "2k16 Elimination Chamber Shrouds", "2k16 Elimination chamber (New)", "2k16 felled (Sof)", "2k16 MitB (Sof)", "2k16 Submission Match (Sof)", "2k16 itw (Sof)", "2k16 Katana Chainlock (Sof)", "2k16 TLC Sof (Sig)", "2k16 MMM Stretcher (Sof)", "2k16 HOA3 (Sof)", "2k16 Rigged Match (Sof)", "2k16 Rigged Match Taunt (Sof)", "2k16 EC (shrouds)(Sof)", "2k16 WOTR setup", "2k16 WOTR get weapon", "2k16 WOTR use weapon"})
        Me.IDs_List.Location = New System.Drawing.Point(0, 0)
        Me.IDs_List.Name = "IDs_List"
        Me.IDs_List.Size = New System.Drawing.Size(244, 29)
        Me.IDs_List.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_List.TabIndex = 1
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
        Me.IDs_Values.Items.AddRange(New Object() {"1", "10", "93", "2", "6", "3", "4", "5", "6", "7", "8", "9", "95", "0x0078", "0x0079", "0x007A", "0x0004", "0x0005", "0x0006", "0x0007", "0x003A", "0x003D", "0x003E", "0x00A1", "143", "151", "7", "8", "0x00A9", "0x00AA", "0x00AB", "0x00AC", "0x00C6", "0x00C7", "0x00C8", "0x012C", "0x012D", "0x012E", "7", "8", "100", "101", "102", "100", "101", "102", "341", "342", "343", "356", "357", "358", "2", "3", "0", "4", "3", "6", "8", "5", "3", "7", "5", "7", "8", "9", "10", "11", "12", "13", "14", "0x015E", "0x0096", "0x0097", "0x0098", "0x0099", "0x009A", "0x009B", "0x009C", "0x009D", "0x009E", "0x009F", "0x00A0", "0x00A1", "0x00A2", "0x00A3", "0x00A4", "0x00A5", "0x00A6", "0x00A7", "0x00A8", "0x00A9", "0x00AA", "0x00AB", "0x00AC", "0x00AD", "0x00AE", "0x00AF", "0x00B0", "0x00B1", "0x00B2", "0x00B3", "0x00B4", "0x00B5", "0x00B6", "0x00B7"})
        Me.IDs_Values.Location = New System.Drawing.Point(0, 0)
        Me.IDs_Values.Name = "IDs_Values"
        Me.IDs_Values.Size = New System.Drawing.Size(244, 29)
        Me.IDs_Values.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_Values.TabIndex = 2
        Me.IDs_Values.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_Values.UseSelectable = True
        Me.IDs_Values.Visible = False
        '
        'WE_Name
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.IDs_Values)
        Me.Controls.Add(Me.IDs_List)
        Me.Name = "WE_Name"
        Me.Size = New System.Drawing.Size(244, 29)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IDs_List As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_Values As MetroFramework.Controls.MetroComboBox

End Class
