' Drives the editor's three views (people, stables and titles): each view button empties the
' lists, reloads one set of entries and selects the first one, which raises that list's selection
' handler to copy the entry's fields into the editor controls. Change handlers on those controls
' write each edit straight back into the object behind the current selection in List_1, List_2 or
' List_3, so edits stay in memory until a save button runs. Save_btn and TitleSave_btn write every
' loaded entry back at its stored offset, then replace the first embedded file in SR with WWE.Save
' and close both. Enum values travel to and from the controls as text, with underscores shown as
' spaces and turned back into underscores before Enum.Parse.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "   Main Save"
    ''' <summary>
    ''' Fills the editor controls from the entry picked in Import_List and shows it as the import
    ''' source. Setting these controls can raise their own change handlers (IDs_1 to IDs_10,
    ''' Playable, U_Toggle). Those handlers write into the wrestler selected in List_1, not into
    ''' this source entry.
    ''' </summary>
    Private Sub Import_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Import_List.SelectedIndexChanged
        ' The controls are filled in a fixed order: names, then the body and status combos, then
        ' stats, abilities and the ten IDs. Stored numbers go straight into SelectedIndex or
        ' Value, so each must lie within its control's item count or range. Unlike
        ' List_1_SelectedIndexChanged, this handler leaves Import_To and the attire controls
        ' untouched.
        If Import_List.SelectedIndex <> -1 Then
            Import_From.Text = Import_List.SelectedItem.ToString
            Dim SelectedWrestler = DirectCast(Import_List.SelectedItem, WList)
            ' An enum value becomes its member name with underscores shown as spaces. A value with
            ' no member name converts to its digits, so an undefined 500 shows "500", which
            ' Enum.Parse in the write-back handlers still accepts as numeric text.
            Name_List.Text = CType(SelectedWrestler.Wrestler.Name, Names).ToString.Replace("_", " ")
            E_Name_List.Text = CType(SelectedWrestler.Wrestler.NameE, ENames).ToString.Replace("_", " ")
            C_List.Text = CType(SelectedWrestler.Wrestler.NameC, IDs).ToString.Replace("_", " ")

            Weight.SelectedIndex = SelectedWrestler.Wrestler.Weight1
            Gender.SelectedIndex = SelectedWrestler.Wrestler.Gender1
            Height_1.Value = SelectedWrestler.Wrestler.Height
            H_F_Turn.SelectedIndex = SelectedWrestler.Wrestler.FaceHeel
            Brand.SelectedIndex = SelectedWrestler.Wrestler.Brand
            U_Brand.SelectedIndex = SelectedWrestler.Wrestler.BrandU
            U_Toggle.SelectedIndex = SelectedWrestler.Wrestler.Unlocked1
            Playable.SelectedIndex = SelectedWrestler.Wrestler.Unlocked2

            ' Stats15 to Stats18 feed the four HP controls, not further Stat controls. Keep this
            ' mapping identical to the one in List_1_SelectedIndexChanged so both views show the
            ' same fields in the same places.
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

            ' Ability values are item indexes, so the order of items in each Abilitiy combo
            ' decides which stored number means which ability.
            Abilitiy_1.SelectedIndex = SelectedWrestler.Wrestler.A1
            Abilitiy_2.SelectedIndex = SelectedWrestler.Wrestler.A2
            Abilitiy_3.SelectedIndex = SelectedWrestler.Wrestler.A3
            Abilitiy_4.SelectedIndex = SelectedWrestler.Wrestler.A4
            Abilitiy_5.SelectedIndex = SelectedWrestler.Wrestler.A5
            Abilitiy_6.SelectedIndex = SelectedWrestler.Wrestler.A6
            Abilitiy_7.SelectedIndex = SelectedWrestler.Wrestler.A7
            Abilitiy_8.SelectedIndex = SelectedWrestler.Wrestler.A8

            IDs_1.Text = CType(SelectedWrestler.Wrestler.ID1, IDs).ToString.Replace("_", " ")
            IDs_2.Text = CType(SelectedWrestler.Wrestler.ID2, IDs).ToString.Replace("_", " ")
            IDs_3.Text = CType(SelectedWrestler.Wrestler.ID3, IDs).ToString.Replace("_", " ")
            IDs_4.Text = CType(SelectedWrestler.Wrestler.ID4, IDs).ToString.Replace("_", " ")
            IDs_5.Text = CType(SelectedWrestler.Wrestler.ID5, IDs).ToString.Replace("_", " ")
            IDs_6.Text = CType(SelectedWrestler.Wrestler.ID6, IDs).ToString.Replace("_", " ")
            IDs_7.Text = CType(SelectedWrestler.Wrestler.ID7, IDs).ToString.Replace("_", " ")
            IDs_8.Text = CType(SelectedWrestler.Wrestler.ID8, IDs).ToString.Replace("_", " ")
            IDs_9.Text = CType(SelectedWrestler.Wrestler.ID9, IDs).ToString.Replace("_", " ")
            IDs_10.Text = CType(SelectedWrestler.Wrestler.ID10, IDs).ToString.Replace("_", " ")
        End If
    End Sub

    Private Sub Everyone_btn_Click(sender As Object, e As EventArgs) Handles Everyone_btn.Click
        ' For the people view, the name panels and Height_1 are enabled and the attire panel is
        ' disabled.
        Name_Panel_1.Enabled = True
        Name_Panel_2.Enabled = True
        Name_Panel_3.Enabled = True
        Height_1.Enabled = True
        Attire_Panel.Enabled = False
        List_1.BringToFront()
        ' Both lists are cleared before the four loads, so entries from an earlier view are not
        ' kept next to the reloaded ones.
        List_1.Items.Clear()
        Import_List.Items.Clear()

        LoadSuperstars2()
        LoadDivas2()
        LoadDLCs2()
        LoadNpcs2()

        ' Selecting the first entry raises List_1_SelectedIndexChanged, which fills the editor, so
        ' the loads must have produced at least one entry. The header then shows the count; for
        ' example, 250 entries give "People [250]".
        List_1.SelectedIndex = 0
        GroupPanel11.Text = "People [" & List_1.Items.Count & "]"
    End Sub

    ''' <summary>
    ''' This handler reverses the display conversion: spaces become underscores, and Enum.Parse
    ''' accepts either a member name or numeric text, so "A B" parses as member A_B. Text that
    ''' matches neither, including an empty string, makes Enum.Parse throw ArgumentException. IDs_2
    ''' to IDs_10 follow the same pattern for their own field.
    ''' </summary>
    Private Sub IDs_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_1.SelectedIndexChanged
        ' The guard skips the write while List_1 has no selection, for example while the list is
        ' empty during a view switch.
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID1 = CType([Enum].Parse(GetType(IDs), IDs_1.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_2.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID2 = CType([Enum].Parse(GetType(IDs), IDs_2.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_3.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID3 = CType([Enum].Parse(GetType(IDs), IDs_3.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_4.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID4 = CType([Enum].Parse(GetType(IDs), IDs_4.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_5.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID5 = CType([Enum].Parse(GetType(IDs), IDs_5.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_6.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID6 = CType([Enum].Parse(GetType(IDs), IDs_6.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_7.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID7 = CType([Enum].Parse(GetType(IDs), IDs_7.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_8.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID8 = CType([Enum].Parse(GetType(IDs), IDs_8.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_9.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID9 = CType([Enum].Parse(GetType(IDs), IDs_9.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub IDs_10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_10.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.ID10 = CType([Enum].Parse(GetType(IDs), IDs_10.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    ''' <summary>
    ''' Unlocked2 receives the raw item index, so the order of Playable's items defines the stored
    ''' numbers. An index of -1 is stored as it is.
    ''' </summary>
    Private Sub Playable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Playable.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.Unlocked2 = Playable.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Unlocked1 receives U_Toggle's item index in the same way, and List_1_SelectedIndexChanged
    ''' later uses that number as the index again.
    ''' </summary>
    Private Sub U_Toggle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles U_Toggle.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            SelectedWrestler.Wrestler.Unlocked1 = U_Toggle.SelectedIndex
        End If
    End Sub

    Private Sub Save_btn_Click(sender As Object, e As EventArgs) Handles Save_btn.Click
        ' Saving needs a file chosen through OFD; when FileName is empty, the button does nothing.
        If Not String.IsNullOrEmpty(OFD.FileName) Then

            ' Every loaded entry, edited or not, is written back with SaveCharacter at the offset
            ' it was read from, one group after another.
            For Each Superstar As WList In Get_Superstars2
                SaveCharacter(Superstar.Offset, Superstar.Wrestler)
            Next

            For Each Diva As WList In Get_Divas2
                SaveCharacter(Diva.Offset, Diva.Wrestler)
            Next

            For Each DLC As WList In Get_DLCs2
                SaveCharacter(DLC.Offset, DLC.Wrestler)
            Next

            For Each Npc As WList In Get_Npcs2
                SaveCharacter(Npc.Offset, Npc.Wrestler)
            Next

            ' Caws2 fills entries 0 to 99 only, the ones LoadCaws2 lists.
            For x As Integer = 0 To 99
                SaveCharacter(Get_Caws2(x).Offset, Get_Caws2(x).Wrestler)
            Next

            ' This step runs only after all SaveCharacter calls, so WWE.Save reflects every edit
            ' when it replaces the first embedded file in SR. Finish and Close then complete SR
            ' before WWE is closed.
            SR.Replace(WWE.Save, SR.EmbeddedFiles(0).Name)
            SR.Finish()
            SR.Close()
            ' Both SR and WWE are closed at this point, so a later save depends on them being
            ' opened again.
            WWE.Close()
        End If
    End Sub
#End Region

#Region "    Stables"
    ''' <summary>
    ''' Switching to the stables view empties all three lists and Import_List, so only stables
    ''' remain afterwards.
    ''' </summary>
    Private Sub Stables_btn_Click(sender As Object, e As EventArgs) Handles Stables_btn.Click
        List_2.BringToFront()
        List_1.Items.Clear()
        List_2.Items.Clear()
        List_3.Items.Clear()
        Import_List.Items.Clear()

        LoadStables()

        ' Selecting the first stable raises List_2_SelectedIndexChanged to fill the stable fields,
        ' which requires LoadStables to have added at least one stable. For example, 12 stables
        ' give "Stables [12]".
        List_2.SelectedIndex = 0
        GroupPanel11.Text = "Stables [" & List_2.Items.Count & "]"
    End Sub

    Private Sub List_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_2.SelectedIndexChanged
        ' Setting these fields raises Team_Name_TextChanged and the Member and M_Number handlers.
        ' They write the same values back into this stable, so loading a stable leaves its data as
        ' it was, provided each member text parses.
        If List_2.SelectedIndex <> -1 Then
            Dim SelectedStable = DirectCast(List_2.SelectedItem, Stable_List)
            Team_Name.Text = SelectedStable.Stab.S_Name

            Member_1.Text = CType(SelectedStable.Stab.Slot_1, IDs).ToString.Replace("_", " ")
            Member_2.Text = CType(SelectedStable.Stab.Slot_2, IDs).ToString.Replace("_", " ")
            Member_3.Text = CType(SelectedStable.Stab.Slot_3, IDs).ToString.Replace("_", " ")
            Member_4.Text = CType(SelectedStable.Stab.Slot_4, IDs).ToString.Replace("_", " ")
            Member_5.Text = CType(SelectedStable.Stab.Slot_5, IDs).ToString.Replace("_", " ")
            ' Slot_Number is used directly as M_Number's item index, so it must lie within
            ' M_Number's items.
            M_Number.SelectedIndex = SelectedStable.Stab.Slot_Number
        End If
    End Sub

    ''' <summary>
    ''' The stable fields write back into the stable selected in List_2, the reverse of what
    ''' List_2_SelectedIndexChanged reads. Members parse as the ID handlers do.
    ''' </summary>
    Private Sub Team_Name_TextChanged(sender As Object, e As EventArgs) Handles Team_Name.TextChanged
        If List_2.SelectedIndex <> -1 Then
            Dim SelectedStable = DirectCast(List_2.SelectedItem, Stable_List)
            SelectedStable.Stab.S_Name = Team_Name.Text
        End If
    End Sub

    Private Sub Member_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Member_1.SelectedIndexChanged
        If List_2.SelectedIndex <> -1 Then
            Dim SelectedStable = DirectCast(List_2.SelectedItem, Stable_List)
            SelectedStable.Stab.Slot_1 = CType([Enum].Parse(GetType(IDs), Member_1.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub Member_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Member_2.SelectedIndexChanged
        If List_2.SelectedIndex <> -1 Then
            Dim SelectedStable = DirectCast(List_2.SelectedItem, Stable_List)
            SelectedStable.Stab.Slot_2 = CType([Enum].Parse(GetType(IDs), Member_2.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub Member_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Member_3.SelectedIndexChanged
        If List_2.SelectedIndex <> -1 Then
            Dim SelectedStable = DirectCast(List_2.SelectedItem, Stable_List)
            SelectedStable.Stab.Slot_3 = CType([Enum].Parse(GetType(IDs), Member_3.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub Member_4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Member_4.SelectedIndexChanged
        If List_2.SelectedIndex <> -1 Then
            Dim SelectedStable = DirectCast(List_2.SelectedItem, Stable_List)
            SelectedStable.Stab.Slot_4 = CType([Enum].Parse(GetType(IDs), Member_4.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub Member_5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Member_5.SelectedIndexChanged
        If List_2.SelectedIndex <> -1 Then
            Dim SelectedStable = DirectCast(List_2.SelectedItem, Stable_List)
            SelectedStable.Stab.Slot_5 = CType([Enum].Parse(GetType(IDs), Member_5.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    ''' <summary>
    ''' Slot_Number holds M_Number's item index, so reordering M_Number's items changes what stored
    ''' numbers mean.
    ''' </summary>
    Private Sub M_Number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles M_Number.SelectedIndexChanged
        If List_2.SelectedIndex <> -1 Then
            Dim SelectedStable = DirectCast(List_2.SelectedItem, Stable_List)
            SelectedStable.Stab.Slot_Number = M_Number.SelectedIndex
        End If
    End Sub
#End Region

#Region "   Titles"
    ''' <summary>
    ''' The titles view clears the same lists as the stables view and then loads titles only.
    ''' </summary>
    Private Sub Titles_btn_Click(sender As Object, e As EventArgs) Handles Titles_btn.Click
        List_3.BringToFront()
        List_1.Items.Clear()
        List_2.Items.Clear()
        List_3.Items.Clear()
        Import_List.Items.Clear()

        LoadTitles2()

        ' Selecting the first title raises List_3_SelectedIndexChanged, which requires LoadTitles2
        ' to have added at least one title. The header then shows the count, for example "Titles
        ' [8]".
        List_3.SelectedIndex = 0
        GroupPanel11.Text = "Titles [" & List_3.Items.Count & "]"
    End Sub

    Private Sub Vacant_btn_Click(sender As Object, e As EventArgs) Handles Vacant_btn.Click
        ' When a combo's selection changes, its Champ handler parses "Vacant" as an IDs member
        ' name and stores it in the title selected in List_3. This is how the button reaches the
        ' title data.
        Champ_1.SelectedItem = "Vacant"
        Champ_2.SelectedItem = "Vacant"
        Champ_3.SelectedItem = "Vacant"
        Champ_4.SelectedItem = "Vacant"
    End Sub

    Private Sub TitleSave_btn_Click(sender As Object, e As EventArgs) Handles TitleSave_btn.Click
        ' Like Save_btn_Click, this does nothing until a file has been chosen through OFD.
        If Not String.IsNullOrEmpty(OFD.FileName) Then

            ' Titles from Get_Titles2 and then those from Get_CTitles2 are written with
            ' WriteTitles at their offsets before the embedded file is replaced.
            For Each Title As Title_List In Get_Titles2
                WriteTitles(Title.Offset, Title.TitleStats)
            Next

            For Each Title As Title_List In Get_CTitles2
                WriteTitles(Title.Offset, Title.TitleStats)
            Next

            ' This uses the same finishing order as Save_btn_Click: all writes first, then
            ' Replace, Finish and Close on SR, and WWE closed last.
            SR.Replace(WWE.Save, SR.EmbeddedFiles(0).Name)
            SR.Finish()
            SR.Close()
            WWE.Close()
        End If
    End Sub

    Private Sub List_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_3.SelectedIndexChanged
        ' Assigning these fields raises the Champ handlers, which write the same values back into
        ' this title.
        If List_3.SelectedIndex <> -1 Then
            Dim SelectedTitle = DirectCast(List_3.SelectedItem, Title_List)
            Champ_1.Text = CType(SelectedTitle.TitleStats.Champion_1, IDs).ToString.Replace("_", " ")
            Champ_2.Text = CType(SelectedTitle.TitleStats.Champion_2, IDs).ToString.Replace("_", " ")
            Champ_3.Text = CType(SelectedTitle.TitleStats.Champion_3, IDs).ToString.Replace("_", " ")
            Champ_4.Text = CType(SelectedTitle.TitleStats.Champion_4, IDs).ToString.Replace("_", " ")

            Champ_Type.SelectedIndex = SelectedTitle.TitleStats.Champion_Type
            ' Champion_Type and Slot1 are used as item indexes, so each must lie within its
            ' combo's items.
            Champ_Slot.SelectedIndex = SelectedTitle.TitleStats.Slot1
        End If
    End Sub

    ''' <summary>
    ''' The holder fields write back into the title selected in List_3, the reverse of what
    ''' List_3_SelectedIndexChanged reads.
    ''' </summary>
    Private Sub Champ_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Champ_1.SelectedIndexChanged
        If List_3.SelectedIndex <> -1 Then
            Dim SelectedTitle = DirectCast(List_3.SelectedItem, Title_List)
            SelectedTitle.TitleStats.Champion_1 = CType([Enum].Parse(GetType(IDs), Champ_1.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub Champ_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Champ_2.SelectedIndexChanged
        If List_3.SelectedIndex <> -1 Then
            Dim SelectedTitle = DirectCast(List_3.SelectedItem, Title_List)
            SelectedTitle.TitleStats.Champion_2 = CType([Enum].Parse(GetType(IDs), Champ_2.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub Champ_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Champ_3.SelectedIndexChanged
        If List_3.SelectedIndex <> -1 Then
            Dim SelectedTitle = DirectCast(List_3.SelectedItem, Title_List)
            SelectedTitle.TitleStats.Champion_3 = CType([Enum].Parse(GetType(IDs), Champ_3.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    Private Sub Champ_4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Champ_4.SelectedIndexChanged
        If List_3.SelectedIndex <> -1 Then
            Dim SelectedTitle = DirectCast(List_3.SelectedItem, Title_List)
            SelectedTitle.TitleStats.Champion_4 = CType([Enum].Parse(GetType(IDs), Champ_4.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    ''' <summary>
    ''' Champion_Type holds Champ_Type's item index, so reordering that combo's items changes what
    ''' stored numbers mean.
    ''' </summary>
    Private Sub Champ_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Champ_Type.SelectedIndexChanged
        If List_3.SelectedIndex <> -1 Then
            Dim SelectedTitle = DirectCast(List_3.SelectedItem, Title_List)
            SelectedTitle.TitleStats.Champion_Type = Champ_Type.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Slot1 holds Champ_Slot's item index, and List_3_SelectedIndexChanged uses that number as the
    ''' index again.
    ''' </summary>
    Private Sub Champ_Slot_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Champ_Slot.SelectedIndexChanged
        If List_3.SelectedIndex <> -1 Then
            Dim SelectedTitle = DirectCast(List_3.SelectedItem, Title_List)
            SelectedTitle.TitleStats.Slot1 = Champ_Slot.SelectedIndex
        End If
    End Sub
#End Region

#Region "   Import Superstar"

    ''' <summary>
    ''' This fills the editor for the entry being edited and names it as the import target.
    ''' Assigning IDs_n, Playable and U_Toggle raises their handlers, which write the same values
    ''' back into this wrestler, since it is the List_1 selection.
    ''' </summary>
    Private Sub List_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_1.SelectedIndexChanged
        If List_1.SelectedIndex <> -1 Then
            Import_To.Text = List_1.SelectedItem.ToString
            Dim SelectedWrestler = DirectCast(List_1.SelectedItem, WList)
            Name_List.Text = CType(SelectedWrestler.Wrestler.Name, Names).ToString.Replace("_", " ")
            E_Name_List.Text = CType(SelectedWrestler.Wrestler.NameE, ENames).ToString.Replace("_", " ")
            C_List.Text = CType(SelectedWrestler.Wrestler.NameC, IDs).ToString.Replace("_", " ")

            Weight.SelectedIndex = SelectedWrestler.Wrestler.Weight1
            Gender.SelectedIndex = SelectedWrestler.Wrestler.Gender1
            Height_1.Value = SelectedWrestler.Wrestler.Height
            H_F_Turn.SelectedIndex = SelectedWrestler.Wrestler.FaceHeel
            Brand.SelectedIndex = SelectedWrestler.Wrestler.Brand
            U_Brand.SelectedIndex = SelectedWrestler.Wrestler.BrandU
            U_Toggle.SelectedIndex = SelectedWrestler.Wrestler.Unlocked1
            Playable.SelectedIndex = SelectedWrestler.Wrestler.Unlocked2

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

            IDs_1.Text = CType(SelectedWrestler.Wrestler.ID1, IDs).ToString.Replace("_", " ")
            IDs_2.Text = CType(SelectedWrestler.Wrestler.ID2, IDs).ToString.Replace("_", " ")
            IDs_3.Text = CType(SelectedWrestler.Wrestler.ID3, IDs).ToString.Replace("_", " ")
            IDs_4.Text = CType(SelectedWrestler.Wrestler.ID4, IDs).ToString.Replace("_", " ")
            IDs_5.Text = CType(SelectedWrestler.Wrestler.ID5, IDs).ToString.Replace("_", " ")
            IDs_6.Text = CType(SelectedWrestler.Wrestler.ID6, IDs).ToString.Replace("_", " ")
            IDs_7.Text = CType(SelectedWrestler.Wrestler.ID7, IDs).ToString.Replace("_", " ")
            IDs_8.Text = CType(SelectedWrestler.Wrestler.ID8, IDs).ToString.Replace("_", " ")
            IDs_9.Text = CType(SelectedWrestler.Wrestler.ID9, IDs).ToString.Replace("_", " ")
            IDs_10.Text = CType(SelectedWrestler.Wrestler.ID10, IDs).ToString.Replace("_", " ")

            ' Attire_1 acts as a flag: 0 leaves the toggle unchecked, and any other value, for
            ' example 3, checks it. Attire_2 is shown as an IDs name, like the other ID fields.
            Attire_Toggle.Checked = SelectedWrestler.Wrestler.Attire_1 <> 0
            Attire_List.Text = CType(SelectedWrestler.Wrestler.Attire_2, IDs).ToString.Replace("_", " ")
        End If
    End Sub

#End Region


End Class
