''' <summary>
''' Keeps a progress bar and label in step with the track bar; both handlers run the same update, so
''' either event refreshes the display.
''' </summary>
Public Class Stats

    Private Sub MetroTrackBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MetroTrackBar1.Scroll

        ' The track bar's range must fit within the progress bar's range.
        ProgressBarX1.Value = MetroTrackBar1.Value
        LabelX1.Text = MetroTrackBar1.Value

    End Sub

    Private Sub MetroTrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MetroTrackBar1.ValueChanged

        ProgressBarX1.Value = MetroTrackBar1.Value
        LabelX1.Text = MetroTrackBar1.Value


    End Sub
End Class
