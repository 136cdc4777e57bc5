Imports ProtectTheGrandpasFarm

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests
    Inherits Farm

    <Fact>
    Public Sub AnimalsGrowByFeedsAndOnlyAHungryClickCounts()
        Dim main = StartGame()
        ' 3000 buys one chicken (1000) and one cow (2000), both at stage 1.
        main.LabelScore.Text = "3000"
        Click(main.BtnMainChicken)
        Click(main.BtnMainCow)
        Dim chick = main.Controls.OfType(Of Chicken)().Single(Function(c) c.Pos = 2)
        Dim calf = main.Controls.OfType(Of Cow)().Single(Function(c) c.Pos = 0)
        Dim chickStages As New List(Of Integer), calfStages As New List(Of Integer)
        ' Each round makes the animal hungry, then feeds it: the chick reaches stage 2 on its
        ' second feed and 3 on its fifth, the calf 2 on its fifth, and those stages start laying
        ' and milking.
        For i = 1 To 5
            Tick(chick.TimerChickenHunger)
            Click(chick.ChickenImage)
            chickStages.Add(chick.ChickenOld)
            Tick(calf.TimerCowHunger)
            Click(calf.CowImage)
            calfStages.Add(calf.CowOld)
        Next
        Assert.Equal({1, 2, 2, 2, 3}, chickStages)
        Assert.Equal({1, 1, 1, 1, 2}, calfStages)
        Assert.True(chick.TimerLay.Enabled)
        Assert.True(calf.TimerProduce.Enabled)
        ' A click with no hunger tick before it is not a feed, so FeedCount stays at five.
        Click(chick.ChickenImage)
        Assert.Equal(5, chick.FeedCount)
    End Sub

    <Fact>
    Public Sub AfterTenHarvestsGoldEggsAndMilkPayDouble()
        Dim main = StartGame()
        ' Ten past harvests make the next ones gold: stages move to 4 and 3, and the pair pay 600,
        ' twice 100 + 200.
        main.Chicken1.Layed = 10
        main.Cow2.Produced = 10
        Tick(main.Chicken1.TimerLay)
        Tick(main.Cow2.TimerProduce)
        Assert.Equal(4, main.Chicken1.ChickenOld)
        Assert.Equal(3, main.Cow2.CowOld)
        Click(main.Chicken1.Controls.OfType(Of Harvest)().Single())
        Click(main.Cow2.Controls.OfType(Of Harvest)().Single())
        Assert.Equal(600, Score(main))
    End Sub

    <Fact>
    Public Sub HarvestShowsAnErrorForAnUnknownKind()
        Dim unknown As New Harvest
        Assert.Equal({"Error !"}, Boxes(Sub() unknown.ShowHarvest("egg")))
        Assert.Null(unknown.Image)
    End Sub

    <Fact>
    Public Sub PurchasesFillTheFreeSlotsAndRefuseWhenShortOrFull()
        Dim main = StartGame()
        ' 1999 is one short of a cow; it still buys a chicken, then 6000 buys exactly two chickens
        ' and two cows, filling five chicken and three cow slots.
        main.LabelScore.Text = "1999"
        Assert.Equal({"Not enough point to buy cow"}, Boxes(Sub() Click(main.BtnMainCow)))
        Assert.Equal({"1", "2"}, {main.CowTotal.Text, main.ChickenTotal.Text})
        Click(main.BtnMainChicken)
        main.LabelScore.Text = "6000"
        Click(main.BtnMainChicken)
        Click(main.BtnMainChicken)
        Click(main.BtnMainCow)
        Click(main.BtnMainCow)
        Assert.Equal({"Full", "Full"}, Boxes(Sub()
                                                 Click(main.BtnMainChicken)
                                                 Click(main.BtnMainCow)
                                             End Sub))
        Assert.Equal({"3", "5"}, {main.CowTotal.Text, main.ChickenTotal.Text})
        Assert.Equal(0, Score(main))

        ' The dead first chicken frees slot 0; at score 0 buying is refused, and at 1000 the new
        ' chicken takes slot 0's spot.
        Tick(main.Chicken1.TimerChickenHunger, 9)
        Assert.Equal({"Not enough point to buy chicken"}, Boxes(Sub() Click(main.BtnMainChicken)))
        main.LabelScore.Text = "1000"
        Click(main.BtnMainChicken)
        Assert.Equal(New Drawing.Point(27, 395), main.Controls.OfType(Of Chicken)().Single(Function(c) c.Pos = 0).Location)
    End Sub

    <Fact>
    Public Sub AnimalsBoughtUnderATigerAreOnlyBitten()
        Dim main = StartGame()
        ' Chickens bought under the tiger skip hunger and are bitten at its 2500 ms; the first
        ' takes Pos 2, the second Pos 3.
        Tick(main.TimerGlobal)
        main.LabelScore.Text = "2000"
        Click(main.BtnMainChicken)
        Click(main.BtnMainChicken)
        Dim second = main.Controls.OfType(Of Chicken)().Single(Function(c) c.Pos = 3)
        Assert.False(second.TimerChickenHunger.Enabled)
        Assert.True(second.TimerBiten.Enabled)
        Assert.Equal(2500, second.TimerBiten.Interval)
    End Sub

    <Fact>
    Public Sub EachTigerComesAtAHigherLevelBitesFasterAndPaysMore()
        Dim main = StartGame()
        Tick(main.TimerGlobal)
        ' The kill restores the cow's hunger and stops its bites. Against level 2's 2500 ms and
        ' 2000 points, the level 4 tiger bites every 1250 ms and pays 8000, for 10000.
        HammerTheTiger(main)
        Assert.True(main.Cow2.TimerCowHunger.Enabled)
        Assert.False(main.Cow2.TimerBiten.Enabled)
        Tick(main.TimerGlobal)
        Assert.Equal(4, main.Controls.OfType(Of Tiger)().Single().Level)
        Assert.Equal(1250, main.Cow2.TimerBiten.Interval)
        Assert.Equal({"You kill the tiger, prized 8000"}, HammerTheTiger(main))
        Assert.Equal(10000, Score(main))
    End Sub

    <Fact>
    Public Sub TheGameEndsOnlyWhenChickensAndCowsAreAllGone()
        Dim main = StartGame()
        main.LabelScore.Text = "500"
        main.KilledTotal.Text = "2"
        ' Point opens only after the last chicken; its 2500 is the 500 score plus 2 kills × 1000,
        ' with no animals left.
        Tick(main.Cow2.TimerCowHunger, 9)
        Tick(main.Chicken1.TimerChickenHunger, 9)
        Assert.Empty(Application.OpenForms.OfType(Of Point)())
        Tick(main.Chicken2.TimerChickenHunger, 9)
        Dim point = PointWindow()
        Assert.Equal({"500", "2000", "2500"}, {point.GamePoint.Text, point.Killed.Text, point.FinalScore.Text})
    End Sub

    <Fact>
    Public Sub ATieWithTheBestScoreIsNotSaved()
        File.WriteAllText("HighestScore.txt", "300")
        ' Quitting at once gives 0 + 200 + 100 = 300, equal to the saved 300, so it is not a new
        ' best and the file is kept.
        Click(StartGame().BtnMainQuit)
        Dim point = PointWindow()
        Assert.Equal("300", point.FinalScore.Text)
        Assert.False(point.LblHighScore.Visible)
        Assert.Equal("300", File.ReadAllText("HighestScore.txt"))
    End Sub

    <Fact>
    Public Sub PlayAgainStartsANewGameAndMainMenuShowsHome()
        Dim main = StartGame()
        ' Quitting gives 900 + 200 + 100 = 1200, beating the 0 Load wrote, so the new game shows
        ' 1200 as the best.
        main.LabelScore.Text = "900"
        Click(main.BtnMainQuit)
        Click(PointWindow().BtnPlayAgain)
        Dim again = Shown(Of Main)()
        Assert.Equal("0", again.LabelScore.Text)
        Assert.Equal("Highest Score : 1200", again.LabelHighest.Text)
        Click(again.BtnMainQuit)
        Click(PointWindow().BtnMainMenu)
        Assert.True(Shown(Of Home)().Visible)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Using program = Launch()
            ' Each click waits for its titled window, so the third waits until Point is open; the
            ' program must then exit with code 0.
            ClickWindow(Title, 600, 310)
            ClickWindow(Title, 720, 35)
            ClickWindow("Point", 279, 450)
            Assert.True(Ends(program))
        End Using
    End Sub
End Class
