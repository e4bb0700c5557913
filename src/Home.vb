Public Class Home
    Private Sub ButtAbout_Click(sender As Object, e As EventArgs) Handles ButtAbout.Click
        about.Show()
        Me.Hide() ' about's Close shows Home again

    End Sub

    Private Sub ButtSuggest_Click(sender As Object, e As EventArgs) Handles ButtSuggest.Click
        suggest.Show()
        Me.Hide() ' suggest's Close shows Home again

    End Sub

    Private Sub ButtHistory_Click(sender As Object, e As EventArgs) Handles ButtHistory.Click
        history.Show() ' Home stays, as history's Close does not show it again

    End Sub
End Class
