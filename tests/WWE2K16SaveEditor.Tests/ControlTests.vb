''' <summary>The small user controls: paired lists stay on one index, Stats drives bar and label.</summary>
Public Class ControlTests
    <Fact>
    Public Sub PairedListsKeepOneIndex()
        Ui.Run(Sub()
            Dim pairs As New List(Of Tuple(Of ComboBox, ComboBox))
            Dim a As New IDs : pairs.Add(Tuple.Create(Of ComboBox, ComboBox)(a.IDs_List, a.IDs_Values))
            Dim b As New IDs00 : pairs.Add(Tuple.Create(Of ComboBox, ComboBox)(b.IDs_List, b.IDs_Values))
            Dim c As New W_Name : pairs.Add(Tuple.Create(Of ComboBox, ComboBox)(c.IDs_List, c.IDs_Values))
            Dim d As New WE_Name : pairs.Add(Tuple.Create(Of ComboBox, ComboBox)(d.IDs_List, d.IDs_Values))
            Dim e As New WC_Name : pairs.Add(Tuple.Create(Of ComboBox, ComboBox)(e.IDs_List, e.IDs_Values))
            For Each pair In pairs
                pair.Item1.Items.Clear() : pair.Item2.Items.Clear()
                pair.Item1.Items.AddRange({"a", "b", "c"})
                pair.Item2.Items.AddRange({"1", "2", "3"})
                pair.Item1.SelectedIndex = 2
                Assert.Equal(2, pair.Item2.SelectedIndex)
                pair.Item2.SelectedIndex = 1
                Assert.Equal(1, pair.Item1.SelectedIndex)
            Next
        End Sub)
    End Sub

    <Fact>
    Public Sub PairedListsGiveEachNameItsOwnValue()
        Ui.Run(Sub()
            Dim events As New IDs
            For Each pick In {("Referee Stop (80)", "80"), ("Double Clothesline (84)", "84"), ("Reversal (90)", "90"),
                              ("Facing Opponent While Leaning On Cage (1107)", "1107")}
                events.IDs_List.SelectedItem = pick.Item1
                Assert.Equal(pick.Item2, events.IDs_Values.Text)
            Next
            Dim names As New WC_Name
            names.IDs_List.SelectedItem = "Brad Hawk"
            Assert.EndsWith("bradha", names.IDs_Values.Text)
            names.IDs_List.SelectedIndex = names.IDs_List.Items.Count - 1
            Assert.Equal(names.IDs_List.SelectedIndex, names.IDs_Values.SelectedIndex)
        End Sub)
    End Sub

    <Fact>
    Public Sub StatsMovesItsBarAndLabel()
        Ui.Run(Sub()
            Dim stat As New Stats
            stat.MetroTrackBar1.Value = 40
            Assert.Equal(40, stat.ProgressBarX1.Value)
            Assert.Equal("40", stat.LabelX1.Text)
        End Sub)
    End Sub
End Class
