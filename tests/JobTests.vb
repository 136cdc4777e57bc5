Imports ProtectTheGrandpasFarm

''' <summary>One test for each job in shared/JOBS.md, numbered as there.</summary>
Public Class JobTests
    Inherits Farm

    <Fact>
    Public Sub Job1_StartShowsHomeAndCreatesTheScoreFile()
        Dim home = Start()
        Assert.True(home.Visible)
        Assert.Equal("Protect The Grandpa's Farm", Game.Text)
        Assert.Equal("0", File.ReadAllText("HighestScore.txt").Trim())
    End Sub
End Class
