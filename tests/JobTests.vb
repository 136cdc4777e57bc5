Imports ProtectTheGrandpasFarm

''' <summary>One test for each job in shared/JOBS.md, numbered as there.</summary>
Public Class JobTests
    Inherits Farm

    <Fact>
    Public Sub Job1_StartShowsHomeAndCreatesTheScoreFile()
        ' Start shows GameForm, whose Load writes HighestScore.txt into this test's fresh working
        ' directory, so a first run finds 0 there.
        Dim home = Start()
        Assert.True(home.Visible)
        Assert.Equal(Title, Game.Text)
        Assert.Equal("0", File.ReadAllText("HighestScore.txt").Trim())
    End Sub

    <Fact>
    Public Sub Job2_CloseButtonEndsTheProgram()
        ' Runs the real program under mono in its own process, because xdotool clicks a visible
        ' window rather than the shared GameForm; Ends kills it after ten seconds.
        Using program = Launch()
            ClickWindow(Title, 770, 34)
            Assert.True(Ends(program))
        End Using
    End Sub

    <Fact>
    Public Sub Job3_HowToPlayShowsItsPicturesAndGoesBack()
        MouseUp(Start().BtnHomeHowto)
        Dim howto = Shown(Of HowToPlay)()
        Assert.NotNull(howto.BannerHowto.Image)
        Assert.NotNull(howto.HowtoContent.Image)
        ' Back must hide this screen and show a Home other than GameForm's Home1, since the
        ' handler builds a new one.
        AssertBackGoesHome(howto, howto.btnBack)
    End Sub

    <Fact>
    Public Sub Job4_HighScoreShowsTheSavedNumberAndGoesBack()
        ' Written before Start and expected back unchanged, so Load must leave an existing file
        ' alone.
        File.WriteAllText("HighestScore.txt", "4500")
        MouseUp(Start().BtnHomeHighest)
        Dim highest = Shown(Of HighScore)()
        Assert.Equal("4500", highest.LabelScore.Text)
        AssertBackGoesHome(highest, highest.btnBack)
    End Sub

    <Fact>
    Public Sub Job5_CreditsGoBack()
        MouseUp(Start().BtnHomeCredits)
        Dim credits = Shown(Of Credit)()
        AssertBackGoesHome(credits, credits.btnBack)
    End Sub

    <Fact>
    Public Sub Job6_StartGameShowsTheFarm()
        ' The saved 700 appears in the farm's header; play starts at 0 with two chickens at stage
        ' 3, one cow at stage 2 and the timers running.
        File.WriteAllText("HighestScore.txt", "700")
        Dim main = StartGame()
        Assert.False(Game.Home1.Visible)
        Assert.Equal("0", main.LabelScore.Text)
        Assert.Equal("Highest Score : 700", main.LabelHighest.Text)
        Assert.Equal({3, 3}, main.Controls.OfType(Of Chicken)().Select(Function(c) c.ChickenOld))
        Assert.Equal(2, main.Controls.OfType(Of Cow)().Single().CowOld)
        Assert.Equal({"1", "2", "0"}, {main.CowTotal.Text, main.ChickenTotal.Text, main.KilledTotal.Text})
        Assert.True(main.TimerGlobal.Enabled)
        Assert.True(main.Chicken1.TimerChickenHunger.Enabled)
        Assert.True(main.Cow2.TimerCowHunger.Enabled)
    End Sub

    <Fact>
    Public Sub Job7_HungerDrainsAndFeedingRefills()
        Dim chicken = StartGame().Chicken1
        ' One hunger tick leaves the meter at 40; a click while hungry adds 5, giving 45, and
        ' raises FeedCount to 6.
        Tick(chicken.TimerChickenHunger)
        Assert.Equal(40, chicken.HealthMeter.Height)
        Click(chicken.ChickenImage)
        Assert.Equal(45, chicken.HealthMeter.Height)
        Assert.Equal(6, chicken.FeedCount)
    End Sub

    <Fact>
    Public Sub Job8_EggsAndMilkPayWhenClicked()
        Dim main = StartGame()
        ' The lay tick puts out an egg; the hunger tick makes the next click a feed, and laying
        ' must stay stopped through it while the egg waits.
        Tick(main.Chicken1.TimerLay)
        Tick(main.Chicken1.TimerChickenHunger)
        Click(main.Chicken1.ChickenImage)
        Assert.False(main.Chicken1.TimerLay.Enabled)
        ' The egg pays 100, goes away and restarts laying at 5000 ms; the milk then pays 200, so
        ' the score is 300.
        Click(main.Chicken1.Controls.OfType(Of Harvest)().Single())
        Assert.Equal(100, Score(main))
        Assert.Empty(main.Chicken1.Controls.OfType(Of Harvest)())
        Assert.True(main.Chicken1.TimerLay.Enabled)
        Assert.Equal(5000, main.Chicken1.TimerLay.Interval)
        Tick(main.Cow2.TimerProduce)
        Click(main.Cow2.Controls.OfType(Of Harvest)().Single())
        Assert.Equal(300, Score(main))
        Assert.Equal(5000, main.Cow2.TimerProduce.Interval)
    End Sub

    <Fact>
    Public Sub Job9_BuyAChicken()
        Dim main = StartGame()
        ' The score label is the purse: 1000 is exactly a chicken's price, leaving 0, and the
        ' chick takes free slot Pos 2 at stage 1.
        main.LabelScore.Text = "1000"
        Click(main.BtnMainChicken)
        Dim bought = main.Controls.OfType(Of Chicken)().Single(Function(c) c.Pos = 2)
        Assert.Equal(New Drawing.Point(252, 419), bought.Location)
        Assert.Equal(1, bought.ChickenOld)
        Assert.True(bought.TimerChickenHunger.Enabled)
        Assert.Equal("3", main.ChickenTotal.Text)
        Assert.Equal(0, Score(main))
    End Sub

    <Fact>
    Public Sub Job10_BuyACow()
        Dim main = StartGame()
        ' 2000 is exactly a cow's price; the calf goes into free slot Pos 0.
        main.LabelScore.Text = "2000"
        Click(main.BtnMainCow)
        Dim bought = main.Controls.OfType(Of Cow)().Single(Function(c) c.Pos = 0)
        Assert.Equal(New Drawing.Point(275, 253), bought.Location)
        Assert.Equal(1, bought.CowOld)
        Assert.True(bought.TimerCowHunger.Enabled)
        Assert.Equal("2", main.CowTotal.Text)
        Assert.Equal(0, Score(main))
    End Sub

    <Fact>
    Public Sub Job11_TigerBitesUntilTheHammerKillsIt()
        Dim main = StartGame()
        ' One global tick brings a level 2 tiger, which pauses the global and hunger timers and
        ' makes bites come every 2500 ms.
        Tick(main.TimerGlobal)
        Dim tiger = main.Controls.OfType(Of Tiger)().Single()
        Assert.Equal(2, tiger.Level)
        Assert.False(main.TimerGlobal.Enabled)
        Assert.False(main.Cow2.TimerCowHunger.Enabled)
        Assert.Equal(2500, main.Chicken1.TimerBiten.Interval)
        Tick(main.Chicken1.TimerBiten)
        Assert.Equal(40, main.Chicken1.HealthMeter.Height)
        ' Nine hammer clicks kill it: the tiger is disposed, 2000 is added, the kill count rises
        ' and the global timer resumes.
        Assert.Equal({"You kill the tiger, prized 2000"}, HammerTheTiger(main))
        Assert.True(tiger.IsDisposed)
        Assert.Equal(2000, Score(main))
        Assert.Equal("1", main.KilledTotal.Text)
        Assert.True(main.TimerGlobal.Enabled)
    End Sub

    <Fact>
    Public Sub Job12_DeadAnimalsLeaveAndTheLastOneEndsTheGame()
        Dim main = StartGame()
        Dim first = main.Chicken1
        ' Nine hunger ticks empty a meter; the dead chicken is disposed and the count drops to 1.
        Tick(first.TimerChickenHunger, 9)
        Assert.True(first.IsDisposed)
        Assert.Equal("1", main.ChickenTotal.Text)
        Tick(main.Chicken2.TimerChickenHunger, 9)
        ' No Point window while the cow lives; only the last animal's death opens it.
        Assert.Empty(Application.OpenForms.OfType(Of Point)())
        Tick(main.Cow2.TimerCowHunger, 9)
        Assert.Equal({"0", "0"}, {main.ChickenTotal.Text, main.CowTotal.Text})
        Assert.Single(Application.OpenForms.OfType(Of Point)())
    End Sub

    <Fact>
    Public Sub Job13_QuitStopsTheFarmAndOpensThePointWindow()
        Dim main = StartGame()
        main.LabelScore.Text = "300"
        Click(main.BtnMainQuit)
        Dim point = PointWindow()
        ' After the score come 200 for the two living chickens and 100 for the cow.
        Assert.Equal({"300", "200", "100"}, {point.GamePoint.Text, point.ChickenTotal.Text, point.CowTotal.Text})
        Assert.False(main.TimerGlobal.Enabled)
        Assert.False(main.Chicken1.TimerChickenHunger.Enabled)
        Assert.False(main.Cow2.TimerProduce.Enabled)
    End Sub

    <Fact>
    Public Sub Job14_PointAddsUpSavesABetterScoreAndClosesToHome()
        ' 250 + 200 + 100 + 3 kills × 1000 = 3550 beats the saved 1000, so the label shows and the
        ' file is rewritten; closing Point returns to Home.
        File.WriteAllText("HighestScore.txt", "1000")
        Dim main = StartGame()
        main.LabelScore.Text = "250"
        main.KilledTotal.Text = "3"
        Click(main.BtnMainQuit)
        Dim point = PointWindow()
        Assert.Equal({"250", "200", "100", "3000", "3550"}, {point.GamePoint.Text, point.ChickenTotal.Text, point.CowTotal.Text, point.Killed.Text, point.FinalScore.Text})
        Assert.True(point.LblHighScore.Visible)
        Assert.Equal("3550", File.ReadAllText("HighestScore.txt"))
        point.Close()
        Assert.True(Shown(Of Home)().Visible)
    End Sub
End Class
