' Shows the end-of-game score and updates the stored high score. The caller must set PassedText,
' HighScore and the three totals before the form loads, because Load reads them at once. Load
' weights the totals, adds the game points and writes a new best to HighestScore.txt. Each button
' closes this form and swaps GameForm's content to Home or Main, or quits.
Imports System.IO

Public Class Point
    Private _highScore As String
    Private _CowTotals As Integer
    Private _ChickenTotals As Integer
    Private _KilledTotals As Integer
    Private _passedText As String
    Private xHighScore As Integer


    Public Property PassedText() As String

        Get
            Return _passedText
        End Get

        Set(ByVal value As String)
            _passedText = value
        End Set
    End Property

    Public Property HighScore() As String

        Get
            Return _highScore
        End Get

        Set(ByVal value As String)
            _highScore = value
        End Set
    End Property

    Public Property CowTotals() As Integer
        Get
            Return _CowTotals
        End Get
        Set(ByVal value As Integer)
            _CowTotals = value
        End Set
    End Property

    Public Property ChickenTotals() As Integer
        Get
            Return _ChickenTotals
        End Get
        Set(ByVal value As Integer)
            _ChickenTotals = value
        End Set
    End Property

    Public Property KilledTotals() As Integer
        Get
            Return _KilledTotals
        End Get
        Set(ByVal value As Integer)
            _KilledTotals = value
        End Set
    End Property

    Private Sub Point_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        InitializeComponent()
        Dim home As New Home
        GameForm.Controls.Clear()
        GameForm.Controls.Add(home)
        GameForm.Show()
    End Sub

    ''' <summary>
    ''' HighScore must be non-null and, once spaces are removed, hold more than 13 characters
    ''' followed by a number; otherwise Substring or Convert throws here.
    ''' </summary>
    Private Sub Point_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        GamePoint.Text = PassedText

        ChickenTotal.Text = ChickenTotals * 100
        CowTotal.Text = CowTotals * 100
        Killed.Text = KilledTotals * 1000

        Dim xstring As String
        xstring = Me.HighScore.Replace(" ", "")

        ' Skips the first 13 characters of the space-free text and parses the rest as the previous
        ' best.
        xHighScore = CInt(Convert.ToInt64(xstring.Substring(13, xstring.Length - 13)))


        Dim xtotal As Integer
        ' Example: GamePoint "500", 2 cows, 3 chickens and 1 kill give 500+200+300+1000 = 2000.
        xtotal = CInt(Convert.ToInt64(GamePoint.Text) + Convert.ToInt64(CowTotal.Text) + Convert.ToInt64(ChickenTotal.Text) + Convert.ToInt64(Killed.Text))

        ' A tie does not count as a new best, so the file is only rewritten on a strictly higher
        ' total.
        If xtotal > xHighScore Then
            LblHighScore.Visible = True
            System.IO.File.WriteAllText("HighestScore.txt", xtotal)
        End If
        FinalScore.Text = xtotal


    End Sub

    Private Sub BtnPlayAgain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlayAgain.Click
        ' Close raises FormClosing first, which loads Home into GameForm; the lines below then
        ' replace it with Main.
        Me.Close()
        InitializeComponent()
        Dim main As New Main
        GameForm.Controls.Clear()
        GameForm.Controls.Add(main)
        GameForm.Show()
    End Sub

    Private Sub BtnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMainMenu.Click
        ' The closing handler has already shown Home, so this loads Home a second time.
        Me.Close()
        InitializeComponent()
        Dim home As New Home
        GameForm.Controls.Clear()
        GameForm.Controls.Add(home)
        GameForm.Show()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Application.Exit()
    End Sub
End Class
