''' <summary>
''' Main menu whose buttons react on mouse release. Close ends the whole process at once with End.
''' Each other button hides this menu and adds a newly created screen to GameForm's controls.
''' Screens are never reused, so the hidden menu stays in that collection, and each round trip
''' through a back button that builds a new Home adds more controls.
''' </summary>
Public Class Home
    Private Sub BtnClose_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnClose.MouseUp
        End
    End Sub

    Private Sub BtnHomeStart_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnHomeStart.MouseUp
        Me.Hide()
        Dim Main As New Main
        GameForm.Controls.Add(Main)
    End Sub

    Private Sub BtnHomeHighest_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnHomeHighest.MouseUp
        Me.Hide()
        Dim Highest As New HighScore
        GameForm.Controls.Add(Highest)
    End Sub

    Private Sub BtnHomeHowto_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnHomeHowto.MouseUp
        Me.Hide()
        Dim howto As New HowToPlay
        GameForm.Controls.Add(howto)
    End Sub

    Private Sub BtnHomeCredits_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnHomeCredits.MouseUp
        Me.Hide()
        Dim Credits As New Credit
        GameForm.Controls.Add(Credits)
    End Sub
End Class
