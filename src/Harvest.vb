''' <summary>
''' A picture box that shows a harvest item picked by a string key and sets a hand cursor on every
''' call. "Egg" and "EggGold" share position (0, 47) and size 20×26, while "Milk" and "MilkGold"
''' share (133, 25) and 25×42, relative to the parent. Any other key shows an error box and leaves
''' the picture unchanged. The integer Value is only stored here.
''' </summary>
Public Class Harvest
    Inherits PictureBox

    Private xImg As Image
    Private xValue As Integer
    Public Property Value() As Integer
        Get
            Return xValue
        End Get
        Set(ByVal value As Integer)
            xValue = value
        End Set
    End Property

    Sub ShowHarvest(ByVal Param As String)
        Me.Cursor = Cursors.Hand
        If Param = "Egg" Then
            MyBase.Image = My.Resources.egg
            MyBase.Left = 0
            MyBase.Top = 47
            MyBase.Width = 20
            MyBase.Height = 26
        ElseIf Param = "EggGold" Then
            MyBase.Image = My.Resources.ultiegg
            MyBase.Left = 0
            MyBase.Top = 47
            MyBase.Width = 20
            MyBase.Height = 26
        ElseIf Param = "Milk" Then
            MyBase.Image = My.Resources.milk
            MyBase.Left = 133
            MyBase.Top = 25
            MyBase.Width = 25
            MyBase.Height = 42
        ElseIf Param = "MilkGold" Then
            MyBase.Image = My.Resources.ultimilk
            MyBase.Left = 133
            MyBase.Top = 25
            MyBase.Width = 25
            MyBase.Height = 42
        Else
            MsgBox("Error !")
        End If
    End Sub

End Class
