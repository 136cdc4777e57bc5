<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chicken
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
        Me.HealthBack = New System.Windows.Forms.Label()
        Me.HealthMeter = New System.Windows.Forms.Label()
        Me.TimerChickenHunger = New System.Windows.Forms.Timer(Me.components)
        Me.TimerLay = New System.Windows.Forms.Timer(Me.components)
        Me.TimerBiten = New System.Windows.Forms.Timer(Me.components)
        Me.ChickenImage = New System.Windows.Forms.PictureBox()
        CType(Me.ChickenImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HealthBack
        '
        Me.HealthBack.BackColor = System.Drawing.Color.White
        Me.HealthBack.Location = New System.Drawing.Point(95, 15)
        Me.HealthBack.Name = "HealthBack"
        Me.HealthBack.Size = New System.Drawing.Size(3, 45)
        Me.HealthBack.TabIndex = 0
        '
        'HealthMeter
        '
        Me.HealthMeter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HealthMeter.BackColor = System.Drawing.Color.ForestGreen
        Me.HealthMeter.Location = New System.Drawing.Point(95, 15)
        Me.HealthMeter.Name = "HealthMeter"
        Me.HealthMeter.Size = New System.Drawing.Size(3, 45)
        Me.HealthMeter.TabIndex = 1
        '
        'TimerChickenHunger
        '
        Me.TimerChickenHunger.Interval = 5000
        '
        'TimerLay
        '
        Me.TimerLay.Interval = 1
        '
        'TimerBiten
        '
        Me.TimerBiten.Interval = 1000
        '
        'ChickenImage
        '
        Me.ChickenImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChickenImage.Image = My.Resources.Resources.chicken
        Me.ChickenImage.Location = New System.Drawing.Point(27, 15)
        Me.ChickenImage.Name = "ChickenImage"
        Me.ChickenImage.Size = New System.Drawing.Size(62, 59)
        Me.ChickenImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ChickenImage.TabIndex = 2
        Me.ChickenImage.TabStop = False
        '
        'Chicken
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.ChickenImage)
        Me.Controls.Add(Me.HealthMeter)
        Me.Controls.Add(Me.HealthBack)
        Me.Name = "Chicken"
        Me.Size = New System.Drawing.Size(100, 80)
        CType(Me.ChickenImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HealthBack As System.Windows.Forms.Label
    Friend WithEvents HealthMeter As System.Windows.Forms.Label
    Friend WithEvents ChickenImage As System.Windows.Forms.PictureBox
    Public WithEvents TimerChickenHunger As System.Windows.Forms.Timer
    Public WithEvents TimerBiten As System.Windows.Forms.Timer
    Public WithEvents TimerLay As System.Windows.Forms.Timer

End Class
