''' <summary>
''' Keeps the IDs_List and IDs_Values controls aligned by copying whichever control's new selected
''' index onto the other, so matching positions stay selected together.
''' </summary>
Public Class IDs

    Private Sub IDs_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_List.SelectedIndexChanged
        IDs_Values.SelectedIndex = IDs_List.SelectedIndex
    End Sub

    Private Sub IDs_Values_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDs_Values.SelectedIndexChanged
        IDs_List.SelectedIndex = IDs_Values.SelectedIndex
    End Sub
End Class
