' Shows the best score read from a text file and goes back to a fresh home screen.
Imports System.IO

Public Class HighScore
    Private xHighestScore() As String

    Private Sub HighScore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelScore.BackColor = Color.FromArgb(200, Color.White)

        ' The file is read from the working directory and split on spaces, and only the first
        ' token is shown. A missing file throws here.
        xHighestScore = Split(File.ReadAllText("HighestScore.txt"), " ")
        LabelScore.Text = xHighestScore(0)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Hide()
        Dim Home As New Home
        GameForm.Controls.Add(Home)
    End Sub
End Class
