<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cow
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
        Me.components = New System.ComponentModel.Container()
        Me.CowImage = New System.Windows.Forms.PictureBox()
        Me.TimerCowHunger = New System.Windows.Forms.Timer(Me.components)
        Me.HealthBack = New System.Windows.Forms.Label()
        Me.HealthMeter = New System.Windows.Forms.Label()
        Me.TimerProduce = New System.Windows.Forms.Timer(Me.components)
        Me.TimerBiten = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CowImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CowImage
        '
        Me.CowImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CowImage.Image = My.Resources.Resources.cow
        Me.CowImage.Location = New System.Drawing.Point(15, 0)
        Me.CowImage.Name = "CowImage"
        Me.CowImage.Size = New System.Drawing.Size(112, 74)
        Me.CowImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CowImage.TabIndex = 4
        Me.CowImage.TabStop = False
        '
        'TimerCowHunger
        '
        Me.TimerCowHunger.Interval = 5000
        '
        'HealthBack
        '
        Me.HealthBack.BackColor = System.Drawing.Color.White
        Me.HealthBack.Location = New System.Drawing.Point(7, 1)
        Me.HealthBack.Name = "HealthBack"
        Me.HealthBack.Size = New System.Drawing.Size(3, 45)
        Me.HealthBack.TabIndex = 6
        '
        'HealthMeter
        '
        Me.HealthMeter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HealthMeter.BackColor = System.Drawing.Color.ForestGreen
        Me.HealthMeter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HealthMeter.Location = New System.Drawing.Point(7, 1)
        Me.HealthMeter.Name = "HealthMeter"
        Me.HealthMeter.Size = New System.Drawing.Size(3, 45)
        Me.HealthMeter.TabIndex = 7
        '
        'TimerProduce
        '
        Me.TimerProduce.Interval = 1
        '
        'TimerBiten
        '
        Me.TimerBiten.Interval = 1000
        '
        'Cow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.CowImage)
        Me.Controls.Add(Me.HealthMeter)
        Me.Controls.Add(Me.HealthBack)
        Me.Name = "Cow"
        Me.Size = New System.Drawing.Size(164, 83)
        CType(Me.CowImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CowImage As System.Windows.Forms.PictureBox
    Friend WithEvents HealthBack As System.Windows.Forms.Label
    Friend WithEvents HealthMeter As System.Windows.Forms.Label
    Public WithEvents TimerCowHunger As System.Windows.Forms.Timer
    Public WithEvents TimerBiten As System.Windows.Forms.Timer
    Public WithEvents TimerProduce As System.Windows.Forms.Timer

End Class
