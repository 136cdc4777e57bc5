''' <summary>
''' Back hides the credits and adds a new Home control to GameForm.
''' </summary>
Public Class Credit

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Hide()
        Dim Home As New Home
        GameForm.Controls.Add(Home)
    End Sub
End Class
