Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Me.Abilitiy_2.Items.AddRange(New Object() {"----------------------------------------", "95.1", "503 - Associate", "VLCN Kickout", "Overdrive", "Technician", "Back Number 1", "Back Number 2", "Military Man", "Chair Stacker", "Steep Ramp Splash", "Stare Down-", "Sunset Flip", "Come And Get Me", "Broton Wall", "Super Vertical Suplex", "Pin Roll", "Tilt-a-whirl Back Breaker", "Sharpshooter", "Rock Bottom", "Impaler DDT", "DDT", "Chaos Theory", "Pedigree", "A-Town Down", "Inverted Flip Powerbomb", "T-Bone", "Glam Slam", "Chokeslam", "Sister Abigail", "Flair Flip", "Reverse Ultra Arabian Press", "Ultimate Moonsault", "Avalanche Gorilla Press", "Aided Superplex", "Avalanche Frankensteiner", "Irish Whip - Arm Run Corner", "Running Vertical Suplex", "Falling Uppercut", "Front-Facing Chopblock", "Running Shoulder To Midsection", "Corner Charge Punch", "Corner Running Boot", "Headlock Takedown And Stomp", "Running Drop Kick", "Double Jump Dropkick", "Double Jump Axe Kick", "Back-Facing Chopblock", "Cross Body", "Russian Leg Sweep", "Power Thrust", "Reverse Rolling Elbow", "Standing Moonsault", "S.O.S.", "Guillotine Choke", "Split Legged Moonsault", "Rolling Sitout Scoop Slam", "Spear", "Enziguri", "Fisherman's Suplex", "Monkey Flip", "Seated Foot Pin", "Back Suplex", "Reverse Chin Lock", "Jawbreaker", "Top Rope Fisherman's Suplex", "Rolling Sitout Slam", "Running Chop", "Overhead Belly To Belly Suplex", "Double Jump Headscissors Takedown", "Sitout Frankensteiner", "Military Press", "Aided Samoan Drop", "Rolling Neckbreaker Legdrop", "Turnbuckle Kick", "Seated Sit Up Crotch Punch", "Back Drop", "Headscissors Takedown And Stomp", "Running Uppercut", "Raft Stretch", "Mat Arm Bar Holding Knee Kicks", "Uppercutting Sitout Scoop Slam", "Leg Kicks - While Prone", "Standing Sitout Powerbomb", "Mat Wall Lift And Elbow Stomp", "Back Breaker", "Sitting Neck Crank - Front", "Calf Crusher Single - Right", "Shoulder Bar Fallaway Slam", "Leaping Ddt", "Running Bulldog", "Slingshot Shoulder", "Rolling Knee Lift", "Knee Lift", "Double Under-Hook Drop", "Standing Russian Legsweep", "Top-Rope Shoulder", "Normal Slam", "Top-Rope Diving Shoulder", "Roll Up - Side Facing (Counter)", "Belly To Belly Slam", "Running Dive Roll", "Running Dive Roll", "Side Wheelbarrow Headscissor Flip", "Front Face Lock", "Backslide", "Front Face Rope Walk Breaker", "Atomic Drop", "Standing Backbreaker Stomp", "Toe Hold Spin", "Flying arm trap armbar takedown", "Bicycle Kick", "Running Sit-Down Suplex", "Superplex", "Diving Headbutt (springboard)", "Straight Legdrop", "Big Elbow Off Apron", "Knee Trust", "Camel Clutch Slam Drop", "Diving Clothesline", "Double Leg Crush Powerslam", "Cross Body Block Off Apron", "Spear", "Spinning Reverse Neckbreaker", "Spinning Roundhouse Kick Powerslam", "Diving Asai Drop Kick", "Cradle Necklock Protected Falling Flatliner", "Cradle Necklock Protected Running Clothesline", "Sunset Flip - Into Oklahoma Roll", "Swinging Front Facing Inverted Atomic Drop", "Body Press", "Jumping Leg Lariat", "Corner Tilt a Whirl Backbreaker", "Low Blow And Superplex", "Side Corner Clothesline", "Running Hammerthrow", "Running Hammerthrow", "Sitting Corner Neck Crank - Rear", "Turnbuckle Diving Knee", "Knee Charge", "Lou Thesz Press", "Running Knee Takedown", "Knee Crush Standing The Gerbil", "Double Knee Drop", "Corner Boot To Face", "Snap Suplex - Landed Prone", "Reverse DDT With Double Under-Hook", "KO Punch", "Stunner", "Corner Avalanche Neck Breaker Front", "Running Clothesline", "Leap Frog", "Running Power Slam", "Running Drop Toe Hold", "Top Rope Splash", "Cujo's Kick To The Corner", "Springboard Backbreaker", "Draping DDT", "Seated Waistlock DDT", "Double Jump Dropkick Off Apron", "Double Foot Stomp - Corner Blocked", "Leaping Clothesline", "Getting Throat Kicked Off Top Rope", "Leap Frog", "Low Blow And Ddt", "Snap Hurricanrana - While Charging Opp Toward Put", "Pump Handle Slam - Double Under-Hook", "Stabbing Lariat - Prone", "Hip Throw", "Corner Monkey Flip", "Reverse Statue Of Liberty Front-Facing Straight J", "Snap DDT", "Rolling Mounted Headlock", "Front-Facing Double Ax-Handle", "Corner Running Leg Boot", "Pescado", "Rear Spinning Wheel-Barrel Kick", "Scoop Powerslam", "Getting Thrown Off Ropes - Face Lock", "Corner Avalanche Splash Off Top Rope", "Big Boot - While Opponent Is Running", "Reverse Suplex", "Single Leg Boston Crab", "Reverse Neckbreaker", "Straight Jacket Waistlock Powerbomb", "Blockbuster", "Camel Clutch Slam Front", "Corner Avalanche Crotch Drop", "Corner Super Sunset Flip", "Diving Splash To Arm", "Headscissor Takedown And Stomp", "Corner Slingshot Drop Kick", "Corner Slingshot Splash", "Ddt To Front Facing Corner While Opponent Is Hang", "Mad Dog Shoulder", "Sidewalk Slam", "Thrust Slam", "Get Up From Sitting Submission Hold", "Locked Arm Bar Headscissor Takedown", "Count Out Suplex", "Figure 4 Leg Lock", "Weakened Armar Hammerlock Pumhadle Slam", "Ending Stretch Sitting", "Standing Full-Nelson", "Hurricanrana Off Apron", "Lariat", "Leg Kicks - While On Apron", "Apron Bulldog", "Springboard Drop-Down Leg Trap Suplex", "Awesome Bomb", "Shouldertie-Suplex", "Prone Grounded Full Nelson", "Spinning Drop Kick", "Diving Elbow Drop", "Ankle Pendulum Backbreaker", "Single Leg Single Arm Headscissor Takedown", "Single Leg Crab", "Camel Clutch Side Face Lock Dropped To Knee", "Dropdown Headscissor Takedown And Stomp", "Double Axehandle", "Camel Clutch", "Leaping Clothesline", "Corner Top Rope Diving Knee", "Lumbar Check", "Crucify Press", "Corner Leap Press", "Leap Over And Clothesline", "Cartwheel Kick", "Corner Dive Roll Clothesline", "Front Facing Hanging Suplex", "Back-Facing Corner Charge Chop", "Corner Tornado Dropkick", "Front Facing Corner Tornado Dropkick", "Corner Running Chop", "Belly To Belly Suplex", "Corner Buffet", "Over Shoulder Strap Backbreaker", "Backwards Hanging Powerbomb", "Running Clothesline", "Rear-End Lifting Rack Attack", "Moonsault", "Lateral Press", "Front-Facing Corner Super Hurricanrana", "Front-Facing Corner Excellent DDT", "Hurricanrana - While Opp Is Charging You", "Chop Blocks", "Tornado DDT", "Knee Lift", "Shoulder Tackle", "Northern Lights Suplex", "Running Leg Boot Into Sunset Flip", "South of Heaven Chokeslam", "Standing Flapjack", "Sitting Corner Neck Crank - Front", "Tilt a Whirl Backbreaker"})
        Me.Abilitiy_2.Location = New System.Drawing.Point(741, 40)
        Me.Abilitiy_2.Name = "Abilitiy_2"
        Me.Abilitiy_2.Size = New System.Drawing.Size(217, 29)
        Me.Abilitiy_2.Style = MetroFramework.MetroColorStyle.Black
        Me.Abilitiy_2.TabIndex = 75
        Me.Abilitiy_2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Abilitiy_2.UseSelectable = True
        '
        'Stat_Val_13
        '
        Me.Stat_Val_13.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Stat_Val_13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_13.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_13.Location = New System.Drawing.Point(618, 178)
        Me.Stat_Val_13.Name = "Stat_Val_13"
        Me.Stat_Val_13.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_13.TabIndex = 48
        Me.Stat_Val_13.Text = "0"
        '
        'Abilitiy_1
        '
        Me.Abilitiy_1.FormattingEnabled = True
        Me.Abilitiy_1.ItemHeight = 23
        Me.Abilitiy_1.Items.AddRange(New Object() {"----------------------------------------", "95.1", "503 - Associate", "VLCN Kickout", "Overdrive", "Technician", "Back Number 1", "Back Number 2", "Military Man", "Chair Stacker", "Steep Ramp Splash", "Stare Down-", "Sunset Flip", "Come And Get Me", "Broton Wall", "Super Vertical Suplex", "Pin Roll", "Tilt-a-whirl Back Breaker", "Sharpshooter", "Rock Bottom", "Impaler DDT", "DDT", "Chaos Theory", "Pedigree", "A-Town Down", "Inverted Flip Powerbomb", "T-Bone", "Glam Slam", "Chokeslam", "Sister Abigail", "Flair Flip", "Reverse Ultra Arabian Press", "Ultimate Moonsault", "Avalanche Gorilla Press", "Aided Superplex", "Avalanche Frankensteiner", "Irish Whip - Arm Run Corner", "Running Vertical Suplex", "Falling Uppercut", "Front-Facing Chopblock", "Running Shoulder To Midsection", "Corner Charge Punch", "Corner Running Boot", "Headlock Takedown And Stomp", "Running Drop Kick", "Double Jump Dropkick", "Double Jump Axe Kick", "Back-Facing Chopblock", "Cross Body", "Russian Leg Sweep", "Power Thrust", "Reverse Rolling Elbow", "Standing Moonsault", "S.O.S.", "Guillotine Choke", "Split Legged Moonsault", "Rolling Sitout Scoop Slam", "Spear", "Enziguri", "Fisherman's Suplex", "Monkey Flip", "Seated Foot Pin", "Back Suplex", "Reverse Chin Lock", "Jawbreaker", "Top Rope Fisherman's Suplex", "Rolling Sitout Slam", "Running Chop", "Overhead Belly To Belly Suplex", "Double Jump Headscissors Takedown", "Sitout Frankensteiner", "Military Press", "Aided Samoan Drop", "Rolling Neckbreaker Legdrop", "Turnbuckle Kick", "Seated Sit Up Crotch Punch", "Back Drop", "Headscissors Takedown And Stomp", "Running Uppercut", "Raft Stretch", "Mat Arm Bar Holding Knee Kicks", "Uppercutting Sitout Scoop Slam", "Leg Kicks - While Prone", "Standing Sitout Powerbomb", "Mat Wall Lift And Elbow Stomp", "Back Breaker", "Sitting Neck Crank - Front", "Calf Crusher Single - Right", "Shoulder Bar Fallaway Slam", "Leaping Ddt", "Running Bulldog", "Slingshot Shoulder", "Rolling Knee Lift", "Knee Lift", "Double Under-Hook Drop", "Standing Russian Legsweep", "Top-Rope Shoulder", "Normal Slam", "Top-Rope Diving Shoulder", "Roll Up - Side Facing (Counter)", "Belly To Belly Slam", "Running Dive Roll", "Running Dive Roll", "Side Wheelbarrow Headscissor Flip", "Front Face Lock", "Backslide", "Front Face Rope Walk Breaker", "Atomic Drop", "Standing Backbreaker Stomp", "Toe Hold Spin", "Flying arm trap armbar takedown", "Bicycle Kick", "Running Sit-Down Suplex", "Superplex", "Diving Headbutt (springboard)", "Straight Legdrop", "Big Elbow Off Apron", "Knee Trust", "Camel Clutch Slam Drop", "Diving Clothesline", "Double Leg Crush Powerslam", "Cross Body Block Off Apron", "Spear", "Spinning Reverse Neckbreaker", "Spinning Roundhouse Kick Powerslam", "Diving Asai Drop Kick", "Cradle Necklock Protected Falling Flatliner", "Cradle Necklock Protected Running Clothesline", "Sunset Flip - Into Oklahoma Roll", "Swinging Front Facing Inverted Atomic Drop", "Body Press", "Jumping Leg Lariat", "Corner Tilt a Whirl Backbreaker", "Low Blow And Superplex", "Side Corner Clothesline", "Running Hammerthrow", "Running Hammerthrow", "Sitting Corner Neck Crank - Rear", "Turnbuckle Diving Knee", "Knee Charge", "Lou Thesz Press", "Running Knee Takedown", "Knee Crush Standing The Gerbil", "Double Knee Drop", "Corner Boot To Face", "Snap Suplex - Landed Prone", "Reverse DDT With Double Under-Hook", "KO Punch", "Stunner", "Corner Avalanche Neck Breaker Front", "Running Clothesline", "Leap Frog", "Running Power Slam", "Running Drop Toe Hold", "Top Rope Splash", "Cujo's Kick To The Corner", "Springboard Backbreaker", "Draping DDT", "Seated Waistlock DDT", "Double Jump Dropkick Off Apron", "Double Foot Stomp - Corner Blocked", "Leaping Clothesline", "Getting Throat Kicked Off Top Rope", "Leap Frog", "Low Blow And Ddt", "Snap Hurricanrana - While Charging Opp Toward Put", "Pump Handle Slam - Double Under-Hook", "Stabbing Lariat - Prone", "Hip Throw", "Corner Monkey Flip", "Reverse Statue Of Liberty Front-Facing Straight J", "Snap DDT", "Rolling Mounted Headlock", "Front-Facing Double Ax-Handle", "Corner Running Leg Boot", "Pescado", "Rear Spinning Wheel-Barrel Kick", "Scoop Powerslam", "Getting Thrown Off Ropes - Face Lock", "Corner Avalanche Splash Off Top Rope", "Big Boot - While Opponent Is Running", "Reverse Suplex", "Single Leg Boston Crab", "Reverse Neckbreaker", "Straight Jacket Waistlock Powerbomb", "Blockbuster", "Camel Clutch Slam Front", "Corner Avalanche Crotch Drop", "Corner Super Sunset Flip", "Diving Splash To Arm", "Headscissor Takedown And Stomp", "Corner Slingshot Drop Kick", "Corner Slingshot Splash", "Ddt To Front Facing Corner While Opponent Is Hang", "Mad Dog Shoulder", "Sidewalk Slam", "Thrust Slam", "Get Up From Sitting Submission Hold", "Locked Arm Bar Headscissor Takedown", "Count Out Suplex", "Figure 4 Leg Lock", "Weakened Armar Hammerlock Pumhadle Slam", "Ending Stretch Sitting", "Standing Full-Nelson", "Hurricanrana Off Apron", "Lariat", "Leg Kicks - While On Apron", "Apron Bulldog", "Springboard Drop-Down Leg Trap Suplex", "Awesome Bomb", "Shouldertie-Suplex", "Prone Grounded Full Nelson", "Spinning Drop Kick", "Diving Elbow Drop", "Ankle Pendulum Backbreaker", "Single Leg Single Arm Headscissor Takedown", "Single Leg Crab", "Camel Clutch Side Face Lock Dropped To Knee", "Dropdown Headscissor Takedown And Stomp", "Double Axehandle", "Camel Clutch", "Leaping Clothesline", "Corner Top Rope Diving Knee", "Lumbar Check", "Crucify Press", "Corner Leap Press", "Leap Over And Clothesline", "Cartwheel Kick", "Corner Dive Roll Clothesline", "Front Facing Hanging Suplex", "Back-Facing Corner Charge Chop", "Corner Tornado Dropkick", "Front Facing Corner Tornado Dropkick", "Corner Running Chop", "Belly To Belly Suplex", "Corner Buffet", "Over Shoulder Strap Backbreaker", "Backwards Hanging Powerbomb", "Running Clothesline", "Rear-End Lifting Rack Attack", "Moonsault", "Lateral Press", "Front-Facing Corner Super Hurricanrana", "Front-Facing Corner Excellent DDT", "Hurricanrana - While Opp Is Charging You", "Chop Blocks", "Tornado DDT", "Knee Lift", "Shoulder Tackle", "Northern Lights Suplex", "Running Leg Boot Into Sunset Flip", "South of Heaven Chokeslam", "Standing Flapjack", "Sitting Corner Neck Crank - Front", "Tilt a Whirl Backbreaker"})
        Me.Abilitiy_1.Location = New System.Drawing.Point(741, 5)
        Me.Abilitiy_1.Name = "Abilitiy_1"
        Me.Abilitiy_1.Size = New System.Drawing.Size(217, 29)
        Me.Abilitiy_1.Style = MetroFramework.MetroColorStyle.Black
        Me.Abilitiy_1.TabIndex = 74
        Me.Abilitiy_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Abilitiy_1.UseSelectable = True
        '
        'LabelX45
        '
        Me.LabelX45.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX45.Location = New System.Drawing.Point(670, 250)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(65, 29)
        Me.LabelX45.TabIndex = 73
        Me.LabelX45.Text = "ABIL:"
        '
        'Stat_Val_12
        '
        Me.Stat_Val_12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Stat_Val_12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_12.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_12.Location = New System.Drawing.Point(618, 143)
        Me.Stat_Val_12.Name = "Stat_Val_12"
        Me.Stat_Val_12.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_12.TabIndex = 47
        Me.Stat_Val_12.Text = "127"
        '
        'LabelX44
        '
        Me.LabelX44.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX44.Location = New System.Drawing.Point(670, 215)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(65, 28)
        Me.LabelX44.TabIndex = 72
        Me.LabelX44.Text = "HP_x2:"
        '
        'Stat_Val_11
        '
        Me.Stat_Val_11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Stat_Val_11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_11.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_11.Location = New System.Drawing.Point(618, 108)
        Me.Stat_Val_11.Name = "Stat_Val_11"
        Me.Stat_Val_11.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_11.TabIndex = 46
        Me.Stat_Val_11.Text = "127"
        '
        'LabelX43
        '
        Me.LabelX43.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX43.Location = New System.Drawing.Point(670, 180)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(65, 29)
        Me.LabelX43.TabIndex = 71
        Me.LabelX43.Text = "WCORT:"
        '
        'Stat_Val_10
        '
        Me.Stat_Val_10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Stat_Val_10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_10.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_10.Location = New System.Drawing.Point(618, 73)
        Me.Stat_Val_10.Name = "Stat_Val_10"
        Me.Stat_Val_10.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_10.TabIndex = 45
        Me.Stat_Val_10.Text = "0"
        '
        'LabelX42
        '
        Me.LabelX42.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX42.Location = New System.Drawing.Point(670, 145)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(65, 29)
        Me.LabelX42.TabIndex = 70
        Me.LabelX42.Text = "SPD:"
        '
        'Stat_Val_9
        '
        Me.Stat_Val_9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Stat_Val_9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_9.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_9.Location = New System.Drawing.Point(618, 38)
        Me.Stat_Val_9.Name = "Stat_Val_9"
        Me.Stat_Val_9.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_9.TabIndex = 44
        Me.Stat_Val_9.Text = "125"
        '
        'LabelX41
        '
        Me.LabelX41.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX41.Location = New System.Drawing.Point(670, 110)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(65, 29)
        Me.LabelX41.TabIndex = 69
        Me.LabelX41.Text = "TECH:"
        '
        'Stat_Val_8
        '
        Me.Stat_Val_8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Stat_Val_8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_8.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_8.Location = New System.Drawing.Point(618, 3)
        Me.Stat_Val_8.Name = "Stat_Val_8"
        Me.Stat_Val_8.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_8.TabIndex = 43
        Me.Stat_Val_8.Text = "120"
        '
        'LabelX40
        '
        Me.LabelX40.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX40.Location = New System.Drawing.Point(670, 75)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(65, 29)
        Me.LabelX40.TabIndex = 68
        Me.LabelX40.Text = "POWR:"
        '
        'Stat_Val_16
        '
        Me.Stat_Val_16.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Stat_Val_16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_16.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_16.Location = New System.Drawing.Point(318, 283)
        Me.Stat_Val_16.Name = "Stat_Val_16"
        Me.Stat_Val_16.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_16.TabIndex = 42
        Me.Stat_Val_16.Text = "0"
        '
        'LabelX39
        '
        Me.LabelX39.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX39.Location = New System.Drawing.Point(670, 40)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(65, 29)
        Me.LabelX39.TabIndex = 67
        Me.LabelX39.Text = "AGGR:"
        '
        'Stat_Val_15
        '
        Me.Stat_Val_15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Stat_Val_15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_15.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_15.Location = New System.Drawing.Point(318, 248)
        Me.Stat_Val_15.Name = "Stat_Val_15"
        Me.Stat_Val_15.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_15.TabIndex = 41
        Me.Stat_Val_15.Text = "0"
        '
        'LabelX38
        '
        Me.LabelX38.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        '
        '
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX38.Location = New System.Drawing.Point(670, 5)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(65, 29)
        Me.LabelX38.TabIndex = 66
        Me.LabelX38.Text = "HP_x1:"
        '
        'HP_4
        '
        Me.HP_4.BackColor = System.Drawing.Color.Transparent
        Me.HP_4.ForeColor = System.Drawing.Color.White
        Me.HP_4.Location = New System.Drawing.Point(467, 283)
        Me.HP_4.Maximum = 255
        Me.HP_4.Name = "HP_4"
        Me.HP_4.Size = New System.Drawing.Size(145, 23)
        Me.HP_4.Style = MetroFramework.MetroColorStyle.Red
        Me.HP_4.TabIndex = 40
        Me.HP_4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.HP_4.Value = 0
        '
        'HP_3
        '
        Me.HP_3.BackColor = System.Drawing.Color.Transparent
        Me.HP_3.ForeColor = System.Drawing.Color.White
        Me.HP_3.Location = New System.Drawing.Point(467, 248)
        Me.HP_3.Maximum = 255
    End Sub

End Class
