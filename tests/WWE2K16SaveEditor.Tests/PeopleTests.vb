''' <summary>The people jobs, driven through the window as a user drives them.</summary>
Public Class PeopleTests
    Private Shared Function Pick(ByVal list As ComboBox, ByVal name As String) As WList
        list.SelectedItem = list.Items.Cast(Of WList)().First(Function(w) w.Name = name)
        Return CType(list.SelectedItem, WList)
    End Function

    <Fact>
    Public Sub PackageOfAnotherTitleLoadsNothing()
        Dim file As String = SaveFile.WritePackage(Person.Sample(), titleId:=&H4D5307E6UI)
        Ui.Loaded(file, Sub(window)
            Assert.False(window.TabControl2.Enabled)
            Assert.Empty(window.List_1.Items)
        End Sub)
    End Sub

    <Fact>
    Public Sub ViewButtonsListTheirPeopleAndSelectionFillsTheEditor()
        Dim file As String = SaveFile.WritePackage(Person.Sample())
        Ui.Loaded(file, Sub(window)
            Dim counts As New Dictionary(Of DevComponents.DotNetBar.ButtonX, Integer) From {
                {window.Superstar_btn, 120}, {window.Divas_btn, 13}, {window.DLCs_btn, 2},
                {window.Caws_btn, 100}, {window.NPCs_btn, 29}, {window.Everyone_btn, 164}}
            For Each view In counts
                view.Key.PerformClick()
                Assert.Equal(view.Value, window.List_1.Items.Count)
                Assert.Equal(view.Value, window.Import_List.Items.Count)
                Assert.Equal(0, window.List_1.SelectedIndex)
            Next
            Assert.Equal("People [164]", window.GroupPanel11.Text)
            Assert.False(window.Attire_Panel.Enabled)

            Pick(window.List_1, "KALISTO")
            Assert.Equal("KALISTO", window.Import_To.Text)
            Assert.Equal("Batista", window.Name_List.Text)
            Assert.Equal(180, window.Height_1.Value)
            Assert.Equal(2, window.Weight.SelectedIndex)
            Assert.Equal(1, window.Gender.SelectedIndex)
            Assert.Equal(1, window.H_F_Turn.SelectedIndex)
            Assert.Equal(3, window.Brand.SelectedIndex)
            Assert.Equal(2, window.U_Brand.SelectedIndex)
            Assert.Equal(3, window.Playable.SelectedIndex)
            Assert.Equal(1, window.U_Toggle.SelectedIndex)
            Assert.Equal(61, window.Stat_1.Value)
            Assert.Equal("61", window.Stat_Val_1.Text)
            Assert.Equal(99, window.HP_4.Value)
            Assert.Equal(4, window.Abilitiy_1.SelectedIndex)
            Assert.Equal("Slot 3", window.IDs_1.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub TrackBarsAndMaxButtonsReachTheSelectedPerson()
        Dim file As String = SaveFile.WritePackage(Person.Sample())
        Ui.Loaded(file, Sub(window)
            Dim kalisto As WList = Pick(window.List_1, "KALISTO")
            window.Stat_7.Value = 77
            window.HP_2.Value = 201
            Assert.Equal(77, kalisto.Wrestler.Stats7)
            Assert.Equal("77", window.Stat_Val_7.Text)
            Assert.Equal(201, kalisto.Wrestler.Stats16)
            window.Max_100.PerformClick()
            Assert.Equal({100, 100, 100}, {kalisto.Wrestler.Stats1, kalisto.Wrestler.Stats14, kalisto.Wrestler.Stats18})
            window.Max_255.PerformClick()
            Assert.Equal({255, 255, 255}, {kalisto.Wrestler.Stats2, kalisto.Wrestler.Stats13, kalisto.Wrestler.Stats15})
        End Sub)
    End Sub

    <Fact>
    Public Sub EditorEditsReachTheSelectedPerson()
        Dim file As String = SaveFile.WritePackage(Person.Sample())
        Ui.Loaded(file, Sub(window)
            Dim kalisto As WList = Pick(window.List_1, "KALISTO")
            window.Name_List.SelectedItem = "Sheamus"
            window.E_Name_List.SelectedItem = "Rusev"
            window.Weight.SelectedIndex = 4
            window.Gender.SelectedIndex = 0
            window.H_F_Turn.SelectedIndex = 0
            window.Brand.SelectedIndex = 5
            window.U_Brand.SelectedIndex = 1
            window.Playable.SelectedIndex = 2
            window.U_Toggle.SelectedIndex = 0
            window.Height_1.Value = 201
            window.Abilitiy_8.SelectedIndex = 6
            window.IDs_1.SelectedItem = "The Rock"
            window.IDs_10.SelectedItem = "Slot 100"
            With kalisto.Wrestler
                Assert.Equal(CUShort(Form1.Names.Sheamus), .Name)
                Assert.Equal(CUShort(Form1.ENames.Rusev), .NameE)
                Assert.Equal({4, 0, 0, 5, 1, 2, 0, 6}, { .Weight1, .Gender1, .FaceHeel, .Brand, .BrandU, .Unlocked2, .Unlocked1, .A8})
                Assert.Equal(201, .Height)
                Assert.Equal(100, .ID1)
                Assert.Equal(99, .ID10)
            End With
        End Sub)
    End Sub

    <Fact>
    Public Sub PickingAnImportSourceCopiesItsValuesIntoTheSelectedPerson()
        Dim file As String = SaveFile.WritePackage(Person.Sample())
        Ui.Loaded(file, Sub(window)
            Dim rowan As WList = Pick(window.List_1, "ERICK ROWAN")
            window.Import_List.SelectedItem = window.Import_List.Items.Cast(Of WList)().First(Function(w) w.Name = "KALISTO")
            Assert.Equal("KALISTO", window.Import_From.Text)
            With rowan.Wrestler
                Assert.Equal(CUShort(Form1.Names.Batista), .Name)
                Assert.Equal({2, 1, 1, 3, 2, 3, 1, 61, 99, 4}, { .Weight1, .Gender1, .FaceHeel, .Brand, .BrandU, .Unlocked2, .Unlocked1, .Stats1, .Stats18, .A1})
                Assert.Equal(180, .Height)
                Assert.Equal(2, .ID1)
            End With
            ' Import_btn shows the selected person again and leaves its flags as they are.
            window.Import_btn.PerformClick()
            Assert.Equal({3, 1}, {rowan.Wrestler.Unlocked2, rowan.Wrestler.Unlocked1})
        End Sub)
    End Sub

    <Fact>
    Public Sub SaveGameWritesEditsAndSelectingChangesNothing()
        Dim original As Byte() = Person.Sample()
        Dim file As String = SaveFile.WritePackage(original)
        Ui.Loaded(file, Sub(window)
            For Each person As WList In window.List_1.Items.Cast(Of WList)().ToList()
                window.List_1.SelectedItem = person
            Next
            Ui.ClickShellItem(window, "Save_btn")
        End Sub)
        Assert.Equal(original, SaveFile.ReadBlock1(file))

        Ui.Loaded(file, Sub(window)
            Pick(window.List_1, "KALISTO")
            window.Stat_14.Value = 140
            window.IDs_1.SelectedItem = "Empty"
            window.Weight.SelectedIndex = 5
            Ui.ClickShellItem(window, "Save_btn")
        End Sub)
        Dim saved As Byte() = SaveFile.ReadBlock1(file)
        Assert.Equal(140, saved(Person.Kalisto - 32 + 49))
        Assert.Equal(512, Person.Get16(saved, Person.Kalisto, 64))
        Assert.Equal(5, saved(Person.Kalisto - 32 + 26))
        Ui.Loaded(file, Sub(window)
            Pick(window.List_1, "KALISTO")
            Assert.Equal(140, window.Stat_14.Value)
            Assert.Equal("Empty", window.IDs_1.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub SaveGameWritesCawEdits()
        Const Adr As Integer = 389236
        Dim original As Byte() = Person.Sample()
        Dim file As String = SaveFile.WritePackage(original)
        Ui.Loaded(file, Sub(window)
            window.Caws_btn.PerformClick()
            Pick(window.List_1, "ADR")
            window.Max_255.PerformClick()
            Ui.ClickShellItem(window, "Save_btn")
        End Sub)
        Dim expected As Byte() = CType(original.Clone(), Byte())
        For Each place As Integer In Enumerable.Range(36, 14).Concat(Enumerable.Range(52, 4))
            Person.Put(expected, Adr, place, 255)
        Next
        Assert.Equal(expected, SaveFile.ReadBlock1(file))
    End Sub

    <Fact>
    Public Sub SaveGameWritesEachFieldWhereItIsRead()
        Dim original As Byte() = Person.Sample()
        Dim file As String = SaveFile.WritePackage(original)
        Ui.Loaded(file, Sub(window)
            With Pick(window.List_1, "KALISTO").Wrestler
                .NameC = &H108 : .Name = &H10A : .NameE = &H10E : .Height = &H116
                .Unlocked2 = 20 : .Unlocked1 = 21 : .Weight1 = 26 : .Gender1 = 27
                .Stats1 = 36 : .Stats2 = 37 : .Stats3 = 38 : .Stats4 = 39 : .Stats5 = 40 : .Stats6 = 41 : .Stats7 = 42
                .Stats8 = 43 : .Stats9 = 44 : .Stats10 = 45 : .Stats11 = 46 : .Stats12 = 47 : .Stats13 = 48 : .Stats14 = 49
                .Stats15 = 52 : .Stats16 = 53 : .Stats17 = 54 : .Stats18 = 55
                .A1 = 56 : .A2 = 57 : .A3 = 58 : .A4 = 59 : .A5 = 60 : .A6 = 61 : .A7 = 62 : .A8 = 63
                .ID1 = &H140 : .ID2 = &H142 : .ID3 = &H144 : .ID4 = &H146 : .ID5 = &H148
                .ID6 = &H14A : .ID7 = &H14C : .ID8 = &H14E : .ID9 = &H150 : .ID10 = &H152
                .Brand = 109 : .BrandU = 111 : .FaceHeel = 113
            End With
            Ui.ClickShellItem(window, "Save_btn")
        End Sub)
        ' Each field holds its own place in the record, so the saved record reads 8, 10, 14, ...
        Dim expected As Byte() = CType(original.Clone(), Byte())
        For Each place As Integer In {8, 10, 14, 22, 64, 66, 68, 70, 72, 74, 76, 78, 80, 82}
            Person.Put16(expected, Person.Kalisto, place, CUShort(&H100 + place))
        Next
        For Each place As Integer In {20, 21, 26, 27, 52, 53, 54, 55, 109, 111, 113}.Concat(Enumerable.Range(36, 14)).Concat(Enumerable.Range(56, 8))
            Person.Put(expected, Person.Kalisto, place, CByte(place))
        Next
        Assert.Equal(expected, SaveFile.ReadBlock1(file))
    End Sub

    <Fact>
    Public Sub IdHandlersParseNamesWithSpacesAndBareDigits()
        Dim file As String = SaveFile.WritePackage(Person.Sample())
        Ui.Loaded(file, Sub(window)
            Dim kalisto As WList = Pick(window.List_1, "KALISTO")
            window.IDs_1.SelectedItem = "Stephanie McMahon Black Suit"
            Assert.Equal(CUShort(Form1.IDs.Stephanie_McMahon_Black_Suit), kalisto.Wrestler.ID1)
            window.IDs_1.Items.Add("4095")
            window.IDs_1.SelectedItem = "4095"
            Assert.Equal(4095, kalisto.Wrestler.ID1)
            Assert.Throws(Of ArgumentException)(Sub() window.IDs_1.SelectedItem = "Empty ")
        End Sub)
    End Sub
End Class
