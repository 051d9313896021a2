''' <summary>The stable and title jobs, and the records they read and write.</summary>
Public Class StableTitleTests
    ''' <summary>
    ''' Record the stables list selects first: its name sits at place 108 as big-endian UTF-16, its
    ''' five members at places 0 to 8 as 16-bit values, and its member count at place 15.
    ''' </summary>
    Private Const Shield As Integer = 108152
    ''' <summary>
    ''' Title record that the titles list shows at index 4: holders at places 0 and 12, type at 18,
    ''' slot at 29.
    ''' </summary>
    Private Const Cruiserweight As Integer = 1238918
    ''' <summary>
    ''' Custom-title record whose holder at place 12 the custom list shows in Champ_4.
    ''' </summary>
    Private Const CustomBelt As Integer = 1273190

    ''' <summary>
    ''' Adds stable and title fields to the person sample, so one save serves all three tests.
    ''' </summary>
    Private Shared Function Sample() As Byte()
        Dim block1 As Byte() = Person.Sample()
        ' "The Shield" takes 20 of the name field's bytes; the rest stays zero.
        Text.Encoding.BigEndianUnicode.GetBytes("The Shield").CopyTo(block1, Shield - 32 + 108)
        ' The first test expects these five values to show as Dean Ambrose, Roman Reigns, Seth
        ' Rollins, Empty and Slot 5.
        For Each slot In {(0, 367US), (2, 368US), (4, 369US), (6, 512US), (8, 4US)}
            Person.Put16(block1, Shield, slot.Item1, slot.Item2)
        Next
        ' Stored as-is: M_Number must then show index 2.
        Person.Put(block1, Shield, 15, 2)
        Person.Put16(block1, Cruiserweight, 0, 161)
        Person.Put16(block1, Cruiserweight, 12, CUShort(Form1.IDs.Triple_H))
        Person.Put(block1, Cruiserweight, 18, 2)
        Person.Put(block1, Cruiserweight, 29, 5)
        Return block1
    End Function

    ''' <summary>
    ''' Saving an unedited stable must leave every byte of block 1 as it was read.
    ''' </summary>
    <Fact>
    Public Sub StablesListShowsAndStableSaveWritesBackWhatWasRead()
        Dim original As Byte() = Sample()
        Dim file As String = SaveFile.WritePackage(original)
        Ui.Loaded(file, Sub(window)
            window.Stables_btn.PerformClick()
            Assert.Equal("Stables [140]", window.GroupPanel11.Text)
            Assert.Equal("Exhibition Slot 1", window.List_2.Text)
            ' Index 139 is the last of 140 entries.
            Assert.Equal("Universe Slot 70", window.List_2.Items(139).ToString())
            Assert.Equal("The Shield", window.Team_Name.Text)
            Assert.Equal({"Dean Ambrose", "Roman Reigns", "Seth Rollins", "Empty", "Slot 5"},
                         {window.Member_1.Text, window.Member_2.Text, window.Member_3.Text, window.Member_4.Text, window.Member_5.Text})
            Assert.Equal(2, window.M_Number.SelectedIndex)
            window.TabControl4.SelectedTabIndex = 3
            window.TagSave_btn.PerformClick()
        End Sub)
        ' Compares the whole 1,400,000-byte block read back through the package.
        Assert.Equal(original, SaveFile.ReadBlock1(file))
    End Sub

    <Fact>
    Public Sub StableFieldsReachTheSelectedStableAndStableSaveWritesThem()
        Dim original As Byte() = Sample()
        Dim file As String = SaveFile.WritePackage(original)
        Ui.Loaded(file, Sub(window)
            window.Stables_btn.PerformClick()
            window.Team_Name.Text = "Nexus"
            window.Member_2.SelectedItem = "The Rock"
            window.M_Number.SelectedIndex = 4
            window.TabControl4.SelectedTabIndex = 3
            window.TagSave_btn.PerformClick()
        End Sub)
        Dim expected As Byte() = CType(original.Clone(), Byte())
        ' The name field is 54 bytes, so writing "Nexus" (10 bytes) after clearing leaves zeros
        ' where the rest of "The Shield" was.
        Array.Clear(expected, Shield - 32 + 108, 54)
        Text.Encoding.BigEndianUnicode.GetBytes("Nexus").CopyTo(expected, Shield - 32 + 108)
        Person.Put16(expected, Shield, 2, CUShort(Form1.IDs.The_Rock))
        ' M_Number index 4 goes to place 15 unchanged.
        Person.Put(expected, Shield, 15, 4)
        Assert.Equal(expected, SaveFile.ReadBlock1(file))
    End Sub

    <Fact>
    Public Sub TitlesShowHoldersAndTitleSaveWritesTitleAndCustomTitleEdits()
        Dim original As Byte() = Sample()
        ' Set before packaging, so the custom list reads The Rock from the file.
        Person.Put16(original, CustomBelt, 12, CUShort(Form1.IDs.The_Rock))
        Dim file As String = SaveFile.WritePackage(original)
        Ui.Loaded(file, Sub(window)
            window.Titles_btn.PerformClick()
            Assert.Equal("Titles [49]", window.GroupPanel11.Text)
            window.List_3.SelectedIndex = 4
            Assert.Equal("Randy Orton", window.Champ_1.Text)
            Assert.Equal("Triple H", window.Champ_4.Text)
            Assert.Equal(2, window.Champ_Type.SelectedIndex)
            Assert.Equal(5, window.Champ_Slot.SelectedIndex)
            window.TabControl4.SelectedTabIndex = 4
            window.Vacant_btn.PerformClick()
            Assert.Equal("Vacant", window.Champ_4.Text)
            window.Champ_Type.SelectedIndex = 7
            window.Champ_Slot.SelectedIndex = 8

            window.Custom_Title_btn.RaiseClick()
            ' 40 custom titles against 49 ordinary ones.
            Assert.Equal(40, window.List_3.Items.Count)
            Assert.Equal("Custom Titles", window.GroupPanel11.Text)
            Assert.Equal("The Rock", window.Champ_4.Text)
            window.Vacant_btn.PerformClick()
            window.TitleSave_btn.PerformClick()
        End Sub)
        ' One TitleSave click, made in the custom list, must write both the earlier title edits
        ' and the custom title's vacancy.
        Dim expected As Byte() = CType(original.Clone(), Byte())
        Person.Put16(expected, Cruiserweight, 12, CUShort(Form1.IDs.Vacant))
        ' Type index 7 and slot index 8 are stored as-is at places 18 and 29.
        Person.Put(expected, Cruiserweight, 18, 7)
        Person.Put(expected, Cruiserweight, 29, 8)
        Person.Put16(expected, CustomBelt, 12, CUShort(Form1.IDs.Vacant))
        Assert.Equal(expected, SaveFile.ReadBlock1(file))
    End Sub
End Class
