Public Class W_Name
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub IDs_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_List.SelectedIndexChanged
        ' Mirrors the selected position onto IDs_Values, so both lists must hold their matching
        ' entries at the same index.
        IDs_Values.SelectedIndex = IDs_List.SelectedIndex
    End Sub

    Private Sub IDs_Values_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_Values.SelectedIndexChanged
        ' Reverse direction of the pairing, keeping IDs_List aligned whichever list the user
        ' clicks.
        IDs_List.SelectedIndex = IDs_Values.SelectedIndex
    End Sub
End Class
