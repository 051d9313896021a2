''' <summary>
''' Keeps the selections of two lists in step, so choosing an entry in either list selects the entry
''' at the same index in the other.
''' </summary>
Public Class WE_Name

    Private Sub IDs_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_List.SelectedIndexChanged
        IDs_Values.SelectedIndex = IDs_List.SelectedIndex
    End Sub

    Private Sub IDs_Values_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_Values.SelectedIndexChanged
        IDs_List.SelectedIndex = IDs_Values.SelectedIndex
    End Sub
End Class
