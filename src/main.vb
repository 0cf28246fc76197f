Public Class main

    Private Sub timerbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerbutt.Click
        timertool.Show() ' show the Automatic Shutdown window; closing it only hides it
    End Sub
End Class
