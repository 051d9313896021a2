Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        '
        'TabItem8
        '
        Me.TabItem8.AttachedControl = Me.TabControlPanel24
        Me.TabItem8.Name = "TabItem8"
        Me.TabItem8.Text = "Switches"
        '
        'TabControlPanel29
        '
        Me.TabControlPanel29.Controls.Add(Me.Weapons_4)
        Me.TabControlPanel29.Controls.Add(Me.Weapons_3)
        Me.TabControlPanel29.Controls.Add(Me.Weapons_2)
        Me.TabControlPanel29.Controls.Add(Me.Weapon_1)
        Me.TabControlPanel29.Controls.Add(Me.R2)
        Me.TabControlPanel29.Controls.Add(Me.R1)
        Me.TabControlPanel29.Controls.Add(Me.LabelX77)
        Me.TabControlPanel29.Controls.Add(Me.LabelX76)
        Me.TabControlPanel29.Controls.Add(Me.LabelX75)
        Me.TabControlPanel29.Controls.Add(Me.LabelX74)
        Me.TabControlPanel29.Controls.Add(Me.LabelX73)
        Me.TabControlPanel29.Controls.Add(Me.LabelX72)
        Me.TabControlPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel29.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel29.Name = "TabControlPanel29"
        Me.TabControlPanel29.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel29.Size = New System.Drawing.Size(461, 557)
        Me.TabControlPanel29.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel29.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel29.TabIndex = 3
        Me.TabControlPanel29.TabItem = Me.TabItem11
        '
        'Weapons_4
        '
        Me.Weapons_4.ItemHeight = 23
        Me.Weapons_4.Location = New System.Drawing.Point(208, 202)
        Me.Weapons_4.Name = "Weapons_4"
        Me.Weapons_4.Size = New System.Drawing.Size(249, 29)
        Me.Weapons_4.Style = MetroFramework.MetroColorStyle.Black
        Me.Weapons_4.TabIndex = 115
        Me.Weapons_4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Weapons_4.UseSelectable = True
        '
        'Weapons_3
        '
        Me.Weapons_3.ItemHeight = 23
        Me.Weapons_3.Location = New System.Drawing.Point(208, 163)
        Me.Weapons_3.Name = "Weapons_3"
        Me.Weapons_3.Size = New System.Drawing.Size(249, 29)
        Me.Weapons_3.Style = MetroFramework.MetroColorStyle.Black
        Me.Weapons_3.TabIndex = 114
        Me.Weapons_3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Weapons_3.UseSelectable = True
        '
        'Weapons_2
        '
        Me.Weapons_2.FormattingEnabled = True
        Me.Weapons_2.ItemHeight = 23
        Me.Weapons_2.Name = "Weapons_2"
        '
        'Weapon_1
        '
        Me.Weapon_1.Name = "Weapon_1"
    End Sub

End Class
