<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IDs00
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
        Me.IDs_List.Items.AddRange(New Object() {"IDs_00_0xD138", "IDs_00_0xD146", "IDs_00_0xD158", "IDs_00_0xD16A", "IDs_00_0xD17C", "IDs_00_0xD18E", "IDs_00_0xD1A0", "IDs_00_0xD1B2", "IDs_00_0xD1C4", "IDs_00_0xD1D6", "IDs_00_0xD1E8", "IDs_00_0xD1FC", "IDs_00_0xD210", "IDs_00_0xD224", "IDs_00_0xD238", "IDs_00_0xD24C", "IDs_00_0xD260", "IDs_00_0xD274", "IDs_00_0xD288", "IDs_00_0xD29C", "IDs_00_0xD2B0", "IDs_00_0xD2C4", "IDs_00_0xD2D8", "IDs_00_0xD2EC", "IDs_00_0xD300", "IDs_00_0xD314", "IDs_00_0xD328", "IDs_00_0xD33C", "IDs_00_0xD350", "IDs_00_0xD364", "IDs_00_0xD378", "IDs_00_0xD38C", "IDs_00_0xD3A0", "IDs_00_0xD3B4", "IDs_00_0xD3C8", "IDs_00_0xD3DC", "IDs_00_0xD3F0", "IDs_00_0xD404", "IDs_00_0xD418", "IDs_00_0xD42C", "IDs_00_0xD440", "IDs_00_0xD454", "IDs_00_0xD468", "IDs_00_0xD47C", "IDs_00_0xD490", "IDs_00_0xD4A4", "IDs_00_0xD4B8", "IDs_00_0xD4CC", "IDs_00_0xD4DE", "IDs_00_0xD4F0", "IDs_00_0xD502", "IDs_00_0xD514", "IDs_00_0xD526", "IDs_00_0xD538", "IDs_00_0xD54A", "IDs_00_0xD55E", "IDs_00_0xD56C", "IDs_00_0xD57E", "IDs_00_0xD590", "IDs_00_0xD5BA", "IDs_00_0xD5DC", "IDs_00_0xD5FE", "IDs_00_0xD620", "IDs_00_0xD642", "IDs_00_0xD646", "IDs_00_0xD658", "IDs_00_0xD666", "IDs_00_0xD678", "IDs_00_0xD683", "IDs_00_0xD695", "IDs_00_0xD6A5", "IDs_00_0xD6AF", "IDs_00_0xD6B9", "IDs_00_0xD6D3", "IDs_00_0xD6E1", "IDs_00_0xD6EB", "IDs_00_0xD6F5", "IDs_00_0xD707", "IDs_00_0xD719", "IDs_00_0xD733", "IDs_00_0xD751", "IDs_00_0xD763", "IDs_00_0xD775", "IDs_00_0xD72B", "IDs_00_0xD787", "IDs_00_0xD7E1", "IDs_00_0xD7F3", "_", "_", "_", "_", "_", "_", "_", "_", "IDs_00_0xD7FB", "IDs_00_0xD80D", "IDs_00_0xD819", "IDs_00_0xD825", "IDs_00_0xD831", "IDs_00_0xD83D", "IDs_00_0xD849", "IDs_00_0xD855", "IDs_00_0xD861", "IDs_00_0xD86D", "IDs_00_0xD879", "IDs_00_0xD885", "IDs_00_0xD893", "IDs_00_0xD8A1", "IDs_00_0xD8A8", "IDs_00_0xD8B4", "IDs_00_0xD8b6", "IDs_00_0xD8c2", "IDs_00_0xD8c8", "IDs_00_0xD8db", "IDs_00_0xD8eb", "IDs_00_0xD8f9", "IDs_00_0xD901", "IDs_00_0xD908", "IDs_00_0xD910", "IDs_00_0xD918", "IDs_00_0xD933", "IDs_00_0xD940", "IDs_00_0xD949", "IDs_00_0xD953", "IDs_00_0xD95A", "IDs_00_0xD960", "IDs_00_0xD967", "IDs_00_0xD97C", "IDs_00_0xD986", "IDs_00_0xD98F", "IDs_00_0xD99A", "IDs_00_0xD9A1", "IDs_00_0xD9a8", "IDs_00_0xD9b0", "IDs_00_0xD9b8", "IDs_00_0xD9d0", "IDs_00_0xD9e2", "IDs_00_0xD9ec", "IDs_00_0xD9f8", "IDs_00_0xDA02", "IDs_00_0xDA0c", "IDs_00_0xDA1c", "IDs_00_0xDA26", "IDs_00_0xDA32", "IDs_00_0xDA3c", "IDs_00_0xDA46", "IDs_00_0xDA4d", "IDs_00_0xDA58", "IDs_00_0xDA64", "_", "_", "_", "_", "_", "_", "_", "_", "IDs_00_0xDA6A", "IDs_00_0xDA76", "_", "_", "_", "_", "_", "_", "IDs_00_0xDA83", "_", "_", "_", "_", "_", "_", "IDs_00_0xDA8C", "_", "_", "_", "_", "_", "_", "IDs_00_0xDA98", "_", "_", "_", "_", "_", "_", "IDs_00_0xDAA0", "_", "_", "_", "_", "_", "_", "IDs_00_0xDAA7", "_", "_", "_", "_", "_", "_", "IDs_00_0xDAAD", "_", "_", "_", "_", "_", "_", "IDs_00_0xDAB1", "_", "_", "_", "_", "_", "_", "IDs_00_0xDAB7", "_", "_", "_", "_", "_", "_", "IDs_00_0xDABd", "_", "_", "_", "_", "_", "_", "IDs_00_0xDAC4", "_", "_", "_", "_", "_", "_"})
        Me.IDs_List.Location = New System.Drawing.Point(0, 0)
        Me.IDs_List.Name = "IDs_List"
        Me.IDs_List.Size = New System.Drawing.Size(244, 29)
        Me.IDs_List.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_List.TabIndex = 3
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
        Me.IDs_Values.Items.AddRange(New Object() {"Values_00_0xD138", "Values_00_0xD146", "Values_00_0xD158", "Values_00_0xD16A", "Values_00_0xD17C", "Values_00_0xD18E", "Values_00_0xD1A0", "Values_00_0xD1B2", "Values_00_0xD1C4", "Values_00_0xD1D6", "Values_00_0xD1E8", "Values_00_0xD1FC", "Values_00_0xD210", "Values_00_0xD224", "Values_00_0xD238", "Values_00_0xD24C", "Values_00_0xD260", "Values_00_0xD274", "Values_00_0xD288", "Values_00_0xD29C", "Values_00_0xD2B0", "Values_00_0xD2C4", "Values_00_0xD2D8", "Values_00_0xD2EC", "Values_00_0xD300", "Values_00_0xD314", "Values_00_0xD328", "Values_00_0xD33C", "Values_00_0xD350", "Values_00_0xD364", "Values_00_0xD378", "Values_00_0xD38C", "Values_00_0xD3A0", "Values_00_0xD3B4", "Values_00_0xD3C8", "Values_00_0xD3DC", "Values_00_0xD3F0", "Values_00_0xD404", "Values_00_0xD418", "Values_00_0xD42C", "Values_00_0xD440", "Values_00_0xD454", "Values_00_0xD468", "Values_00_0xD47C", "Values_00_0xD490", "Values_00_0xD4A4", "Values_00_0xD4B8", "Values_00_0xD4CC", "Values_00_0xD4DE", "Values_00_0xD4F0", "Values_00_0xD502", "Values_00_0xD514", "Values_00_0xD526", "Values_00_0xD538", "Values_00_0xD54A", "Values_00_0xD55E", "Values_00_0xD56C", "Values_00_0xD57E", "Values_00_0xD590", "Values_00_0xD5BA", "Values_00_0xD5DC", "Values_00_0xD5FE", "Values_00_0xD620", "Values_00_0xD642", "Values_00_0xD646", "Values_00_0xD658", "Values_00_0xD666", "Values_00_0xD678", "Values_00_0xD683", "Values_00_0xD695", "Values_00_0xD6A5", "Values_00_0xD6AF", "Values_00_0xD6B9", "Values_00_0xD6D3", "Values_00_0xD6E1", "Values_00_0xD6EB", "Values_00_0xD6F5", "Values_00_0xD707", "Values_00_0xD719", "Values_00_0xD733", "Values_00_0xD751", "Values_00_0xD763", "Values_00_0xD775", "Values_00_0xD72B", "Values_00_0xD787", "Values_00_0xD7E1", "Values_00_0xD7F3", "_", "_", "_", "_", "_", "_", "_", "_", "Values_00_0xD7FB", "Values_00_0xD80D", "Values_00_0xD819", "Values_00_0xD825", "Values_00_0xD831", "Values_00_0xD83D", "Values_00_0xD849", "Values_00_0xD855", "Values_00_0xD861", "Values_00_0xD86D", "Values_00_0xD879", "Values_00_0xD885", "Values_00_0xD893", "Values_00_0xD8A1", "Values_00_0xD8A8", "Values_00_0xD8B4", "Values_00_0xD8b6", "Values_00_0xD8c2", "Values_00_0xD8c8", "Values_00_0xD8db", "Values_00_0xD8eb", "Values_00_0xD8f9", "Values_00_0xD901", "Values_00_0xD908", "Values_00_0xD910", "Values_00_0xD918", "Values_00_0xD933", "Values_00_0xD940", "Values_00_0xD949", "Values_00_0xD953", "Values_00_0xD95A", "Values_00_0xD960", "Values_00_0xD967", "Values_00_0xD97C", "Values_00_0xD986", "Values_00_0xD98F", "Values_00_0xD99A", "Values_00_0xD9A1", "Values_00_0xD9a8", "Values_00_0xD9b0", "Values_00_0xD9b8", "Values_00_0xD9d0", "Values_00_0xD9e2", "Values_00_0xD9ec", "Values_00_0xD9f8", "Values_00_0xDA02", "Values_00_0xDA0c", "Values_00_0xDA1c", "Values_00_0xDA26", "Values_00_0xDA32", "Values_00_0xDA3c", "Values_00_0xDA46", "Values_00_0xDA4d", "Values_00_0xDA58", "Values_00_0xDA64", "_", "_", "_", "_", "_", "_", "_", "_", "Values_00_0xDA6A", "Values_00_0xDA76", "_", "_", "_", "_", "_", "_", "Values_00_0xDA83", "_", "_", "_", "_", "_", "_", "Values_00_0xDA8C", "_", "_", "_", "_", "_", "_", "Values_00_0xDA98", "_", "_", "_", "_", "_", "_", "Values_00_0xDAA0", "_", "_", "_", "_", "_", "_", "Values_00_0xDAA7", "_", "_", "_", "_", "_", "_", "Values_00_0xDAAD", "_", "_", "_", "_", "_", "_", "Values_00_0xDAB1", "_", "_", "_", "_", "_", "_", "Values_00_0xDAB7", "_", "_", "_", "_", "_", "_", "Values_00_0xDABd", "_", "_", "_", "_", "_", "_", "Values_00_0xDAC4", "_", "_", "_", "_", "_", "_"})
        Me.IDs_Values.Location = New System.Drawing.Point(0, 0)
        Me.IDs_Values.Name = "IDs_Values"
        Me.IDs_Values.Size = New System.Drawing.Size(244, 29)
        Me.IDs_Values.Style = MetroFramework.MetroColorStyle.Black
        Me.IDs_Values.TabIndex = 4
        Me.IDs_Values.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.IDs_Values.UseSelectable = True
        Me.IDs_Values.Visible = False
        '
        'IDs00
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.IDs_List)
        Me.Controls.Add(Me.IDs_Values)
        Me.Name = "IDs00"
        Me.Size = New System.Drawing.Size(244, 29)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IDs_List As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IDs_Values As MetroFramework.Controls.MetroComboBox

End Class
