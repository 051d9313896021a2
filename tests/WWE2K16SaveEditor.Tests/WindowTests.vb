''' <summary>
''' Drives the main window on its own UI thread. Before any load, TabControl4, TabControl2 and
''' GroupPanel1 start disabled, and TabItem7 and its panel start hidden. After loading a package
''' whose record at 25260 holds 42 at place 36, the people and import lists fill with 164 entries,
''' and the first, " NICKY", is selected with Stat_1 showing 42.
''' </summary>
Public Class WindowTests
    <Fact>
    Public Sub WindowStartsLockedWithMatchTypesHidden()
        Ui.Run(Sub()
            Dim window As Form1 = Ui.OpenWindow()
            Assert.False(window.TabControl4.Enabled)
            Assert.False(window.TabControl2.Enabled)
            Assert.False(window.GroupPanel1.Enabled)
            Assert.False(window.TabItem7.Visible)
            Assert.False(window.TabControlPanel6.Visible)
            window.Close()
        End Sub)
    End Sub

    <Fact>
    Public Sub LoadGameListsPeopleAndShowsTheFirst()
        Dim block1(SaveFile.Block1Size - 1) As Byte
        Person.Put(block1, 25260, 36, 42)
        Dim file As String = SaveFile.WritePackage(block1)
        Ui.Loaded(file, Sub(window)
            Assert.True(window.TabControl2.Enabled)
            Assert.Equal(164, window.List_1.Items.Count)
            Assert.Equal("People [164]", window.GroupPanel11.Text)
            Assert.Equal(0, window.List_1.SelectedIndex)
            Assert.Equal(" NICKY", window.List_1.Text)
            Assert.Equal(42, window.Stat_1.Value)
            Assert.Equal(164, window.Import_List.Items.Count)
        End Sub)
    End Sub
End Class
