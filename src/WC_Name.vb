''' <summary>
''' Keeps two lists on the same row: whenever either list's selection changes, its handler copies
''' that selected index onto the other list.
''' </summary>
Public Class WC_Name

    Private Sub IDs_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_List.SelectedIndexChanged
        IDs_Values.SelectedIndex = IDs_List.SelectedIndex

    End Sub

    Private Sub IDs_Values_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_Values.SelectedIndexChanged
        IDs_List.SelectedIndex = IDs_Values.SelectedIndex

    End Sub


End Class
