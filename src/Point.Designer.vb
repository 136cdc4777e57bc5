<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Point
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelFinalScore = New System.Windows.Forms.Label()
        Me.GroupGameScore = New System.Windows.Forms.GroupBox()
        Me.Killed = New System.Windows.Forms.Label()
        Me.CowTotal = New System.Windows.Forms.Label()
        Me.ChickenTotal = New System.Windows.Forms.Label()
        Me.GamePoint = New System.Windows.Forms.Label()
        Me.LabelKilledTotal = New System.Windows.Forms.Label()
        Me.LabelCowTotal = New System.Windows.Forms.Label()
        Me.LabelChickenTotal = New System.Windows.Forms.Label()
        Me.LabelGamePoint = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FinalScore = New System.Windows.Forms.Label()
        Me.BtnPlayAgain = New System.Windows.Forms.Button()
        Me.BtnMainMenu = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblHighScore = New System.Windows.Forms.Label()
        Me.GroupGameScore.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(350, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "GAME OVER"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinalScore
        '
        Me.LabelFinalScore.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinalScore.Location = New System.Drawing.Point(46, 404)
        Me.LabelFinalScore.Name = "LabelFinalScore"
        Me.LabelFinalScore.Size = New System.Drawing.Size(100, 23)
        Me.LabelFinalScore.TabIndex = 5
        Me.LabelFinalScore.Text = "Final Score"
        '
        'GroupGameScore
        '
        Me.GroupGameScore.Controls.Add(Me.Killed)
        Me.GroupGameScore.Controls.Add(Me.CowTotal)
        Me.GroupGameScore.Controls.Add(Me.ChickenTotal)
        Me.GroupGameScore.Controls.Add(Me.GamePoint)
        Me.GroupGameScore.Controls.Add(Me.LabelKilledTotal)
        Me.GroupGameScore.Controls.Add(Me.LabelCowTotal)
        Me.GroupGameScore.Controls.Add(Me.LabelChickenTotal)
        Me.GroupGameScore.Controls.Add(Me.LabelGamePoint)
        Me.GroupGameScore.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGameScore.Location = New System.Drawing.Point(40, 215)
        Me.GroupGameScore.Name = "GroupGameScore"
        Me.GroupGameScore.Size = New System.Drawing.Size(277, 173)
        Me.GroupGameScore.TabIndex = 6
        Me.GroupGameScore.TabStop = False
        Me.GroupGameScore.Text = "Game Score"
        '
        'Killed
        '
        Me.Killed.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Killed.Location = New System.Drawing.Point(151, 135)
        Me.Killed.Name = "Killed"
        Me.Killed.Size = New System.Drawing.Size(100, 28)
        Me.Killed.TabIndex = 12
        Me.Killed.Text = "0"
        Me.Killed.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CowTotal
        '
        Me.CowTotal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CowTotal.Location = New System.Drawing.Point(151, 97)
        Me.CowTotal.Name = "CowTotal"
        Me.CowTotal.Size = New System.Drawing.Size(100, 33)
        Me.CowTotal.TabIndex = 11
        Me.CowTotal.Text = "0"
        Me.CowTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChickenTotal
        '
        Me.ChickenTotal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChickenTotal.Location = New System.Drawing.Point(151, 64)
        Me.ChickenTotal.Name = "ChickenTotal"
        Me.ChickenTotal.Size = New System.Drawing.Size(100, 33)
        Me.ChickenTotal.TabIndex = 10
        Me.ChickenTotal.Text = "0"
        Me.ChickenTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GamePoint
        '
        Me.GamePoint.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GamePoint.Location = New System.Drawing.Point(151, 31)
        Me.GamePoint.Name = "GamePoint"
        Me.GamePoint.Size = New System.Drawing.Size(100, 33)
        Me.GamePoint.TabIndex = 9
        Me.GamePoint.Text = "0"
        Me.GamePoint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelKilledTotal
        '
        Me.LabelKilledTotal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKilledTotal.Location = New System.Drawing.Point(7, 130)
        Me.LabelKilledTotal.Name = "LabelKilledTotal"
        Me.LabelKilledTotal.Size = New System.Drawing.Size(100, 33)
        Me.LabelKilledTotal.TabIndex = 8
        Me.LabelKilledTotal.Text = "Killed Total"
        '
        'LabelCowTotal
        '
        Me.LabelCowTotal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCowTotal.Location = New System.Drawing.Point(7, 97)
        Me.LabelCowTotal.Name = "LabelCowTotal"
        Me.LabelCowTotal.Size = New System.Drawing.Size(100, 33)
        Me.LabelCowTotal.TabIndex = 7
        Me.LabelCowTotal.Text = "Cow Total"
        '
        'LabelChickenTotal
        '
        Me.LabelChickenTotal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChickenTotal.Location = New System.Drawing.Point(7, 64)
        Me.LabelChickenTotal.Name = "LabelChickenTotal"
        Me.LabelChickenTotal.Size = New System.Drawing.Size(100, 33)
        Me.LabelChickenTotal.TabIndex = 6
        Me.LabelChickenTotal.Text = "Chicken Total"
        '
        'LabelGamePoint
        '
        Me.LabelGamePoint.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGamePoint.Location = New System.Drawing.Point(7, 31)
        Me.LabelGamePoint.Name = "LabelGamePoint"
        Me.LabelGamePoint.Size = New System.Drawing.Size(100, 33)
        Me.LabelGamePoint.TabIndex = 5
        Me.LabelGamePoint.Text = "Game Points"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.grandpa
        Me.PictureBox1.Location = New System.Drawing.Point(120, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 131)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'FinalScore
        '
        Me.FinalScore.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalScore.Location = New System.Drawing.Point(191, 408)
        Me.FinalScore.Name = "FinalScore"
        Me.FinalScore.Size = New System.Drawing.Size(100, 33)
        Me.FinalScore.TabIndex = 13
        Me.FinalScore.Text = "0"
        Me.FinalScore.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnPlayAgain
        '
        Me.BtnPlayAgain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPlayAgain.Location = New System.Drawing.Point(40, 442)
        Me.BtnPlayAgain.Name = "BtnPlayAgain"
        Me.BtnPlayAgain.Size = New System.Drawing.Size(75, 23)
        Me.BtnPlayAgain.TabIndex = 14
        Me.BtnPlayAgain.Text = "Play Again"
        Me.BtnPlayAgain.UseVisualStyleBackColor = True
        '
        'BtnMainMenu
        '
        Me.BtnMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMainMenu.Location = New System.Drawing.Point(141, 442)
        Me.BtnMainMenu.Name = "BtnMainMenu"
        Me.BtnMainMenu.Size = New System.Drawing.Size(75, 23)
        Me.BtnMainMenu.TabIndex = 15
        Me.BtnMainMenu.Text = "Main Menu"
        Me.BtnMainMenu.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.Location = New System.Drawing.Point(242, 442)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(75, 23)
        Me.BtnExit.TabIndex = 16
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'LblHighScore
        '
        Me.LblHighScore.AutoSize = True
        Me.LblHighScore.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHighScore.Location = New System.Drawing.Point(64, 189)
        Me.LblHighScore.Name = "LblHighScore"
        Me.LblHighScore.Size = New System.Drawing.Size(239, 23)
        Me.LblHighScore.TabIndex = 17
        Me.LblHighScore.Text = "Congratulations ! High Score !"
        Me.LblHighScore.Visible = False
        '
        'Point
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 486)
        Me.Controls.Add(Me.LblHighScore)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnMainMenu)
        Me.Controls.Add(Me.BtnPlayAgain)
        Me.Controls.Add(Me.FinalScore)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupGameScore)
        Me.Controls.Add(Me.LabelFinalScore)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "Point"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Point"
        Me.GroupGameScore.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelFinalScore As System.Windows.Forms.Label
    Friend WithEvents GroupGameScore As System.Windows.Forms.GroupBox
    Friend WithEvents LabelKilledTotal As System.Windows.Forms.Label
    Friend WithEvents LabelCowTotal As System.Windows.Forms.Label
    Friend WithEvents LabelChickenTotal As System.Windows.Forms.Label
    Friend WithEvents LabelGamePoint As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Killed As System.Windows.Forms.Label
    Friend WithEvents CowTotal As System.Windows.Forms.Label
    Friend WithEvents ChickenTotal As System.Windows.Forms.Label
    Friend WithEvents GamePoint As System.Windows.Forms.Label
    Friend WithEvents FinalScore As System.Windows.Forms.Label
    Friend WithEvents BtnPlayAgain As System.Windows.Forms.Button
    Friend WithEvents BtnMainMenu As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblHighScore As System.Windows.Forms.Label

End Class
