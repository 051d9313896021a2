Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'List_4
        '
        Me.List_4.Name = "List_4"
        Me.List_4.Size = New System.Drawing.Size(463, 549)
        Me.List_4.TabIndex = 0
        '
        'TabItem7
        '
        Me.TabItem7.AttachedControl = Me.TabControlPanel6
        Me.TabItem7.Name = "TabItem7"
        Me.TabItem7.Text = "Match Types"
        '
        'TabItem3
        '
        Me.TabItem3.AttachedControl = Me.TabControlPanel2
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.Text = "Wrestlers"
        '
        'TabControlPanel14
        '
        Me.TabControlPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel14.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel14.Name = "TabControlPanel14"
        Me.TabControlPanel14.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel14.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel14.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel14.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel14.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel14.Style.GradientAngle = 90
        Me.TabControlPanel14.TabIndex = 2
        Me.TabControlPanel14.TabItem = Me.TabItem14
        '
        'TabItem14
        '
        Me.TabItem14.AttachedControl = Me.TabControlPanel14
        Me.TabItem14.Name = "TabItem14"
        Me.TabItem14.Text = "Info"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.GlobalItem = False
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Symbol = ""
        Me.ButtonItem3.Text = ""
        '
        'Btn_Text
        '
        Me.Btn_Text.Enabled = True
        '
        'TabItem5
        '
        Me.TabItem5.AttachedControl = Me.TabControlPanel4
        Me.TabItem5.Name = "TabItem5"
        Me.TabItem5.Text = "Titles"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.TabControl3)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(1332, 592)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 2
        Me.TabControlPanel4.TabItem = Me.TabItem5
        '
        'TabControl3
        '
        Me.TabControl3.BackColor = System.Drawing.Color.Black
        Me.TabControl3.CanReorderTabs = True
        Me.TabControl3.Controls.Add(Me.TabControlPanel14)
        Me.TabControl3.Controls.Add(Me.TabControlPanel13)
        Me.TabControl3.Controls.Add(Me.TabControlPanel16)
        Me.TabControl3.Controls.Add(Me.TabControlPanel18)
        Me.TabControl3.Controls.Add(Me.TabControlPanel19)
        Me.TabControl3.Controls.Add(Me.TabControlPanel20)
        Me.TabControl3.Controls.Add(Me.TabControlPanel21)
        Me.TabControl3.Controls.Add(Me.TabControlPanel22)
        Me.TabControl3.Controls.Add(Me.TabControlPanel23)
        Me.TabControl3.Controls.Add(Me.TabControlPanel25)
        Me.TabControl3.Controls.Add(Me.TabControlPanel28)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Enabled = False
        Me.TabControl3.ForeColor = System.Drawing.Color.White
        Me.TabControl3.Location = New System.Drawing.Point(1, 1)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedTabFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl3.SelectedTabIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(1330, 590)
        Me.TabControl3.Style = DevComponents.DotNetBar.eTabStripStyle.Metro
        Me.TabControl3.TabIndex = 0
        Me.TabControl3.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl3.Tabs.Add(Me.TabItem13)
        Me.TabControl3.Tabs.Add(Me.TabItem14)
        Me.TabControl3.Tabs.Add(Me.TabItem15)
        Me.TabControl3.Tabs.Add(Me.TabItem16)
        Me.TabControl3.Tabs.Add(Me.TabItem17)
        Me.TabControl3.Tabs.Add(Me.TabItem18)
        Me.TabControl3.Tabs.Add(Me.TabItem19)
        Me.TabControl3.Tabs.Add(Me.TabItem20)
        Me.TabControl3.Tabs.Add(Me.TabItem21)
        Me.TabControl3.Tabs.Add(Me.TabItem23)
        Me.TabControl3.Tabs.Add(Me.TabItem24)
        '
        'TabControlPanel16
        '
        Me.TabControlPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel16.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel16.Name = "TabControlPanel16"
        Me.TabControlPanel16.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel16.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel16.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel16.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel16.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel16.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel16.Style.GradientAngle = 90
        Me.TabControlPanel16.TabIndex = 3
        Me.TabControlPanel16.TabItem = Me.TabItem15
        '
        'TabItem15
        '
        Me.TabItem15.AttachedControl = Me.TabControlPanel16
        Me.TabItem15.Name = "TabItem15"
        Me.TabItem15.Text = "Defences"
        '
        'TabControlPanel18
        '
        Me.TabControlPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel18.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel18.Name = "TabControlPanel18"
        Me.TabControlPanel18.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel18.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel18.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel18.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel18.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel18.Style.GradientAngle = 90
        Me.TabControlPanel18.TabIndex = 4
        Me.TabControlPanel18.TabItem = Me.TabItem16
        '
        'TabItem16
        '
        Me.TabItem16.AttachedControl = Me.TabControlPanel18
        Me.TabItem16.Name = "TabItem16"
        Me.TabItem16.Text = "Moves"
        '
        'TabControlPanel19
        '
        Me.TabControlPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel19.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel19.Name = "TabControlPanel19"
        Me.TabControlPanel19.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel19.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel19.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel19.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel19.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel19.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel19.Style.GradientAngle = 90
        Me.TabControlPanel19.TabIndex = 5
        Me.TabControlPanel19.TabItem = Me.TabItem17
        '
        'TabItem17
        '
        Me.TabItem17.AttachedControl = Me.TabControlPanel19
        Me.TabItem17.Name = "TabItem17"
        Me.TabItem17.Text = "Vengeance"
        '
        'TabControlPanel20
        '
        Me.TabControlPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel20.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel20.Name = "TabControlPanel20"
        Me.TabControlPanel20.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel20.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel20.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel20.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel20.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel20.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel20.Style.GradientAngle = 90
        Me.TabControlPanel20.TabIndex = 6
        Me.TabControlPanel20.TabItem = Me.TabItem18
        '
        'TabItem18
        '
        Me.TabItem18.AttachedControl = Me.TabControlPanel20
        Me.TabItem18.Name = "TabItem18"
        Me.TabItem18.Text = "Waves"
        '
        'TabControlPanel21
        '
        Me.TabControlPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel21.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel21.Name = "TabControlPanel21"
        Me.TabControlPanel21.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel21.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel21.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel21.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel21.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel21.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel21.Style.GradientAngle = 90
        Me.TabControlPanel21.TabIndex = 7
        Me.TabControlPanel21.TabItem = Me.TabItem19
        '
        'TabItem19
        '
        Me.TabItem19.AttachedControl = Me.TabControlPanel21
        Me.TabItem19.Name = "TabItem19"
        Me.TabItem19.Text = "Careers Vs."
        '
        'TabControlPanel22
        '
        Me.TabControlPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel22.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel22.Name = "TabControlPanel22"
        Me.TabControlPanel22.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel22.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel22.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel22.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel22.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel22.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel22.Style.GradientAngle = 90
        Me.TabControlPanel22.TabIndex = 8
        Me.TabControlPanel22.TabItem = Me.TabItem20
        '
        'TabItem20
        '
        Me.TabItem20.AttachedControl = Me.TabControlPanel22
        Me.TabItem20.Name = "TabItem20"
        Me.TabItem20.Text = "Gimmick"
        '
        'TabControlPanel23
        '
        Me.TabControlPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel23.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel23.Name = "TabControlPanel23"
        Me.TabControlPanel23.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel23.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel23.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel23.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel23.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel23.Style.GradientAngle = 90
        Me.TabControlPanel23.TabIndex = 9
        Me.TabControlPanel23.TabItem = Me.TabItem21
        '
        'TabItem21
        '
        Me.TabItem21.AttachedControl = Me.TabControlPanel23
        Me.TabItem21.Name = "TabItem21"
        Me.TabItem21.Text = "Match Statistics"
        '
        'TabControlPanel28
        '
        Me.TabControlPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel28.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel28.Name = "TabControlPanel28"
        Me.TabControlPanel28.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel28.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel28.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel28.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel28.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel28.Style.GradientAngle = 90
        Me.TabControlPanel28.TabIndex = 12
        Me.TabControlPanel28.TabItem = Me.TabItem24
        '
        'TabItem24
        '
        Me.TabItem24.AttachedControl = Me.TabControlPanel28
        Me.TabItem24.Name = "TabItem24"
        Me.TabItem24.Text = "Player Statistics"
        '
        'TabControlPanel25
        '
        Me.TabControlPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel25.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel25.Name = "TabControlPanel25"
        Me.TabControlPanel25.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel25.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel25.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel25.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel25.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel25.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel25.Style.GradientAngle = 90
        Me.TabControlPanel25.TabIndex = 11
        Me.TabControlPanel25.TabItem = Me.TabItem23
        '
        'TabItem23
        '
        Me.TabItem23.AttachedControl = Me.TabControlPanel25
        Me.TabItem23.Name = "TabItem23"
        Me.TabItem23.Text = "Universe Mode"
        '
        'TabControlPanel13
        '
        Me.TabControlPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel13.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel13.Name = "TabControlPanel13"
        Me.TabControlPanel13.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel13.Size = New System.Drawing.Size(1330, 563)
        Me.TabControlPanel13.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel13.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabControlPanel13.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel13.Style.GradientAngle = 90
        Me.TabControlPanel13.TabIndex = 1
        Me.TabControlPanel13.TabItem = Me.TabItem13
        '
        'TabItem13
        '
        Me.TabItem13.AttachedControl = Me.TabControlPanel13
        Me.TabItem13.Name = "TabItem13"
        Me.TabItem13.Text = "General Unlockables"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1340, 714)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MetroShell1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WWE 2K16 Save Editor"
        Me.MetroShell1.ResumeLayout(False)
        Me.MetroShell1.PerformLayout()
        Me.TabControlPanel7.ResumeLayout(False)
        CType(Me.Team_Offsets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabControlPanel3.ResumeLayout(False)
        Me.GroupPanel11.ResumeLayout(False)
        Me.GroupPanel10.ResumeLayout(False)
        CType(Me.TabControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabControlPanel12.ResumeLayout(False)
        CType(Me.Import_List, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel9.ResumeLayout(False)
        Me.TabControlPanel10.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel8.ResumeLayout(False)
        Me.GroupPanel9.ResumeLayout(False)
        Me.Attire_Panel.ResumeLayout(False)
        Me.Height_Panel.ResumeLayout(False)
        Me.Name_Panel_3.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.Name_Panel_1.ResumeLayout(False)
        Me.Name_Panel_2.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.TabControlPanel6.ResumeLayout(False)
        CType(Me.TabControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl5.ResumeLayout(False)
        Me.TabControlPanel5.ResumeLayout(False)
        Me.TabControlPanel24.ResumeLayout(False)
        Me.TabControlPanel29.ResumeLayout(False)
        CType(Me.List_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel4.ResumeLayout(False)
        CType(Me.TabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
