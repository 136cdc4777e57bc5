''' <summary>
''' Back hides this screen and adds a fresh Home to GameForm.
''' </summary>
Public Class HowToPlay

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Hide()
        Dim Home As New Home
        GameForm.Controls.Add(Home)
    End Sub
End Class
