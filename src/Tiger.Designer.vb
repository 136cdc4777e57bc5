<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tiger
    Inherits System.Windows.Forms.UserControl

    'Tiger overrides dispose to clean up the component list.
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.HealthMeter = New System.Windows.Forms.Label()
        Me.HealthBack = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.ProtectTheGrandpasFarm.My.Resources.Resources.tiger
        Me.PictureBox1.Location = New System.Drawing.Point(18, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 74)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'HealthMeter
        '
        Me.HealthMeter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HealthMeter.BackColor = System.Drawing.Color.DarkRed
        Me.HealthMeter.Location = New System.Drawing.Point(9, 3)
        Me.HealthMeter.Name = "HealthMeter"
        Me.HealthMeter.Size = New System.Drawing.Size(3, 45)
        Me.HealthMeter.TabIndex = 9
        '
        'HealthBack
        '
        Me.HealthBack.BackColor = System.Drawing.Color.White
        Me.HealthBack.Location = New System.Drawing.Point(9, 3)
        Me.HealthBack.Name = "HealthBack"
        Me.HealthBack.Size = New System.Drawing.Size(3, 45)
        Me.HealthBack.TabIndex = 8
        '
        'Tiger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.HealthMeter)
        Me.Controls.Add(Me.HealthBack)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Tiger"
        Me.Size = New System.Drawing.Size(134, 81)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents HealthBack As System.Windows.Forms.Label
    Public WithEvents HealthMeter As System.Windows.Forms.Label

End Class
