Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Me.TabControlPanel24.Controls.Add(Me.LabelX71)
        Me.TabControlPanel24.Controls.Add(Me.LabelX70)
        Me.TabControlPanel24.Controls.Add(Me.LabelX69)
        Me.TabControlPanel24.Controls.Add(Me.LabelX68)
        Me.TabControlPanel24.Controls.Add(Me.LabelX67)
        Me.TabControlPanel24.Controls.Add(Me.LabelX66)
        Me.TabControlPanel24.Controls.Add(Me.LabelX65)
        Me.TabControlPanel24.Controls.Add(Me.LabelX64)
        Me.TabControlPanel24.Controls.Add(Me.LabelX63)
        Me.TabControlPanel24.Controls.Add(Me.LabelX62)
        Me.TabControlPanel24.Controls.Add(Me.LabelX61)
        Me.TabControlPanel24.Controls.Add(Me.LabelX60)
        Me.TabControlPanel24.Controls.Add(Me.LabelX59)
        Me.TabControlPanel24.Controls.Add(Me.LabelX58)
        Me.TabControlPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel24.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel24.Name = "TabControlPanel24"
        Me.TabControlPanel24.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel24.Size = New System.Drawing.Size(461, 557)
        Me.TabControlPanel24.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel24.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel24.TabIndex = 2
        Me.TabControlPanel24.TabItem = Me.TabItem8
        '
        'W15
        '
        Me.W15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W15.Location = New System.Drawing.Point(387, 511)
        Me.W15.Name = "W15"
        Me.W15.Size = New System.Drawing.Size(70, 34)
        Me.W15.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W15.TabIndex = 55
        '
        'W14
        '
        Me.W14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W14.Location = New System.Drawing.Point(387, 472)
        Me.W14.Name = "W14"
        Me.W14.Size = New System.Drawing.Size(70, 34)
        Me.W14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W14.TabIndex = 54
        '
        'W13
        '
        Me.W13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W13.Location = New System.Drawing.Point(387, 433)
        Me.W13.Name = "W13"
        Me.W13.Size = New System.Drawing.Size(70, 34)
        Me.W13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W13.TabIndex = 53
        '
        'W12
        '
        Me.W12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W12.Location = New System.Drawing.Point(387, 394)
        Me.W12.Name = "W12"
        Me.W12.Size = New System.Drawing.Size(70, 34)
        Me.W12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W12.TabIndex = 52
        '
        'W11
        '
        Me.W11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W11.Location = New System.Drawing.Point(387, 355)
        Me.W11.Name = "W11"
        Me.W11.Size = New System.Drawing.Size(70, 34)
        Me.W11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W11.TabIndex = 51
        '
        'W10
        '
        Me.W10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W10.Location = New System.Drawing.Point(387, 316)
        Me.W10.Name = "W10"
        Me.W10.Size = New System.Drawing.Size(70, 34)
        Me.W10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W10.TabIndex = 50
        '
        'W9
        '
        Me.W9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W9.Location = New System.Drawing.Point(387, 277)
        Me.W9.Name = "W9"
        Me.W9.Size = New System.Drawing.Size(70, 34)
        Me.W9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W9.TabIndex = 49
        '
        'W8
        '
        Me.W8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W8.Location = New System.Drawing.Point(387, 238)
        Me.W8.Name = "W8"
        Me.W8.Size = New System.Drawing.Size(70, 34)
        Me.W8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W8.TabIndex = 48
        '
        'W7
        '
        Me.W7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W7.Location = New System.Drawing.Point(387, 199)
        Me.W7.Name = "W7"
        Me.W7.Size = New System.Drawing.Size(70, 34)
        Me.W7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W7.TabIndex = 47
        '
        'W6
        '
        Me.W6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W6.Location = New System.Drawing.Point(387, 160)
        Me.W6.Name = "W6"
        Me.W6.Size = New System.Drawing.Size(70, 34)
        Me.W6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W6.TabIndex = 46
        '
        'W5
        '
        Me.W5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W5.Location = New System.Drawing.Point(387, 121)
        Me.W5.Name = "W5"
        Me.W5.Size = New System.Drawing.Size(70, 34)
        Me.W5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W5.TabIndex = 45
        '
        'W4
        '
        Me.W4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W4.Location = New System.Drawing.Point(387, 82)
        Me.W4.Name = "W4"
        Me.W4.Size = New System.Drawing.Size(70, 34)
        Me.W4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W4.TabIndex = 44
        '
        'W3
        '
        Me.W3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W3.Location = New System.Drawing.Point(387, 43)
        Me.W3.Name = "W3"
        Me.W3.Size = New System.Drawing.Size(70, 34)
        Me.W3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W3.TabIndex = 43
        '
        'W2
        '
        Me.W2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W2.Location = New System.Drawing.Point(387, 4)
        Me.W2.Name = "W2"
        Me.W2.Size = New System.Drawing.Size(70, 34)
        Me.W2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.W2.TabIndex = 42
        '
        'LabelX71
        '
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Location = New System.Drawing.Point(4, 511)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(453, 34)
        Me.LabelX71.TabIndex = 55
        Me.LabelX71.Text = "W15:"
        '
        'LabelX70
        '
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Location = New System.Drawing.Point(4, 472)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(453, 34)
        Me.LabelX70.TabIndex = 54
        Me.LabelX70.Text = "W14:"
        '
        'LabelX69
        '
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Location = New System.Drawing.Point(4, 433)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(453, 34)
        Me.LabelX69.TabIndex = 53
        Me.LabelX69.Text = "W13:"
        '
        'LabelX68
        '
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Location = New System.Drawing.Point(4, 394)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(453, 34)
        Me.LabelX68.TabIndex = 52
        Me.LabelX68.Text = "W12:"
        '
        'LabelX67
        '
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Location = New System.Drawing.Point(4, 355)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(453, 34)
        Me.LabelX67.TabIndex = 51
        Me.LabelX67.Text = "W11:"
        '
        'LabelX66
        '
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Location = New System.Drawing.Point(4, 316)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(453, 34)
        Me.LabelX66.TabIndex = 50
        Me.LabelX66.Text = "W10:"
        '
        'LabelX65
        '
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Location = New System.Drawing.Point(4, 277)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(453, 34)
        Me.LabelX65.TabIndex = 49
        Me.LabelX65.Text = "W9:"
        '
        'LabelX64
        '
        Me.LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX64.Location = New System.Drawing.Point(4, 238)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(453, 34)
        Me.LabelX64.TabIndex = 48
        Me.LabelX64.Text = "W8:"
        '
        'LabelX63
        '
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Location = New System.Drawing.Point(4, 199)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(453, 34)
        Me.LabelX63.TabIndex = 47
        Me.LabelX63.Text = "W7:"
        '
        'LabelX62
        '
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Location = New System.Drawing.Point(4, 160)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(453, 34)
        Me.LabelX62.TabIndex = 46
        Me.LabelX62.Text = "W6:"
        '
        'LabelX61
        '
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Location = New System.Drawing.Point(4, 121)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(453, 34)
        Me.LabelX61.TabIndex = 45
        Me.LabelX61.Text = "W5:"
        '
        'LabelX60
        '
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Location = New System.Drawing.Point(4, 82)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(453, 34)
        Me.LabelX60.TabIndex = 44
        Me.LabelX60.Text = "W4:"
        '
        'LabelX59
        '
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Location = New System.Drawing.Point(4, 43)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(453, 34)
        Me.LabelX59.TabIndex = 43
        Me.LabelX59.Text = "W3:"
        '
        'LabelX58
        '
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Location = New System.Drawing.Point(4, 4)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(453, 34)
        Me.LabelX58.TabIndex = 42
        Me.LabelX58.Text = "W2:"
    End Sub

End Class
