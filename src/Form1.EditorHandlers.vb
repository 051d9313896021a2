Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each stat handler does two things. It mirrors the value into its Stat_Val label, and only
    ''' when List_1 has a selection, it writes the value into that entry's Wrestler. The edit lands
    ''' on whatever item is selected when the event fires; with no selection only the label changes.
    ''' </summary>
    Private Sub Stat_2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_2.ValueChanged
        ' Value is assigned straight to Text, relying on Visual Basic's implicit number-to-string
        ' conversion.
        Stat_Val_2.Text = Stat_2.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats2 = Stat_2.Value
        End If


    End Sub

    Private Sub Stat_3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_3.ValueChanged
        Stat_Val_3.Text = Stat_3.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats3 = Stat_3.Value
        End If


    End Sub

    Private Sub Stat_4_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_4.ValueChanged
        Stat_Val_4.Text = Stat_4.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats4 = Stat_4.Value
        End If


    End Sub

    Private Sub Stat_5_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_5.ValueChanged
        Stat_Val_5.Text = Stat_5.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats5 = Stat_5.Value
        End If


    End Sub

    Private Sub Stat_6_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_6.ValueChanged
        Stat_Val_6.Text = Stat_6.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats6 = Stat_6.Value
        End If


    End Sub

    Private Sub Stat_7_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_7.ValueChanged
        Stat_Val_7.Text = Stat_7.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats7 = Stat_7.Value
        End If


    End Sub

    Private Sub Stat_8_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_8.ValueChanged
        Stat_Val_8.Text = Stat_8.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats8 = Stat_8.Value
        End If


    End Sub

    Private Sub Stat_9_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_9.ValueChanged
        Stat_Val_9.Text = Stat_9.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats9 = Stat_9.Value
        End If


    End Sub

    Private Sub Stat_10_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_10.ValueChanged
        Stat_Val_10.Text = Stat_10.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats10 = Stat_10.Value
        End If


    End Sub

    Private Sub Stat_11_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_11.ValueChanged
        Stat_Val_11.Text = Stat_11.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats11 = Stat_11.Value
        End If


    End Sub

    Private Sub Stat_12_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_12.ValueChanged
        Stat_Val_12.Text = Stat_12.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats12 = Stat_12.Value
        End If


    End Sub

    Private Sub Stat_13_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_13.ValueChanged
        Stat_Val_13.Text = Stat_13.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats13 = Stat_13.Value
        End If


    End Sub

    Private Sub Stat_14_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Stat_14.ValueChanged
        Stat_Val_14.Text = Stat_14.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats14 = Stat_14.Value
        End If


    End Sub

    ''' <summary>
    ''' The HP controls continue the stat numbering. HP_n feeds Stat_Val_(14 + n) and Stats(14 + n),
    ''' so HP_1 maps to Stats15 and HP_4 to Stats18, matching the order Import_btn_Click reads them
    ''' back.
    ''' </summary>
    Private Sub HP_1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles HP_1.ValueChanged
        Stat_Val_15.Text = HP_1.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats15 = HP_1.Value
        End If


    End Sub

    Private Sub HP_2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles HP_2.ValueChanged
        Stat_Val_16.Text = HP_2.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats16 = HP_2.Value
        End If


    End Sub

    Private Sub HP_3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles HP_3.ValueChanged
        Stat_Val_17.Text = HP_3.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats17 = HP_3.Value
        End If


    End Sub

    Private Sub HP_4_ValueChanged(sender As System.Object, e As System.EventArgs) Handles HP_4.ValueChanged
        Stat_Val_18.Text = HP_4.Value
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats18 = HP_4.Value
        End If


    End Sub

    ''' <summary>
    ''' Sets every stat and HP control to 100. Each change raises that control's ValueChanged
    ''' handler, which updates its label and, if List_1 has a selection, the stored value. One click
    ''' thus writes through those handlers to the selected entry.
    ''' </summary>
    Private Sub Max_100_Click(sender As System.Object, e As System.EventArgs) Handles Max_100.Click
        Stat_1.Value = 100
        Stat_2.Value = 100
        Stat_3.Value = 100
        Stat_4.Value = 100
        Stat_5.Value = 100
        Stat_6.Value = 100
        Stat_7.Value = 100
        Stat_8.Value = 100
        Stat_9.Value = 100
        Stat_10.Value = 100
        Stat_11.Value = 100
        Stat_12.Value = 100
        Stat_13.Value = 100
        Stat_14.Value = 100
        HP_1.Value = 100
        HP_2.Value = 100
        HP_3.Value = 100
        HP_4.Value = 100
    End Sub

    ''' <summary>
    ''' Works the same way as Max_100_Click but with 255, so it relies on each of these controls
    ''' accepting 255 as a value.
    ''' </summary>
    Private Sub Max_255_Click(sender As System.Object, e As System.EventArgs) Handles Max_255.Click
        Stat_1.Value = 255
        Stat_2.Value = 255
        Stat_3.Value = 255
        Stat_4.Value = 255
        Stat_5.Value = 255
        Stat_6.Value = 255
        Stat_7.Value = 255
        Stat_8.Value = 255
        Stat_9.Value = 255
        Stat_10.Value = 255
        Stat_11.Value = 255
        Stat_12.Value = 255
        Stat_13.Value = 255
        Stat_14.Value = 255
        HP_1.Value = 255
        HP_2.Value = 255
        HP_3.Value = 255
        HP_4.Value = 255
    End Sub

    ''' <summary>
    ''' Loading goes ahead only when the dialog returns OK and the package's TitleID header equals
    ''' the literal checked below. Otherwise nothing changes and no message is shown.
    ''' </summary>
    Private Sub Load_btn_Click(sender As System.Object, e As System.EventArgs) Handles Load_btn.Click
        OFD.Title = "WWE 2K16 Save Editor - Select Your Game Save"
        OFD.Filter = "WWE2K16 Save Game (SAVEGAME.DAT)|SAVEGAME.DAT"
        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' SR, WWE, B1 and B2 are form-level fields, so opening a second save replaces all
            ' four. The file is opened as an STFS package read with big-endian byte order.
            SR = New Isolib.STFSPackage.Stfs(OFD.FileName, Isolib.STFSPackage.Endian.Big)
            If SR.HeaderData.TitleID = "0000FFFE" Then
                ' The value returned by Extract(0) is handed to WWE2K16. The two RWStream fields
                ' then wrap Block1 and Block2 of that object.
                WWE = New WWE2K16(SR.Extract(0))
                B1 = New Isolib.IOPackage.RWStream(WWE.Block1, True)
                B2 = New Isolib.IOPackage.RWStream(WWE.Block2, True)
                ' The editing tabs and panel are enabled here, after the streams exist, so they
                ' are switched on only for a file that passed the TitleID check.
                TabControl4.Enabled = True
                TabControl2.Enabled = True
                GroupPanel1.Enabled = True
                ' Every fill method runs before any list is loaded, because the Load methods and
                ' the category buttons only read the arrays these calls populate.
                Superstars2()
                Divas2()
                DLCs2()
                Caws2()
                Titles2()
                CTitles2()
                Stables()
                NPCs2()
                Matches2()

                LoadMatches2()

                List_4.SelectedIndex = -1

                Matches2()

                ' PerformClick runs Everyone_btn's Click handler as if the user had pressed the
                ' button, so the first list view comes from that handler.
                Everyone_btn.PerformClick()

                Import_To.Text = "Importing To Slot #1"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the combo's SelectedIndex as the ability value. If the combo has no selection, -1 is
    ''' written.
    ''' </summary>
    Private Sub Abilitiy_1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Abilitiy_1.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.A1 = Abilitiy_1.SelectedIndex
        End If

    End Sub

    Private Sub Abilitiy_2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Abilitiy_2.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.A2 = Abilitiy_2.SelectedIndex
        End If

    End Sub

    Private Sub Abilitiy_3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Abilitiy_3.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.A3 = Abilitiy_3.SelectedIndex
        End If

    End Sub

    Private Sub Abilitiy_4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Abilitiy_4.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.A4 = Abilitiy_4.SelectedIndex
        End If

    End Sub

    Private Sub Abilitiy_5_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Abilitiy_5.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.A5 = Abilitiy_5.SelectedIndex
        End If

    End Sub

    Private Sub Abilitiy_6_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Abilitiy_6.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.A6 = Abilitiy_6.SelectedIndex
        End If

    End Sub

    Private Sub Abilitiy_7_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Abilitiy_7.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.A7 = Abilitiy_7.SelectedIndex
        End If

    End Sub

    Private Sub Abilitiy_8_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Abilitiy_8.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.A8 = Abilitiy_8.SelectedIndex
        End If

    End Sub

    ''' <summary>
    ''' All four category buttons share one shape: clear Import_List and List_1 to List_3, set which
    ''' editing panels apply, load one category into List_1, and select its first item. Clearing
    ''' first matters because the loaders append rather than replace.
    ''' </summary>
    Private Sub Superstar_btn_Click(sender As System.Object, e As System.EventArgs) Handles Superstar_btn.Click
        Import_List.Items.Clear()
        Name_Panel_1.Enabled = True
        Name_Panel_2.Enabled = True
        Name_Panel_3.Enabled = True
        Height_1.Enabled = True
        ' Name and height editing is on and the attire panel is off for Superstars, Divas and
        ' DLCs. Caws_btn_Click flips all five settings.
        Attire_Panel.Enabled = False
        List_1.BringToFront()
        List_1.Items.Clear()
        List_2.Items.Clear()
        List_3.Items.Clear()
        LoadSuperstars2()
        ' Setting index 0 needs at least one loaded item. Once LoadDivas2 has turned on
        ' List_1.Sorted, index 0 is the first item in sort order, not array element 0.
        List_1.SelectedIndex = 0

        ' The count is read after loading, so it reflects exactly the entries the loader added to
        ' the just-cleared list.
        GroupPanel11.Text = "Superstars: " & List_1.Items.Count & " Total Superstars"

    End Sub

    ''' <summary>
    ''' Divas is the only category whose loader sorts List_1 itself. After it runs, List_1 stays
    ''' sorted for the other categories too.
    ''' </summary>
    Private Sub Divas_btn_Click(sender As System.Object, e As System.EventArgs) Handles Divas_btn.Click
        Import_List.Items.Clear()
        Name_Panel_1.Enabled = True
        Name_Panel_2.Enabled = True
        Name_Panel_3.Enabled = True
        Height_1.Enabled = True
        Attire_Panel.Enabled = False
        List_1.BringToFront()
        List_1.Items.Clear()
        List_2.Items.Clear()
        List_3.Items.Clear()
        LoadDivas2()
        List_1.SelectedIndex = 0

        GroupPanel11.Text = "Divas: " & List_1.Items.Count & " Total Divas"

    End Sub

    Private Sub Caws_btn_Click(sender As System.Object, e As System.EventArgs) Handles Caws_btn.Click
        Import_List.Items.Clear()
        Name_Panel_1.Enabled = False
        Name_Panel_2.Enabled = False
        Name_Panel_3.Enabled = False
        Height_1.Enabled = False
        Attire_Panel.Enabled = True
        List_1.BringToFront()
        List_1.Items.Clear()
        List_2.Items.Clear()
        List_3.Items.Clear()
        LoadCaws2()
        List_1.SelectedIndex = 0
        ' Unlike the other category labels this one shows no count. LoadCaws2 always adds exactly
        ' 100 items.
        GroupPanel11.Text = "CAWs"

    End Sub

    Private Sub DLCs_btn_Click(sender As System.Object, e As System.EventArgs) Handles DLCs_btn.Click
        Import_List.Items.Clear()
        Name_Panel_1.Enabled = True
        Name_Panel_2.Enabled = True
        Name_Panel_3.Enabled = True
        Height_1.Enabled = True
        Attire_Panel.Enabled = False
        List_1.BringToFront()
        List_1.Items.Clear()
        List_2.Items.Clear()
        List_3.Items.Clear()
        LoadDLCs2()
        List_1.SelectedIndex = 0
        GroupPanel11.Text = "DLCs: " & List_1.Items.Count & " Total DLCs"

    End Sub

    ''' <summary>
    ''' Copies every field of the selected entry into the editor controls. Each assignment can raise
    ''' that control's change handler, which writes the same value back to the entry, so loading is
    ''' not purely a read. Each stored value must also fit its control's range.
    ''' </summary>
    Private Sub Import_btn_Click(sender As System.Object, e As System.EventArgs) Handles Import_btn.Click
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            ' Names, ENames and IDs are enums. ToString gives the member name, or the number as
            ' digits when no member matches. Replace removes every occurrence of "None" in that
            ' text, so the None member shows as blank.
            Name_List.Text = CType(SelectedWrestler.Wrestler.Name, Names).ToString.Replace("None", String.Empty)
            E_Name_List.Text = CType(SelectedWrestler.Wrestler.NameE, ENames).ToString.Replace("E_None", String.Empty)
            C_List.Text = CType(SelectedWrestler.Wrestler.NameC, IDs).ToString.Replace("None", String.Empty)
            Name_List.Text = CType(SelectedWrestler.Wrestler.Name, Names).ToString.Replace("None", String.Empty)
            E_Name_List.Text = CType(SelectedWrestler.Wrestler.NameE, ENames).ToString.Replace("E_None", String.Empty)
            C_List.Text = CType(SelectedWrestler.Wrestler.NameC, IDs).ToString.Replace("None", String.Empty)
            ' Weight, Gender and the other combos take the stored number directly as a
            ' SelectedIndex. The item order in each combo must match the numbering the entry uses.
            Weight.SelectedIndex = SelectedWrestler.Wrestler.Weight1
            Gender.SelectedIndex = SelectedWrestler.Wrestler.Gender1
            ' Height_1 is filled even for CAW entries, where Caws_btn_Click has disabled it. A
            ' disabled control still accepts a value set from code.
            Height_1.Value = SelectedWrestler.Wrestler.Height
            H_F_Turn.SelectedIndex = SelectedWrestler.Wrestler.FaceHeel
            Brand.SelectedIndex = SelectedWrestler.Wrestler.Brand
            U_Brand.SelectedIndex = SelectedWrestler.Wrestler.BrandU
            ' Note the pairing: Playable shows Unlocked2 and U_Toggle shows Unlocked1.
            Playable.SelectedIndex = SelectedWrestler.Wrestler.Unlocked2
            U_Toggle.SelectedIndex = SelectedWrestler.Wrestler.Unlocked1

            Stat_1.Value = SelectedWrestler.Wrestler.Stats1
            Stat_2.Value = SelectedWrestler.Wrestler.Stats2
            Stat_3.Value = SelectedWrestler.Wrestler.Stats3
            Stat_4.Value = SelectedWrestler.Wrestler.Stats4
            Stat_5.Value = SelectedWrestler.Wrestler.Stats5
            Stat_6.Value = SelectedWrestler.Wrestler.Stats6
            Stat_7.Value = SelectedWrestler.Wrestler.Stats7
            Stat_8.Value = SelectedWrestler.Wrestler.Stats8
            Stat_9.Value = SelectedWrestler.Wrestler.Stats9
            Stat_10.Value = SelectedWrestler.Wrestler.Stats10
            Stat_11.Value = SelectedWrestler.Wrestler.Stats11
            Stat_12.Value = SelectedWrestler.Wrestler.Stats12
            Stat_13.Value = SelectedWrestler.Wrestler.Stats13
            Stat_14.Value = SelectedWrestler.Wrestler.Stats14
            HP_1.Value = SelectedWrestler.Wrestler.Stats15
            HP_2.Value = SelectedWrestler.Wrestler.Stats16
            HP_3.Value = SelectedWrestler.Wrestler.Stats17
            HP_4.Value = SelectedWrestler.Wrestler.Stats18
            Abilitiy_1.SelectedIndex = SelectedWrestler.Wrestler.A1
            Abilitiy_2.SelectedIndex = SelectedWrestler.Wrestler.A2
            Abilitiy_3.SelectedIndex = SelectedWrestler.Wrestler.A3
            Abilitiy_4.SelectedIndex = SelectedWrestler.Wrestler.A4
            Abilitiy_5.SelectedIndex = SelectedWrestler.Wrestler.A5
            Abilitiy_6.SelectedIndex = SelectedWrestler.Wrestler.A6
            Abilitiy_7.SelectedIndex = SelectedWrestler.Wrestler.A7
            Abilitiy_8.SelectedIndex = SelectedWrestler.Wrestler.A8
            ' ID1 to ID10 are shown through the IDs enum the same way as NameC, with None removed
            ' from the displayed text.
            IDs_1.Text = CType(SelectedWrestler.Wrestler.ID1, IDs).ToString.Replace("None", String.Empty)
            IDs_2.Text = CType(SelectedWrestler.Wrestler.ID2, IDs).ToString.Replace("None", String.Empty)
            IDs_3.Text = CType(SelectedWrestler.Wrestler.ID3, IDs).ToString.Replace("None", String.Empty)
            IDs_4.Text = CType(SelectedWrestler.Wrestler.ID4, IDs).ToString.Replace("None", String.Empty)
            IDs_5.Text = CType(SelectedWrestler.Wrestler.ID5, IDs).ToString.Replace("None", String.Empty)
            IDs_6.Text = CType(SelectedWrestler.Wrestler.ID6, IDs).ToString.Replace("None", String.Empty)
            IDs_7.Text = CType(SelectedWrestler.Wrestler.ID7, IDs).ToString.Replace("None", String.Empty)
            IDs_8.Text = CType(SelectedWrestler.Wrestler.ID8, IDs).ToString.Replace("None", String.Empty)
            IDs_9.Text = CType(SelectedWrestler.Wrestler.ID9, IDs).ToString.Replace("None", String.Empty)
            IDs_10.Text = CType(SelectedWrestler.Wrestler.ID10, IDs).ToString.Replace("None", String.Empty)

        End If
    End Sub

    ''' <summary>
    ''' These SelectedIndexChanged handlers follow the stat handlers but have no label to update.
    ''' The combo's index is written to the selected entry, and -1 is written when the combo has no
    ''' selection.
    ''' </summary>
    Private Sub Gender_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Gender.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Gender1 = Gender.SelectedIndex
        End If
    End Sub

    Private Sub Weight_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Weight.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Weight1 = Weight.SelectedIndex
        End If
    End Sub

    Private Sub Brand_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Brand.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Brand = Brand.SelectedIndex
        End If
    End Sub

    Private Sub U_Brand_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles U_Brand.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.BrandU = U_Brand.SelectedIndex
        End If
    End Sub

    Private Sub H_F_Turn_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles H_F_Turn.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.FaceHeel = H_F_Turn.SelectedIndex
        End If
    End Sub
End Class
