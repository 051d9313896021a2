Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TabControl2.Controls.Add(Me.TabControlPanel6)
        Me.TabControl2.Controls.Add(Me.TabControlPanel4)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.ForeColor = System.Drawing.Color.White
        Me.TabControl2.Location = New System.Drawing.Point(1, 1)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedTabIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1332, 619)
        Me.TabControl2.Style = DevComponents.DotNetBar.eTabStripStyle.Metro
        Me.TabControl2.TabIndex = 0
        Me.TabControl2.Tabs.Add(Me.TabItem4)
        Me.TabControl2.Tabs.Add(Me.TabItem7)
        Me.TabControl2.Tabs.Add(Me.TabItem5)
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel11)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel10)
        Me.TabControlPanel3.Controls.Add(Me.TabControl4)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel9)
        Me.TabControlPanel3.Controls.Add(Me.Attire_Panel)
        Me.TabControlPanel3.Controls.Add(Me.Height_Panel)
        Me.TabControlPanel3.Controls.Add(Me.Name_Panel_3)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel5)
        Me.TabControlPanel3.Controls.Add(Me.Name_Panel_1)
        Me.TabControlPanel3.Controls.Add(Me.Name_Panel_2)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel4)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel1)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(1332, 592)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.TabIndex = 1
        Me.TabControlPanel3.TabItem = Me.TabItem4
        '
        'GroupPanel11
        '
        Me.GroupPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPanel11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel11.Controls.Add(Me.List_1)
        Me.GroupPanel11.Controls.Add(Me.List_3)
        Me.GroupPanel11.Controls.Add(Me.List_2)
        Me.GroupPanel11.Location = New System.Drawing.Point(978, 4)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(350, 68)
        Me.GroupPanel11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel11.TabIndex = 8
        Me.GroupPanel11.Text = "People"
        '
        'List_1
        '
        Me.List_1.ItemHeight = 23
        Me.List_1.Location = New System.Drawing.Point(3, 8)
        Me.List_1.Name = "List_1"
        Me.List_1.Size = New System.Drawing.Size(341, 29)
        Me.List_1.Style = MetroFramework.MetroColorStyle.Black
        Me.List_1.TabIndex = 0
        Me.List_1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.List_1.UseSelectable = True
        '
        'List_3
        '
        Me.List_3.ItemHeight = 23
        Me.List_3.Location = New System.Drawing.Point(3, 8)
        Me.List_3.Name = "List_3"
        Me.List_3.Size = New System.Drawing.Size(341, 29)
        Me.List_3.Style = MetroFramework.MetroColorStyle.Black
        Me.List_3.TabIndex = 2
        Me.List_3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.List_3.UseSelectable = True
        '
        'List_2
        '
        Me.List_2.ItemHeight = 23
        Me.List_2.Location = New System.Drawing.Point(3, 8)
        Me.List_2.Name = "List_2"
        Me.List_2.Size = New System.Drawing.Size(341, 29)
        Me.List_2.Style = MetroFramework.MetroColorStyle.Black
        Me.List_2.TabIndex = 1
        Me.List_2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.List_2.UseSelectable = True
        '
        'GroupPanel10
        '
        Me.GroupPanel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.Titles_btn)
        Me.GroupPanel10.Controls.Add(Me.Stables_btn)
        Me.GroupPanel10.Controls.Add(Me.Everyone_btn)
        Me.GroupPanel10.Controls.Add(Me.NPCs_btn)
        Me.GroupPanel10.Controls.Add(Me.DLCs_btn)
        Me.GroupPanel10.Controls.Add(Me.Caws_btn)
        Me.GroupPanel10.Controls.Add(Me.Divas_btn)
        Me.GroupPanel10.Controls.Add(Me.Superstar_btn)
        Me.GroupPanel10.Location = New System.Drawing.Point(978, 78)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(350, 192)
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.TabIndex = 9
        Me.GroupPanel10.Text = "View"
        '
        'Everyone_btn
        '
        Me.Everyone_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Everyone_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Everyone_btn.Location = New System.Drawing.Point(4, 6)
        Me.Everyone_btn.Name = "Everyone_btn"
        Me.Everyone_btn.Size = New System.Drawing.Size(108, 40)
        Me.Everyone_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Everyone_btn.TabIndex = 0
        Me.Everyone_btn.Text = "Everyone"
        '
        'Superstar_btn
        '
        Me.Superstar_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Superstar_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Superstar_btn.Location = New System.Drawing.Point(118, 6)
        Me.Superstar_btn.Name = "Superstar_btn"
        Me.Superstar_btn.Size = New System.Drawing.Size(108, 40)
        Me.Superstar_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Superstar_btn.TabIndex = 1
        Me.Superstar_btn.Text = "Superstars"
        '
        'Divas_btn
        '
        Me.Divas_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Divas_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Divas_btn.Location = New System.Drawing.Point(232, 6)
        Me.Divas_btn.Name = "Divas_btn"
        Me.Divas_btn.Size = New System.Drawing.Size(108, 40)
        Me.Divas_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Divas_btn.TabIndex = 2
        Me.Divas_btn.Text = "Divas"
        '
        'DLCs_btn
        '
        Me.DLCs_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DLCs_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.DLCs_btn.Location = New System.Drawing.Point(4, 56)
        Me.DLCs_btn.Name = "DLCs_btn"
        Me.DLCs_btn.Size = New System.Drawing.Size(108, 40)
        Me.DLCs_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DLCs_btn.TabIndex = 3
        Me.DLCs_btn.Text = "DLCs"
        '
        'Caws_btn
        '
        Me.Caws_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Caws_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Caws_btn.Location = New System.Drawing.Point(118, 56)
        Me.Caws_btn.Name = "Caws_btn"
        Me.Caws_btn.Size = New System.Drawing.Size(108, 40)
        Me.Caws_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Caws_btn.TabIndex = 4
        Me.Caws_btn.Text = "CAWs"
        '
        'NPCs_btn
        '
        Me.NPCs_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NPCs_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.NPCs_btn.Location = New System.Drawing.Point(232, 56)
        Me.NPCs_btn.Name = "NPCs_btn"
        Me.NPCs_btn.Size = New System.Drawing.Size(108, 40)
        Me.NPCs_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.NPCs_btn.TabIndex = 5
        Me.NPCs_btn.Text = "NPCs"
        '
        'Stables_btn
        '
        Me.Stables_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Stables_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Stables_btn.Location = New System.Drawing.Point(4, 106)
        Me.Stables_btn.Name = "Stables_btn"
        Me.Stables_btn.Size = New System.Drawing.Size(108, 40)
        Me.Stables_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Stables_btn.TabIndex = 6
        Me.Stables_btn.Text = "Stables"
        '
        'Titles_btn
        '
        Me.Titles_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Titles_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Titles_btn.Location = New System.Drawing.Point(118, 106)
        Me.Titles_btn.Name = "Titles_btn"
        Me.Titles_btn.Size = New System.Drawing.Size(108, 40)
        Me.Titles_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Titles_btn.TabIndex = 7
        Me.Titles_btn.Text = "Titles"
        Me.Titles_btn.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Custom_Title_btn})
        '
        'Custom_Title_btn
        '
        Me.Custom_Title_btn.GlobalItem = False
        Me.Custom_Title_btn.Name = "Custom_Title_btn"
        Me.Custom_Title_btn.Text = "Custom Titles"
        '
        'TabControl4
        '
        Me.TabControl4.BackColor = System.Drawing.Color.Black
        Me.TabControl4.Controls.Add(Me.TabControlPanel12)
        Me.TabControl4.Controls.Add(Me.TabControlPanel9)
        Me.TabControl4.Controls.Add(Me.TabControlPanel10)
        Me.TabControl4.Controls.Add(Me.TabControlPanel1)
        Me.TabControl4.Controls.Add(Me.TabControlPanel8)
        Me.TabControl4.ForeColor = System.Drawing.Color.White
        Me.TabControl4.Location = New System.Drawing.Point(978, 276)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedTabIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(350, 313)
        Me.TabControl4.Style = DevComponents.DotNetBar.eTabStripStyle.Metro
        Me.TabControl4.TabIndex = 10
        Me.TabControl4.Tabs.Add(Me.TabItem12)
        Me.TabControl4.Tabs.Add(Me.TabItem9)
        Me.TabControl4.Tabs.Add(Me.TabItem10)
        Me.TabControl4.Tabs.Add(Me.TagTeam)
        Me.TabControl4.Tabs.Add(Me.TitleManager)
        '
        'TabControlPanel12
        '
        Me.TabControlPanel12.Controls.Add(Me.Import_From)
        Me.TabControlPanel12.Controls.Add(Me.Import_From_Btn)
        Me.TabControlPanel12.Controls.Add(Me.Import_To)
        Me.TabControlPanel12.Controls.Add(Me.Import_List)
        Me.TabControlPanel12.Controls.Add(Me.Import_btn)
        Me.TabControlPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel12.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel12.Name = "TabControlPanel12"
        Me.TabControlPanel12.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel12.Size = New System.Drawing.Size(350, 286)
        Me.TabControlPanel12.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel12.TabIndex = 1
        Me.TabControlPanel12.TabItem = Me.TabItem12
        '
        'Import_From
        '
        Me.Import_From.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Import_From.Location = New System.Drawing.Point(88, 186)
        Me.Import_From.Name = "Import_From"
        Me.Import_From.Size = New System.Drawing.Size(258, 29)
        Me.Import_From.TabIndex = 2
        Me.Import_From.Text = ""
        '
        'Import_From_Btn
        '
        Me.Import_From_Btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Import_From_Btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Import_From_Btn.Location = New System.Drawing.Point(4, 186)
        Me.Import_From_Btn.Name = "Import_From_Btn"
        Me.Import_From_Btn.Size = New System.Drawing.Size(80, 29)
        Me.Import_From_Btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Import_From_Btn.TabIndex = 1
        Me.Import_From_Btn.Text = "From:"
        '
        'Import_To
        '
        Me.Import_To.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Import_To.Location = New System.Drawing.Point(88, 219)
        Me.Import_To.Name = "Import_To"
        Me.Import_To.Size = New System.Drawing.Size(258, 29)
        Me.Import_To.TabIndex = 3
        Me.Import_To.Text = ""
        '
        'Import_List
        '
        Me.Import_List.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.Import_List.Appearance.ForeColor = System.Drawing.Color.White
        Me.Import_List.Appearance.Options.UseBackColor = True
        Me.Import_List.Appearance.Options.UseForeColor = True
        Me.Import_List.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Import_List.Location = New System.Drawing.Point(4, 4)
        Me.Import_List.Name = "Import_List"
        Me.Import_List.Size = New System.Drawing.Size(342, 178)
        Me.Import_List.TabIndex = 0
        '
        'Import_btn
        '
        Me.Import_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Import_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Import_btn.Location = New System.Drawing.Point(4, 252)
        Me.Import_btn.Name = "Import_btn"
        Me.Import_btn.Size = New System.Drawing.Size(342, 29)
        Me.Import_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Import_btn.TabIndex = 4
        Me.Import_btn.Text = "Reload Selected"
        '
        'TabItem12
        '
        Me.TabItem12.AttachedControl = Me.TabControlPanel12
        Me.TabItem12.Name = "TabItem12"
        Me.TabItem12.Text = "Import"
        '
        'TabControlPanel9
        '
        Me.TabControlPanel9.Controls.Add(Me.IDs_5)
        Me.TabControlPanel9.Controls.Add(Me.IDs_4)
        Me.TabControlPanel9.Controls.Add(Me.IDs_3)
        Me.TabControlPanel9.Controls.Add(Me.IDs_2)
        Me.TabControlPanel9.Controls.Add(Me.IDs_1)
        Me.TabControlPanel9.Controls.Add(Me.LabelX12)
        Me.TabControlPanel9.Controls.Add(Me.LabelX11)
        Me.TabControlPanel9.Controls.Add(Me.LabelX10)
        Me.TabControlPanel9.Controls.Add(Me.LabelX9)
        Me.TabControlPanel9.Controls.Add(Me.LabelX8)
        Me.TabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel9.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel9.Name = "TabControlPanel9"
        Me.TabControlPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel9.Size = New System.Drawing.Size(350, 286)
        Me.TabControlPanel9.Style.BackColor1.Color = System.Drawing.Color.Black
        Me.TabControlPanel9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel9.TabIndex = 2
        Me.TabControlPanel9.TabItem = Me.TabItem9
        '
        'IDs_5
        '
        Me.IDs_5.FormattingEnabled = True
        Me.IDs_5.ItemHeight = 23
    End Sub

End Class
