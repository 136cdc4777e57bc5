''' <summary>
''' Models one chicken control on a parent whose labels hold shared counters. Hunger and bite timers
''' mark it hungry and shrink its health meter. Clicking the picture while hungry feeds it, refills
''' the meter and advances its growth stage through Grow. From stage 3 a lay timer shows one Harvest
''' egg at a time, and clicking that egg adds points to a parent label and restarts the timer. When
''' the meter empties, the chicken removes itself, updates a parent counter and may open a Point
''' window filled from parent labels.
''' </summary>
Public Class Chicken
    Private xChickenOld As Integer
    Private Health As Integer
    ''' <summary>
    ''' Either damage timer sets this and only a feed clears it, so clicks between damage ticks do
    ''' nothing.
    ''' </summary>
    Private xHungry As Boolean
    Private xFeedCount As Integer
    Private xLayed As Integer
    Private xPos As Integer

    Public Property ChickenOld() As Integer
        Get
            Return xChickenOld
        End Get
        Set(ByVal value As Integer)
            xChickenOld = value
        End Set
    End Property
    Public Property FeedCount() As Integer
        Get
            Return xFeedCount
        End Get
        Set(ByVal value As Integer)
            xFeedCount = value
        End Set
    End Property
    Public Property Layed() As Integer
        Get
            Return xLayed
        End Get
        Set(ByVal value As Integer)
            xLayed = value
        End Set
    End Property
    Public Property Pos() As Integer
        Get
            Return xPos
        End Get
        Set(ByVal value As Integer)
            xPos = value
        End Set
    End Property

    Public Sub TimerChickenHunger_Tick(sender As Object, e As System.EventArgs) Handles TimerChickenHunger.Tick
        xHungry = True
        ChickenDamage()
    End Sub

    Sub ChickenDamage()
        HealthMeter.BackColor = Color.DarkRed
        ' Shrinking Height while moving Top down by the same 5 keeps the meter's bottom edge
        ' fixed. From the full height of 45 it takes nine ticks to reach zero.
        HealthMeter.Height -= 5
        HealthMeter.Top += 5
        Health += 5

        If HealthMeter.Height <= 0 Then
            Me.Hide()
            ' VB converts the label text to a number, subtracts one and writes the result back as
            ' text.
            Me.Parent.Controls.OfType(Of Label)().ElementAt(3).Text -= 1
            ' The Point window appears only when the parent labels at indices 3 and 4 both read
            ' zero.
            If Me.Parent.Controls.OfType(Of Label)().ElementAt(4).Text = 0 And Me.Parent.Controls.OfType(Of Label)().ElementAt(3).Text = 0 Then
                TimerBiten.Stop()
                TimerChickenHunger.Stop()
                Dim NewPoint As New Point()
                NewPoint.PassedText = Me.Parent.Controls.OfType(Of Label)().ElementAt(0).Text
                NewPoint.HighScore = Me.Parent.Controls.OfType(Of Label)().ElementAt(9).Text
                NewPoint.KilledTotals = Convert.ToInt64(Me.Parent.Controls.OfType(Of Label)().ElementAt(1).Text)
                NewPoint.Show()
            End If
            Me.Dispose()
        End If
    End Sub

    Public Sub ChickenFeeded()
        HealthMeter.BackColor = Color.ForestGreen
        HealthMeter.Height = 45
        HealthMeter.Top = 15
     
        xFeedCount = xFeedCount + 1
        ' Only laying sets stage 4, and skipping Grow keeps a fed gold chicken from dropping back
        ' to stage 3.
        If ChickenOld <> 4 Then Grow(xFeedCount)
    End Sub

    ''' <summary>
    ''' One feed gives stage 1, two to four give stage 2, and five or more give stage 3; the fifth
    ''' starts laying.
    ''' </summary>
    Sub Grow(ByVal FeedCount As Integer)
        If FeedCount >= 5 Then
            ChickenOld = 3
            ChickenImage.Image = My.Resources.chicken
            If FeedCount = 5 Then TimerLay.Enabled = True
        ElseIf FeedCount >= 2 Then
            ChickenOld = 2
            ChickenImage.Image = My.Resources.mediumchicken
        Else
            ChickenOld = 1
            ChickenImage.Image = My.Resources.littlechicken
        End If
    End Sub

    Public Sub HarvestEgg()
        For Each ctrl As Object In Me.Controls
            If TypeOf ctrl Is Harvest Then
                ctrl.Dispose()
            End If
        Next
        If ChickenOld >= 4 Then
            ' With the text as a string and the addend numeric, VB adds numerically, so "300" plus
            ' 200 gives 500.
            Me.Parent.Controls.OfType(Of Label)().ElementAt(0).Text += 200
        Else
            Me.Parent.Controls.OfType(Of Label)().ElementAt(0).Text += 100
        End If
        ' Restarting only here means the next egg can come only after this one is harvested.
        TimerLay.Start()

    End Sub

    Private Sub TimerLay_Tick(sender As Object, e As System.EventArgs) Handles TimerLay.Tick
        ' The first egg uses the designer interval, and every later egg comes 5000 ms after
        ' HarvestEgg restarts the timer.
        TimerLay.Interval = 5000

        For Each ctrl As Object In Me.Controls
            If TypeOf ctrl Is Harvest Then
                ctrl.Dispose()
            End If
        Next

        Dim MyHarvest As New Harvest
        AddHandler MyHarvest.Click, AddressOf HarvestEgg
        ' This is checked before the increment, so eggs laid while Layed is 0 to 9 are plain, and
        ' the eleventh and later eggs are gold.
        If Layed >= 10 Then ChickenOld = 4
        Layed = Layed + 1

        If ChickenOld = 4 Then MyHarvest.ShowHarvest("EggGold") Else MyHarvest.ShowHarvest("Egg")
        Me.Controls.Add(MyHarvest)
        ' Stopping after each egg leaves HarvestEgg as the only thing that resumes laying.
        TimerLay.Stop()

    End Sub

    Private Sub ChickenImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChickenImage.Click
        If xHungry Then
            ChickenFeeded()
            xHungry = False
        End If
    End Sub

    Private Sub Chicken_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This covers chickens whose stage was set to 3 or more before loading, since Grow enables
        ' laying only on the fifth feed.
        If ChickenOld >= 3 Then
            TimerLay.Enabled = True
        Else
            TimerLay.Enabled = False
        End If
    End Sub

    Private Sub TimerBiten_Tick(sender As Object, e As System.EventArgs) Handles TimerBiten.Tick
        xHungry = True
        ChickenDamage()
    End Sub
End Class
