Public Class Main
    ''' <summary>
    ''' Level counter that scales both the kill prize and the bite-timer speed; TimerGlobal_Tick
    ''' raises it to each new tiger's level, and every kill raises it by one more.
    ''' </summary>
    Dim xLevel As Integer = 1
    Dim xCurrentLevel As Integer = 1
    ''' <summary>
    ''' Holds the space-separated tokens of HighestScore.txt; only the first token is shown.
    ''' </summary>
    Dim xHighestScore() As String
    ''' <summary>
    ''' Row i holds the Left and Top pixel position of chicken slot i, so the five rows map to slots
    ''' 0 to 4.
    ''' </summary>
    Dim xCoorChicken As Object = New Integer(4, 1) {{27, 395}, {133, 440}, {252, 419}, {27, 498}, {221, 505}}
    Dim xCoorCow As Object = New Integer(2, 1) {{275, 253}, {445, 264}, {614, 288}}
    ''' <summary>
    ''' Occupancy flags per slot; the buy handlers use indexes 0 to 4 here and 0 to 2 in CoorCow.
    ''' </summary>
    Public CoorChicken(5) As Boolean
    Public CoorCow(3) As Boolean
    Dim i As Integer

    ''' <summary>
    ''' Alpha 200 out of 255 gives each score and statistic panel a semi-opaque white background
    ''' over the form.
    ''' </summary>
    Sub DrawTransparentBG()
        BgScore.BackColor = Color.FromArgb(200, Color.White)
        LabelScore.BackColor = Color.FromArgb(200, Color.White)
        LabelScorePrefix.BackColor = Color.FromArgb(200, Color.White)
        LabelHighest.BackColor = Color.FromArgb(200, Color.White)
        BgStatistic.BackColor = Color.FromArgb(200, Color.White)
        LabelStatistic.BackColor = Color.FromArgb(200, Color.White)

        LabelCow.BackColor = Color.FromArgb(200, Color.White)
        LabelChicken.BackColor = Color.FromArgb(200, Color.White)
        LabelKilled.BackColor = Color.FromArgb(200, Color.White)

        KilledTotal.BackColor = Color.FromArgb(200, Color.White)
        CowTotal.BackColor = Color.FromArgb(200, Color.White)
        ChickenTotal.BackColor = Color.FromArgb(200, Color.White)
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path is relative, so the file is read from the process's working directory.
        xHighestScore = Split(IO.File.ReadAllText("HighestScore.txt"), " ")
        LabelHighest.Text = "Highest Score : " + xHighestScore(0)
        TimerGlobal.Enabled = True

        DrawTransparentBG()
        FarmAnimalTimeStart()

        ' These starting flags are overwritten, because each buy handler rebuilds them from the
        ' Pos of every animal control before choosing a slot.
        CoorChicken(0) = True
        CoorChicken(1) = True
        CoorCow(1) = True
    End Sub


    Private Sub BtnMainQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMainQuit.Click
        FarmAnimalTimeStop()
        TimerGlobal.Stop()

        ' Hands the current label texts to the Point form, which is shown after all timers have
        ' stopped.
        Dim xPointScore As New ProtectTheGrandpasFarm.Point
        xPointScore.PassedText = LabelScore.Text
        xPointScore.HighScore = LabelHighest.Text
        xPointScore.ChickenTotals = ChickenTotal.Text
        xPointScore.CowTotals = CowTotal.Text
        xPointScore.KilledTotals = KilledTotal.Text
        xPointScore.Show()
    End Sub

    Private Sub BtnMainHammer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMainHammer.Click
        Dim xScore As Integer
        ' Each click shrinks the health bar of every Tiger by 5 pixels and moves its top down by
        ' 5, so the bar shortens from the top while its bottom edge stays fixed.
        For Each x As Object In Controls
            If TypeOf (x) Is Tiger Then
                With x
                    .HealthMeter.Height = .HealthMeter.Height - 5
                    .HealthMeter.Top = .HealthMeter.Top + 5

                    If x.HealthMeter.Height <= 0 Then
                        ' Under late binding the string Text is converted to a number, incremented
                        ' and stored back as text, for example "2" becomes "3".
                        KilledTotal.Text += 1
                        x.Dispose()
                        ' The prize grows with both total kills and level, for example a second
                        ' kill at level 3 gives 2 * 3 * 1000 = 6000 points.
                        xScore = KilledTotal.Text * xLevel * 1000
                        LabelScore.Text += xScore
                        MsgBox("You kill the tiger, prized " & xScore)

                        ' Raising the level and restarting TimerGlobal queues the next, stronger
                        ' tiger, while the farm animals return to hunger mode until it appears.
                        xLevel += 1
                        FarmAnimalTimeStart()
                        TimerGlobal.Start()
                    End If
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts every Chicken and Cow back into hunger mode with biting off; the laying and producing
    ''' timers are left as they are.
    ''' </summary>
    Sub FarmAnimalTimeStart()
        For Each x As Object In Controls
            If TypeOf (x) Is Chicken Then
                With x
                    .TimerChickenHunger.Enabled = True
                    .TimerBiten.Enabled = False
                End With
            End If
        Next

        For Each x As Object In Controls
            If TypeOf (x) Is Cow Then
                With x
                    .TimerCowHunger.Enabled = True
                    .TimerBiten.Enabled = False
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unlike FarmAnimalTimeStart, this also turns off the laying and producing timers, so every
    ''' animal timer is halted.
    ''' </summary>
    Sub FarmAnimalTimeStop()
        For Each x As Object In Controls
            If TypeOf (x) Is Chicken Then
                With x
                    .TimerChickenHunger.Enabled = False
                    .TimerBiten.Enabled = False
                    .TimerLay.Enabled = False
                End With
            End If
        Next

        For Each x As Object In Controls
            If TypeOf (x) Is Cow Then
                With x
                    .TimerCowHunger.Enabled = False
                    .TimerBiten.Enabled = False
                    .TimerProduce.Enabled = False
                End With
            End If
        Next
    End Sub

    Private Sub TimerGlobal_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerGlobal.Tick
        ' Each tick spawns one tiger at a fixed spot and then stops the timer, so only one tiger
        ' appears per start.
        Dim xTiger As New Tiger

        xTiger.Left = 503
        xTiger.Top = 406
        xTiger.Level = xLevel + 1
        xLevel = xTiger.Level

        Me.Controls.Add(xTiger)

        TimerGlobal.Stop()
        For Each x As Object In Controls
            If TypeOf (x) Is Cow Then
                With x
                    ' The interval in milliseconds shrinks as the level rises; 5000 / 3 is
                    ' 1666.67, which is rounded to 1667 when stored in the Integer property.
                    .TimerBiten.Interval = 5000 / xLevel
                    .TimerBiten.Enabled = True
                    .TimerCowHunger.Stop()
                End With
            End If
        Next

        For Each x As Object In Controls
            If TypeOf (x) Is Chicken Then
                With x
                    .TimerBiten.Interval = 5000 / xLevel
                    .TimerBiten.Enabled = True
                    .TimerChickenHunger.Stop()
                End With
            End If
        Next
    End Sub

    Private Sub BtnMainChicken_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMainChicken.Click
        For i As Integer = 0 To 4
            CoorChicken(i) = False
        Next

        ' Rebuilds slot occupancy from the animals actually on the form, so slots freed by removed
        ' chickens count as empty again.
        For Each x As Object In Controls
            If TypeOf (x) Is Chicken Then
                CoorChicken(x.Pos) = True
            End If
        Next

        Dim xFullCheck As Integer = 0

        For i As Integer = 0 To 4
            If CoorChicken(i) = True Then
                xFullCheck += 1
            Else
            End If
        Next

        ' All five slots taken means no chicken can be placed.
        If xFullCheck >= 5 Then
            MsgBox("Full")
        Else
            ' The label text is compared numerically, and 1000 points are needed.
            If LabelScore.Text >= 1000 Then
                For i As Integer = 0 To 4
                    ' The new chicken takes the lowest-numbered free slot and its coordinates from
                    ' xCoorChicken.
                    If CoorChicken(i) = False Then
                        Dim xBuyChickenOnFarm As New Chicken

                        xBuyChickenOnFarm.Left = xCoorChicken(i, 0)
                        xBuyChickenOnFarm.Top = xCoorChicken(i, 1)

                        CoorChicken(i) = True
                        xBuyChickenOnFarm.Pos = i
                        xBuyChickenOnFarm.ChickenOld = 1
                        xBuyChickenOnFarm.ChickenImage.Image = My.Resources.littlechicken

                        ' If any Tiger is on the form, the chicken starts in biting mode at the
                        ' current level's interval with hunger stopped. Otherwise hunger stays
                        ' enabled, matching the state of the other animals.
                        For Each x2 As Object In Controls
                            If TypeOf x2 Is Tiger Then
                                xBuyChickenOnFarm.TimerBiten.Interval = 5000 / xLevel
                                xBuyChickenOnFarm.TimerBiten.Enabled = True
                                xBuyChickenOnFarm.TimerChickenHunger.Stop()
                                Exit For
                            Else
                                xBuyChickenOnFarm.TimerChickenHunger.Enabled = True
                            End If
                        Next

                        Controls.Add(xBuyChickenOnFarm)
                        Exit For
                    End If
                Next

                ' Counters are updated only after a slot was free and the score check passed.
                ChickenTotal.Text += 1
                LabelScore.Text -= 1000
            Else
                MsgBox("Not enough point to buy chicken")
            End If
        End If
    End Sub

    Private Sub BtnMainCow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMainCow.Click
        ' Same flow as the chicken purchase but with three slots, xCoorCow positions and a price
        ' of 2000.
        For i As Integer = 0 To 2
            CoorCow(i) = False
        Next

        For Each x As Object In Controls
            If TypeOf (x) Is Cow Then
                CoorCow(x.Pos) = True
            End If
        Next

        Dim xFullCheck As Integer = 0

        For i As Integer = 0 To 2
            If CoorCow(i) = True Then
                xFullCheck += 1
            Else
            End If
        Next

        If xFullCheck >= 3 Then
            MsgBox("Full")
        Else
            If LabelScore.Text >= 2000 Then
                For i As Integer = 0 To 2
                    If CoorCow(i) = False Then
                        Dim xBuyCowOnFarm As New Cow

                        xBuyCowOnFarm.Left = xCoorCow(i, 0)
                        xBuyCowOnFarm.Top = xCoorCow(i, 1)

                        CoorCow(i) = True
                        xBuyCowOnFarm.Pos = i
                        xBuyCowOnFarm.CowOld = 1
                        xBuyCowOnFarm.CowImage.Image = My.Resources.smallcow

                        ' A newly bought cow joins an ongoing tiger attack in biting mode, or
                        ' starts hungry when no tiger is present.
                        For Each x2 As Object In Controls
                            If TypeOf x2 Is Tiger Then
                                xBuyCowOnFarm.TimerBiten.Interval = 5000 / xLevel
                                xBuyCowOnFarm.TimerBiten.Enabled = True
                                xBuyCowOnFarm.TimerCowHunger.Stop()
                                Exit For
                            Else
                                xBuyCowOnFarm.TimerCowHunger.Enabled = True
                            End If
                        Next

                        Controls.Add(xBuyCowOnFarm)
                        Exit For
                    End If
                Next

                CowTotal.Text += 1
                ' The score text is converted to a number, reduced by the cow price and written
                ' back as text.
                LabelScore.Text -= 2000
            Else
                MsgBox("Not enough point to buy cow")
            End If
        End If
    End Sub
End Class
