''' <summary>
''' Shows one cow whose health meter shrinks on each hunger or bite timer tick and refills when its
''' image is clicked while hungry. Feeds drive growth: the fifth feed makes it age 2 and enables the
''' production timer, and from its eleventh production it is age 3 and yields gold milk. Each
''' production tick places a Harvest control and stops the timer, and clicking that control pays
''' points into the parent's first label and restarts the timer. When the meter empties, the cow
''' decrements a parent label, may open a Point form, and disposes itself.
''' </summary>
Public Class Cow
    Private xCowOld As Integer
    Private Health As Integer
    Private xHungry As Boolean
    Private xFeedCount As Integer
    Private xProduced As Integer
    Private xPos As Integer

    Public Property CowOld() As Integer
        Get
            Return xCowOld
        End Get
        Set(ByVal value As Integer)
            xCowOld = value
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
    Public Property Produced() As Integer
        Get
            Return xProduced
        End Get
        Set(ByVal value As Integer)
            xProduced = value
        End Set
    End Property
    Property Pos() As Integer
        Get
            Return xPos
        End Get
        Set(ByVal value As Integer)
            xPos = value
        End Set
    End Property

    ''' <summary>
    ''' Marks the cow hungry so the next image click counts as a feed, then applies the same damage
    ''' as a bite.
    ''' </summary>
    Sub TimerCowHunger_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerCowHunger.Tick
        xHungry = True
        CowDamage()
    End Sub

    Sub CowDamage()
        Me.HealthMeter.BackColor = Color.DarkRed
        ' Shrinking height and lowering top by the same 5 keeps the bottom edge fixed; a meter
        ' refilled to 45 empties after nine hits.
        Me.HealthMeter.Height -= 5
        Me.HealthMeter.Top += 5
        Health = Health + 5
        If Me.HealthMeter.Height <= 0 Then         'this is if the cow is DEAD
            Me.Hide()
            ' Label text is converted to a number for the subtraction and back to text, so that
            ' label must hold a number.
            Me.Parent.Controls.OfType(Of Label).ElementAt(4).Text -= 1
            ' Both the fifth and fourth parent labels must read 0 before timers stop and the Point
            ' form opens with values from the first, tenth and second labels.
            If Me.Parent.Controls.OfType(Of Label).ElementAt(4).Text = 0 And Me.Parent.Controls.OfType(Of Label).ElementAt(3).Text = 0 Then
                Me.TimerBiten.Stop()
                Me.TimerCowHunger.Stop()
                Dim x As Point
                x = New Point
                x.PassedText = Me.Parent.Controls.OfType(Of Label).ElementAt(0).Text
                x.HighScore = Me.Parent.Controls.OfType(Of Label).ElementAt(9).Text
                x.KilledTotals = Convert.ToInt64(Me.Parent.Controls.OfType(Of Label).ElementAt(1).Text)
                x.Show()
            End If
            Me.Dispose()                        'kill the cow
        End If

    End Sub

    Sub CowFeeded()
        'dapat ito pag clinick ang supot ng feeds
        Me.HealthMeter.BackColor = Color.ForestGreen
        ' Refills to 45, undoing every earlier hit at once.
        HealthMeter.Height = 45
        HealthMeter.Top = 1
        xFeedCount += 1
        ' Age 3 is skipped because Grow would set it back to 2.
        If Not CowOld = 3 Then
            Grow(Me.xFeedCount)
        End If
    End Sub

    Sub Grow(ByVal FeedCount As Integer)
        If FeedCount >= 5 Then
            CowOld = 2
            Me.CowImage.Image = My.Resources.cow
            ' Enabled only on exactly the fifth feed; after that the timer is restarted by
            ' HarvestMilk.
            If FeedCount = 5 Then TimerProduce.Enabled = True
        Else
            CowOld = 1
            Me.CowImage.Image = My.Resources.smallcow
        End If
    End Sub

    Sub HarvestMilk()
        ' Clearing the Harvest control first leaves no stale product on the cow.
        For Each x In Me.Controls
            If TypeOf x Is Harvest Then
                x.Dispose()
            End If
        Next
        'dapat pag kiniwa ang gatas
        If CowOld = 3 Then
            ' Age 3 pays 400, other ages 200.
            With Me.Parent.Controls.OfType(Of Label).ElementAt(0)
                .Text += 400
            End With
        Else
            With Me.Parent.Controls.OfType(Of Label).ElementAt(0)
                .Text += 200
            End With
        End If
        TimerProduce.Start()
    End Sub

    Private Sub TimerProduce_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerProduce.Tick
        ' The first tick uses the designer interval; every later product waits 5000 ms.
        TimerProduce.Interval = 5000
        For Each x In Me.Controls
            If TypeOf x Is Harvest Then
                x.Dispose()
            End If
        Next
        Dim h As New Harvest
        AddHandler h.Click, AddressOf HarvestMilk
        ' Produced is checked before incrementing, so ticks 1 to 10 see 0 to 9 and the eleventh
        ' tick sees 10 and sets age 3.
        If Produced >= 10 Then
            CowOld = 3
        End If
        Produced += 1
        If CowOld = 3 Then
            h.ShowHarvest("MilkGold")
        Else
            h.ShowHarvest("Milk")
        End If

        Me.Controls.Add(h)
        ' Stopping here keeps one product pending until it is harvested.
        TimerProduce.Stop()
    End Sub

    Private Sub CowImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CowImage.Click
        If xHungry Then
            CowFeeded()
            xHungry = False
        End If
    End Sub

    Private Sub Cow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A cow already grown when loaded starts producing immediately.
        If CowOld >= 2 Then
            TimerProduce.Enabled = True
        Else
            TimerProduce.Enabled = False
        End If
    End Sub

    Private Sub TimerBiten_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerBiten.Tick
        xHungry = True
        CowDamage()
    End Sub
End Class
