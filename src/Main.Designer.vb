<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BgScore = New System.Windows.Forms.Label
        Me.LabelScorePrefix = New System.Windows.Forms.Label
        Me.LabelHighest = New System.Windows.Forms.Label
        Me.BgStatistic = New System.Windows.Forms.Label
        Me.BtnMainQuit = New System.Windows.Forms.PictureBox
        Me.BtnMainChicken = New System.Windows.Forms.PictureBox
        Me.BtnMainCow = New System.Windows.Forms.PictureBox
        Me.BtnMainHammer = New System.Windows.Forms.PictureBox
        Me.LabelStatistic = New System.Windows.Forms.Label
        Me.LabelCow = New System.Windows.Forms.Label
        Me.LabelChicken = New System.Windows.Forms.Label
        Me.CowTotal = New System.Windows.Forms.Label
        Me.ChickenTotal = New System.Windows.Forms.Label
        Me.LabelKilled = New System.Windows.Forms.Label
        Me.KilledTotal = New System.Windows.Forms.Label
        Me.TimerGlobal = New System.Windows.Forms.Timer(Me.components)
        Me.LabelScore = New System.Windows.Forms.Label
        Me.Cow2 = New Cow
        Me.Chicken2 = New Chicken
        Me.Chicken1 = New Chicken
        CType(Me.BtnMainQuit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMainChicken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMainCow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMainHammer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BgScore
        '
        Me.BgScore.BackColor = System.Drawing.Color.White
        Me.BgScore.Location = New System.Drawing.Point(0, 10)
        Me.BgScore.Name = "BgScore"
        Me.BgScore.Size = New System.Drawing.Size(279, 67)
        Me.BgScore.TabIndex = 0
        '
        'LabelScorePrefix
        '
        Me.LabelScorePrefix.BackColor = System.Drawing.Color.White
        Me.LabelScorePrefix.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScorePrefix.ForeColor = System.Drawing.Color.DimGray
        Me.LabelScorePrefix.Location = New System.Drawing.Point(68, 13)
        Me.LabelScorePrefix.Name = "LabelScorePrefix"
        Me.LabelScorePrefix.Size = New System.Drawing.Size(198, 34)
        Me.LabelScorePrefix.TabIndex = 1
        Me.LabelScorePrefix.Text = "0 Points"
        Me.LabelScorePrefix.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelHighest
        '
        Me.LabelHighest.BackColor = System.Drawing.Color.White
        Me.LabelHighest.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHighest.ForeColor = System.Drawing.Color.DimGray
        Me.LabelHighest.Location = New System.Drawing.Point(64, 41)
        Me.LabelHighest.Name = "LabelHighest"
        Me.LabelHighest.Size = New System.Drawing.Size(198, 34)
        Me.LabelHighest.TabIndex = 2
        Me.LabelHighest.Text = "Highest Score : 0"
        Me.LabelHighest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BgStatistic
        '
        Me.BgStatistic.BackColor = System.Drawing.Color.White
        Me.BgStatistic.Location = New System.Drawing.Point(441, 498)
        Me.BgStatistic.Name = "BgStatistic"
        Me.BgStatistic.Size = New System.Drawing.Size(341, 91)
        Me.BgStatistic.TabIndex = 3
        '
        'BtnMainQuit
        '
        Me.BtnMainQuit.BackColor = System.Drawing.Color.Transparent
        Me.BtnMainQuit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMainQuit.Image = My.Resources.Resources.btnmainquit
        Me.BtnMainQuit.Location = New System.Drawing.Point(660, 12)
        Me.BtnMainQuit.Name = "BtnMainQuit"
        Me.BtnMainQuit.Size = New System.Drawing.Size(130, 48)
        Me.BtnMainQuit.TabIndex = 4
        Me.BtnMainQuit.TabStop = False
        '
        'BtnMainChicken
        '
        Me.BtnMainChicken.BackColor = System.Drawing.Color.Transparent
        Me.BtnMainChicken.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMainChicken.Image = My.Resources.Resources.btnmainayam
        Me.BtnMainChicken.Location = New System.Drawing.Point(6, 238)
        Me.BtnMainChicken.Name = "BtnMainChicken"
        Me.BtnMainChicken.Size = New System.Drawing.Size(65, 63)
        Me.BtnMainChicken.TabIndex = 5
        Me.BtnMainChicken.TabStop = False
        '
        'BtnMainCow
        '
        Me.BtnMainCow.BackColor = System.Drawing.Color.Transparent
        Me.BtnMainCow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMainCow.Image = My.Resources.Resources.btnmaincow
        Me.BtnMainCow.Location = New System.Drawing.Point(6, 308)
        Me.BtnMainCow.Name = "BtnMainCow"
        Me.BtnMainCow.Size = New System.Drawing.Size(65, 63)
        Me.BtnMainCow.TabIndex = 6
        Me.BtnMainCow.TabStop = False
        '
        'BtnMainHammer
        '
        Me.BtnMainHammer.BackColor = System.Drawing.Color.Transparent
        Me.BtnMainHammer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMainHammer.Image = My.Resources.Resources.hammer
        Me.BtnMainHammer.Location = New System.Drawing.Point(724, 419)
        Me.BtnMainHammer.Name = "BtnMainHammer"
        Me.BtnMainHammer.Size = New System.Drawing.Size(72, 68)
        Me.BtnMainHammer.TabIndex = 7
        Me.BtnMainHammer.TabStop = False
        '
        'LabelStatistic
        '
        Me.LabelStatistic.BackColor = System.Drawing.Color.White
        Me.LabelStatistic.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStatistic.ForeColor = System.Drawing.Color.DimGray
        Me.LabelStatistic.Location = New System.Drawing.Point(449, 501)
        Me.LabelStatistic.Name = "LabelStatistic"
        Me.LabelStatistic.Size = New System.Drawing.Size(89, 34)
        Me.LabelStatistic.TabIndex = 8
        Me.LabelStatistic.Text = "Statistic"
        Me.LabelStatistic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCow
        '
        Me.LabelCow.BackColor = System.Drawing.Color.White
        Me.LabelCow.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCow.ForeColor = System.Drawing.Color.DimGray
        Me.LabelCow.Location = New System.Drawing.Point(451, 529)
        Me.LabelCow.Name = "LabelCow"
        Me.LabelCow.Size = New System.Drawing.Size(87, 34)
        Me.LabelCow.TabIndex = 9
        Me.LabelCow.Text = "Cow total"
        Me.LabelCow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelChicken
        '
        Me.LabelChicken.BackColor = System.Drawing.Color.White
        Me.LabelChicken.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChicken.ForeColor = System.Drawing.Color.DimGray
        Me.LabelChicken.Location = New System.Drawing.Point(451, 554)
        Me.LabelChicken.Name = "LabelChicken"
        Me.LabelChicken.Size = New System.Drawing.Size(87, 34)
        Me.LabelChicken.TabIndex = 10
        Me.LabelChicken.Text = "Chicken total"
        Me.LabelChicken.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CowTotal
        '
        Me.CowTotal.BackColor = System.Drawing.Color.White
        Me.CowTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CowTotal.ForeColor = System.Drawing.Color.DimGray
        Me.CowTotal.Location = New System.Drawing.Point(565, 530)
        Me.CowTotal.Name = "CowTotal"
        Me.CowTotal.Size = New System.Drawing.Size(61, 34)
        Me.CowTotal.TabIndex = 11
        Me.CowTotal.Text = "1"
        Me.CowTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChickenTotal
        '
        Me.ChickenTotal.BackColor = System.Drawing.Color.White
        Me.ChickenTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChickenTotal.ForeColor = System.Drawing.Color.DimGray
        Me.ChickenTotal.Location = New System.Drawing.Point(565, 555)
        Me.ChickenTotal.Name = "ChickenTotal"
        Me.ChickenTotal.Size = New System.Drawing.Size(61, 34)
        Me.ChickenTotal.TabIndex = 12
        Me.ChickenTotal.Text = "2"
        Me.ChickenTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKilled
        '
        Me.LabelKilled.BackColor = System.Drawing.Color.White
        Me.LabelKilled.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKilled.ForeColor = System.Drawing.Color.DimGray
        Me.LabelKilled.Location = New System.Drawing.Point(627, 530)
        Me.LabelKilled.Name = "LabelKilled"
        Me.LabelKilled.Size = New System.Drawing.Size(76, 34)
        Me.LabelKilled.TabIndex = 13
        Me.LabelKilled.Text = "Killed"
        Me.LabelKilled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KilledTotal
        '
        Me.KilledTotal.BackColor = System.Drawing.Color.White
        Me.KilledTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KilledTotal.ForeColor = System.Drawing.Color.DimGray
        Me.KilledTotal.Location = New System.Drawing.Point(709, 529)
        Me.KilledTotal.Name = "KilledTotal"
        Me.KilledTotal.Size = New System.Drawing.Size(61, 34)
        Me.KilledTotal.TabIndex = 14
        Me.KilledTotal.Text = "0"
        Me.KilledTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimerGlobal
        '
        Me.TimerGlobal.Interval = 9000
        '
        'LabelScore
        '
        Me.LabelScore.BackColor = System.Drawing.Color.White
        Me.LabelScore.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScore.ForeColor = System.Drawing.Color.DimGray
        Me.LabelScore.Location = New System.Drawing.Point(96, 12)
        Me.LabelScore.Name = "LabelScore"
        Me.LabelScore.Size = New System.Drawing.Size(95, 34)
        Me.LabelScore.TabIndex = 18
        Me.LabelScore.Text = "0"
        Me.LabelScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cow2
        '
        Me.Cow2.BackColor = System.Drawing.Color.Transparent
        Me.Cow2.CowOld = 2
        Me.Cow2.FeedCount = 5
        Me.Cow2.Location = New System.Drawing.Point(445, 264)
        Me.Cow2.Name = "Cow2"
        Me.Cow2.Pos = 1
        Me.Cow2.Produced = 0
        Me.Cow2.Size = New System.Drawing.Size(164, 83)
        Me.Cow2.TabIndex = 23
        '
        'Chicken2
        '
        Me.Chicken2.BackColor = System.Drawing.Color.Transparent
        Me.Chicken2.ChickenOld = 3
        Me.Chicken2.FeedCount = 5
        Me.Chicken2.Layed = 0
        Me.Chicken2.Location = New System.Drawing.Point(133, 440)
        Me.Chicken2.Name = "Chicken2"
        Me.Chicken2.Pos = 1
        Me.Chicken2.Size = New System.Drawing.Size(100, 80)
        Me.Chicken2.TabIndex = 19
        '
        'Chicken1
        '
        Me.Chicken1.BackColor = System.Drawing.Color.Transparent
        Me.Chicken1.ChickenOld = 3
        Me.Chicken1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chicken1.FeedCount = 5
        Me.Chicken1.Layed = 0
        Me.Chicken1.Location = New System.Drawing.Point(27, 395)
        Me.Chicken1.Name = "Chicken1"
        Me.Chicken1.Pos = 0
        Me.Chicken1.Size = New System.Drawing.Size(100, 80)
        Me.Chicken1.TabIndex = 16
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.main_bg
        Me.Controls.Add(Me.Cow2)
        Me.Controls.Add(Me.Chicken2)
        Me.Controls.Add(Me.LabelScore)
        Me.Controls.Add(Me.Chicken1)
        Me.Controls.Add(Me.KilledTotal)
        Me.Controls.Add(Me.LabelKilled)
        Me.Controls.Add(Me.ChickenTotal)
        Me.Controls.Add(Me.CowTotal)
        Me.Controls.Add(Me.LabelChicken)
        Me.Controls.Add(Me.LabelCow)
        Me.Controls.Add(Me.LabelStatistic)
        Me.Controls.Add(Me.BtnMainHammer)
        Me.Controls.Add(Me.BtnMainCow)
        Me.Controls.Add(Me.BtnMainChicken)
        Me.Controls.Add(Me.BtnMainQuit)
        Me.Controls.Add(Me.BgStatistic)
        Me.Controls.Add(Me.LabelHighest)
        Me.Controls.Add(Me.LabelScorePrefix)
        Me.Controls.Add(Me.BgScore)
        Me.Name = "Main"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.BtnMainQuit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMainChicken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMainCow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMainHammer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BgScore As System.Windows.Forms.Label
    Friend WithEvents LabelHighest As System.Windows.Forms.Label
    Friend WithEvents BgStatistic As System.Windows.Forms.Label
    Friend WithEvents BtnMainQuit As System.Windows.Forms.PictureBox
    Friend WithEvents BtnMainChicken As System.Windows.Forms.PictureBox
    Friend WithEvents BtnMainCow As System.Windows.Forms.PictureBox
    Friend WithEvents BtnMainHammer As System.Windows.Forms.PictureBox
    Friend WithEvents LabelStatistic As System.Windows.Forms.Label
    Friend WithEvents LabelCow As System.Windows.Forms.Label
    Friend WithEvents LabelChicken As System.Windows.Forms.Label
    Friend WithEvents LabelKilled As System.Windows.Forms.Label
    Friend WithEvents TimerGlobal As System.Windows.Forms.Timer
    Friend WithEvents Chicken1 As Chicken
    Public WithEvents LabelScorePrefix As System.Windows.Forms.Label
    Public WithEvents LabelScore As System.Windows.Forms.Label
    Friend WithEvents Chicken2 As Chicken
    Friend WithEvents Cow2 As Cow
    Public WithEvents CowTotal As System.Windows.Forms.Label
    Public WithEvents ChickenTotal As System.Windows.Forms.Label
    Public WithEvents KilledTotal As System.Windows.Forms.Label

End Class
