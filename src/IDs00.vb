''' <summary>
''' Keeps two lists' selections paired by index, so selecting in either selects the same position in
''' the other.
''' </summary>
Public Class IDs00

    Private Sub IDs_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_List.SelectedIndexChanged
        IDs_Values.SelectedIndex = IDs_List.SelectedIndex
    End Sub


    ''' <summary>
    ''' Assumes both lists hold equally many items, or setting the index can fall out of range.
    ''' </summary>
    Private Sub IDs_Values_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_Values.SelectedIndexChanged
        IDs_List.SelectedIndex = IDs_Values.SelectedIndex
    End Sub
End Class
