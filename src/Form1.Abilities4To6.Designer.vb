Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        '
        'Abilitiy_6
        '
        Me.Abilitiy_6.Items.AddRange(New Object() {
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4"})
        Me.Abilitiy_6.Location = New System.Drawing.Point(741, 180)
        Me.Abilitiy_6.Name = "Abilitiy_6"
        Me.Abilitiy_6.Size = New System.Drawing.Size(217, 29)
        Me.Abilitiy_6.Style = MetroFramework.MetroColorStyle.Black
        Me.Abilitiy_6.TabIndex = 77
        Me.Abilitiy_6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Abilitiy_6.UseSelectable = True
        '
        'LabelX37
        '
        Me.LabelX37.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX37.Location = New System.Drawing.Point(29, 320)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(132, 29)
        Me.LabelX37.TabIndex = 52
        Me.LabelX37.Text = "ZZjUuhaX4"
        '
        'Abilitiy_5
        '
        Me.Abilitiy_5.FormattingEnabled = True
        Me.Abilitiy_5.ItemHeight = 23
        Me.Abilitiy_5.Items.AddRange(New Object() {
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4",
            "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4", "ZZjUuhaX4"})
        Me.Abilitiy_5.Location = New System.Drawing.Point(741, 145)
        Me.Abilitiy_5.Name = "Abilitiy_5"
        Me.Abilitiy_5.Size = New System.Drawing.Size(217, 29)
        Me.Abilitiy_5.Style = MetroFramework.MetroColorStyle.Black
        Me.Abilitiy_5.TabIndex = 76
        Me.Abilitiy_5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Abilitiy_5.UseSelectable = True
        '
        'Stat_Val_18
        '
        Me.Stat_Val_18.BackColor = System.Drawing.Color.Transparent
        Me.Stat_Val_18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Stat_Val_18.ForeColor = System.Drawing.Color.Silver
        Me.Stat_Val_18.Location = New System.Drawing.Point(618, 283)
        Me.Stat_Val_18.Name = "Stat_Val_18"
        Me.Stat_Val_18.Size = New System.Drawing.Size(34, 23)
        Me.Stat_Val_18.TabIndex = 51
        Me.Stat_Val_18.Text = "ZZjUuhaX4"
        '
        'Abilitiy_4
        '
        Me.Abilitiy_4.FormattingEnabled = True
        Me.Abilitiy_4.ItemHeight = 23
    End Sub

End Class
