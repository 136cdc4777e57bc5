<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HighScore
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
        Me.BannerHigest = New System.Windows.Forms.PictureBox()
        Me.btnBack = New System.Windows.Forms.PictureBox()
        Me.LabelScore = New System.Windows.Forms.Label()
        CType(Me.BannerHigest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BannerHigest
        '
        Me.BannerHigest.BackColor = System.Drawing.Color.Transparent
        Me.BannerHigest.Image = My.Resources.Resources.banner_highest
        Me.BannerHigest.Location = New System.Drawing.Point(223, -1)
        Me.BannerHigest.Name = "BannerHigest"
        Me.BannerHigest.Size = New System.Drawing.Size(349, 94)
        Me.BannerHigest.TabIndex = 1
        Me.BannerHigest.TabStop = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.Transparent
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.Image = My.Resources.Resources.btnback
        Me.btnBack.Location = New System.Drawing.Point(622, 526)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(165, 49)
        Me.btnBack.TabIndex = 2
        Me.btnBack.TabStop = False
        '
        'LabelScore
        '
        Me.LabelScore.Font = New System.Drawing.Font("Calibri", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScore.ForeColor = System.Drawing.Color.DimGray
        Me.LabelScore.Location = New System.Drawing.Point(114, 200)
        Me.LabelScore.Name = "LabelScore"
        Me.LabelScore.Size = New System.Drawing.Size(577, 278)
        Me.LabelScore.TabIndex = 3
        Me.LabelScore.Text = "12525160"
        Me.LabelScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HighScore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sub_bg
        Me.Controls.Add(Me.LabelScore)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.BannerHigest)
        Me.Name = "HighScore"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.BannerHigest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BannerHigest As System.Windows.Forms.PictureBox
    Friend WithEvents btnBack As System.Windows.Forms.PictureBox
    Friend WithEvents LabelScore As System.Windows.Forms.Label
End Class
