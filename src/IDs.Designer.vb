<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IDs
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
        Me.IDs_List.Items.AddRange(New Object() {"Timed Out (10)", "Out of Dressing Room (20)", "Out of Ring (30)", "OSS (40)", "Pin Possible (45)", "1 Kick Out", "2 Kick Out", "10 Count Possible (50)", "3 Kick Out", "Time Limit (60)", "Interference (70)", "Rest Holds", "Resume Match", "Referee Stop (80)", "Double Clothesline (84)", "Ref Bump (85)", "Sunset Flip (86)", "Reversal (90)", "Hold Finish (100)", "Rope Break (110)", "Pin Denied (120)", "Tag Blocked (123)", "Tag Missed / Injured (125)", "Grounded Running (130)", "Five Finger Death Punch (160)", "Eyepoke Reversal (170)", "AA Reversal (175)", "Reversal Reversal (180)", "Stiff Punch (190)", "Running In / Counter (200)", "Stiff Kick (220)", "Reversal (230)", "Running In / Counter (240)", "Immediate Reversal (250)", "Reversal Recovery (260)", "OSS (1st Reversal In Event) (240)", "COS (1st Reversal In Event) (250)", "OSS (260)", "COS (270)", "OSS (3rd Reversal In Recovery) (280)", "COS (3rd Reversal In Recovery) (290)", "Elevated Sloping Finisher (300)", "Running Rope Only (320)", "Irish Whip (Rope & Immediate Reversal) (330)", "Reversal (340)", "OSS (Castout Counter) (345)", "COS (347)", "Out of Ring Running 2222 (350)", "OSS (2nd Reversal In Recovery) (360)", "COS (2nd Reversal In Recovery) (365)", "Shoulder Break (370)", "Turning Around (400)", "Switching Places (401)", "Grapple Cover (410)", "Switch In / Counter (Various Out Comes) (420)", "Switch Reversal (1/3 max) (430)", "Switch Reversal (2/3 max) (440)", "Switch Reversal Locks Out (Locks Max), Sends you Back (445)", "Switch Interrupt (470)", "Special Move (1/3 max) (480)", "Special Move (2/3 max) (490)", "Special Move Locks Out (Locks Max), Sends you Back (495)", "AA COS (500)", "AA Reversal (recover) (502)", "Irish Whip (504)", "Reversal in Modified Irish Whip (507)", "AA Reversal (recover) (511)", "Clean and Dirty Reversals (516)", "1st Reversal in Exchange (527)", "2nd Reversal in Exchange (530)", "3rd Reversal in Exchange (533)", "OSS (522)", "Flash Pin (537)", "OSS (1st Reversal In Modified Run) (539)", "COS (1st Reversal In Modified Run) (543)", "OSS (2nd Reversal In Modified Run) (549)", "COS (2nd Reversal In Modified Run) (552)", "Kick by Mannequin (600)", "Punch by Mannequin (601)", "Resume Match Fall Count Disabled (605)", "Resume Match Fall Count Disabled (606)", "Weapon Reset (607)", "Post Event Fall Count Disabled (610)", "(Hidden 1) Auto Reversed Beginning (640)", "(Hidden 2) Auto Locked Out Beginning (645)", "(Hidden 3) Auto Reversed up Corner (650)", "(Hidden 4) Auto Reversed from Pin (655)", "(Hidden 5) Auto Reversed from Finish (665)", "Pin Attempt in Foreign Corner (670)", "Pin Attempt in Same Corner (671)", "Pin Attempt Rope Break (672)", "Corner to Opponent (Starting Player Entering) (700)", "Corner to Opponent (Not Starting Player Entering) (701)", "Match Started (Cage) (710)", "Single Becky Lynch Challenge (Bra & Pants) (715)", "Single Becky Lynch Challenge (Getting Real Bad) (716)", "Single Becky Lynch Challenge (Rather Be A Man) (717)", "Single Becky Lynch Challenge (Anyway A Man Is Better) (718)", "Single Becky Lynch Challenge (Certainly Not She-Woman) (719)", "Single Becky Lynch Challenge (Orange Justice) (720)", "Single Becky Lynch Challenge (Dad Strength) (721)", "Single Becky Lynch Challenge (If You Think I Can) (722)", "Single Becky Lynch Challenge (Know That A Woman) (723)", "Single Becky Lynch Challenge (Violence Is The Answer) (724)", "Swing In (Electric Chair) (7501)", "Swing Swing (Electric Chair) (7502)", "Swing Reversal (Electric Chair) (7503)", "Cage Break (1000)", "Attacking Breaking Through (1010)", "Attacking Breaking Through (1011)", "Attacking Breaking Through (1020)", "Attacking Breaking Through (1021)", "Defending In (1001)", "Attacking Breaking Through (1013)", "Attacking Breaking Through (1022)", "Defending In (1002)", "Thrown In Animated (1008)", "Thrown In Animated (1009)", "Cage Change Position (1005)", "Resume From Cage Break (1004)", "Defending Against Jump (1006)", "Attacking Against Jump (1031)", "Attacking Hitting Cage (1030)", "Defending Against Hitting Cage (1032)", "Defending Against Hitting Ropes (1007)", "Attacking Climbing (1060)", "Defending Against Climbing (1061)", "Thrown In (Animated) (1062)", "Defending Against Pin (1070)", "Attacking With Ladder (1080)", "Ladder OSS Punt (1081)", "Ladder Kicked Away (1082)", "Ladder Blocking Position (1083)", "Ladder Slide (1084)", "Defending Against Ladder Attack (1086)", "Ladder Advance Step (1085)", "Ladder Box Fall (1087)", "Mahistral K.O. Ladder Strike (Sundown Flip) (1088)", "Attacking with Chair (1090)", "Chair Blocking Attack(1091)", "Chair Kicked Away (1092)", "Chair Blocking Position (1093)", "Aerial Chair Attack (1094)", "Defending Against Chair Kick (1096)", "Chair Advance Step (1095)", "Chair Advance Step (1095)", "Opponents Fall Into Cage As If Pushed (1098)", "Defending Against Door Kick (1100)", "Defending Against Door Kick In Front of Door (1101)", "Defending Against Door Kick In Front of Door With Help (1102)", "Defending Against Door Kick Without Help (1103)", "Defending Against Door Punch In Front of Door (1104)", "Defending Against Door Punch Without Help (1105)", "Defending Against Door Punch With Help (1106)", "Resuming Standing On Cage Close To Cage", "Back Turned Away From Opponent While Leaning On Cage", "Facing Opponent While Leaning On Cage (1107)", "Proceed From Defending Against Door Kick In Front Of Door (1108)", "Needs To Be Done Before Any Resume Animation Can Be Run (2222/2223)", "Endex Post Touch", "Exiting Cage", "Cage Fall Into Ring", "Falling Into Ring After Thrown In OOR", "Breaking Through Cage with Param 1009", "Bump Recovery", "Locked Hold in Foreign Corner", "Locked Hold in Close Corner", "Specific to Force Kick out When Irish Whipping to Cage", "Chair Reset", "Chair Standing Resume with Help", "Chair Standing Resume without Help", "Both Players in the Ring with Chairs", "Opponent in Ring with Chair/Player has no Chair/Opponent no challenge", "(700+ require High Noon Belt)- Player In Ring with Chair/Opponent No Chair/Opponent no Challenge/Player no Chair", "Both Players in Ring There is a Chair and Table In the Ring", "Table set up neither player in ring", "Table set up one player in ring", "Both players in ring with a set table", "Both player in the ring neither player has a chair or table, no chair or table is in the ring", "Both player in the ring neither player has a chair or table, no chair or table is in the ring", "Both player in the ring neither player has a chair or table, no chair or table is in the ring", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d1", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d2", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d3", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d4", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d5", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d6", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d7", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d8", "Leaning Over Barrier Slide into Ring (Foreign Corner) 0x00000002d9", "Special Moves Info Intro", "Cage Slam", "Locking Out One Player in Corner with Tag", "No Tag Available", "Table in Foreign Corner", "Fell off Apron", "Tag from Turn Buddy", "A.R. Special (Air Raid Crash)", "Apron Kick", "Tune Up Superstar Selection Screen - Opponent", "Tune Up Superstar Selection Screen - Player", "Weapons Kick Out", "Darren Young's Weapon Kick Out", "Demon King Ascends Dream Match", "Chair Count Up", "Starting EndEx Under the Mat (No Count)", "Present EndEx Under the Mat (No Count)", "Referee is Knocked Down by Opponent", "Referee is Knocked Down by Player", "Referee is Already Down When Match Begins", "Locked Hold in Both Corners", "Locked Hold in Both Corners Miss Reaction", "Doomsday Guillotine"})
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
        Me.IDs_Values.Items.AddRange(New Object() {"10", "20", "30", "40", "45", "46", "47", "50", "53", "60", "70", "77", "", "80", "84", "85", "86", "90", "100", "110", "120", "123", "125", "130", "160", "170", "175", "180", "190", "200", "220", "230", "240", "250", "260", "240", "250", "260", "270", "280", "290", "300", "320", "330", "340", "345", "347", "350", "360", "365", "370", "400", "401", "410", "420", "430", "440", "445", "470", "480", "490", "495", "500", "502", "504", "507", "511", "516", "527", "530", "533", "522", "537", "539", "543", "549", "552", "600", "601", "605", "606", "607", "610", "640", "645", "650", "655", "665", "670", "671", "672", "700", "701", "710", "715", "716", "717", "718", "719", "720", "721", "722", "723", "724", "7501", "7502", "7503", "1000", "1010", "1011", "1020", "1021", "1001", "1013", "1022", "1002", "1008", "1009", "1005", "1004", "1006", "1031", "1030", "1032", "1007", "1060", "1061", "1062", "1070", "1080", "1081", "1082", "1083", "1084", "1086", "1085", "1087", "1088", "1090", "1091", "1092", "1093", "1094", "1096", "1095", "1095", "1098", "1100", "1101", "1102", "1103", "1104", "1105", "1106", "", "", "1107", "1108", "1109", "1110", "1120", "1130", "1140", "1150", "1160", "1170", "1180", "1190", "1200", "1210", "1220", "1230", "1240", "1250", "1260", "1261", "1262", "1263", "1264", "1265", "1266", "1267", "1268", "1301", "1302", "1303", "1304", "1305", "1306", "1307", "1308", "1309", "1500", "1501", "1502", "1503", "1504", "1505", "1506", "1507", "1508", "1509", "1510", "1520", "1530", "1540", "1550", "1560", "1570", "1580", "1590", "1600", "1610", "1620", "1630", "1640", "1650", "1660", "1670", "1680", "1690", "5001", "5002", "5003", "5004", "5005", "5006", "5007", "5008", "5009"})
        Me.IDs_Values.Location = New System.Drawing.Point(0, 0)
        Me.IDs_Values.Name = "IDs_Values"
        Me.IDs_Values.Size = New System.Drawing.Size(244, 29)
        Me.IDs_Values.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_Values.TabIndex = 3
        Me.IDs_Values.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_Values.UseSelectable = True
        Me.IDs_Values.Visible = False
        '
        'Event_IDs
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.IDs_List)
        Me.Controls.Add(Me.IDs_Values)
        Me.Name = "Event_IDs"
        Me.Size = New System.Drawing.Size(244, 29)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IDs_List As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_Values As MetroFramework.Controls.MetroComboBox
End Class
