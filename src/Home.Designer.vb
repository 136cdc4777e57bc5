<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Home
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
        Me.BtnClose = New System.Windows.Forms.PictureBox()
        Me.BtnHomeStart = New System.Windows.Forms.PictureBox()
        Me.BtnHomeHowto = New System.Windows.Forms.PictureBox()
        Me.BtnHomeHighest = New System.Windows.Forms.PictureBox()
        Me.BtnHomeCredits = New System.Windows.Forms.PictureBox()
        CType(Me.BtnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnHomeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnHomeHowto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnHomeHighest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnHomeCredits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Transparent
        Me.BtnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.Image = My.Resources.Resources.btn_close
        Me.BtnClose.Location = New System.Drawing.Point(753, 16)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(36, 37)
        Me.BtnClose.TabIndex = 0
        Me.BtnClose.TabStop = False
        '
        'BtnHomeStart
        '
        Me.BtnHomeStart.BackColor = System.Drawing.Color.Transparent
        Me.BtnHomeStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHomeStart.Image = My.Resources.Resources.home_start
        Me.BtnHomeStart.Location = New System.Drawing.Point(428, 273)
        Me.BtnHomeStart.Name = "BtnHomeStart"
        Me.BtnHomeStart.Size = New System.Drawing.Size(355, 79)
        Me.BtnHomeStart.TabIndex = 1
        Me.BtnHomeStart.TabStop = False
        '
        'BtnHomeHowto
        '
        Me.BtnHomeHowto.BackColor = System.Drawing.Color.Transparent
        Me.BtnHomeHowto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHomeHowto.Image = My.Resources.Resources.home_howto
        Me.BtnHomeHowto.Location = New System.Drawing.Point(453, 346)
        Me.BtnHomeHowto.Name = "BtnHomeHowto"
        Me.BtnHomeHowto.Size = New System.Drawing.Size(331, 82)
        Me.BtnHomeHowto.TabIndex = 2
        Me.BtnHomeHowto.TabStop = False
        '
        'BtnHomeHighest
        '
        Me.BtnHomeHighest.BackColor = System.Drawing.Color.Transparent
        Me.BtnHomeHighest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHomeHighest.Image = My.Resources.Resources.home_highest
        Me.BtnHomeHighest.Location = New System.Drawing.Point(409, 429)
        Me.BtnHomeHighest.Name = "BtnHomeHighest"
        Me.BtnHomeHighest.Size = New System.Drawing.Size(354, 85)
        Me.BtnHomeHighest.TabIndex = 3
        Me.BtnHomeHighest.TabStop = False
        '
        'BtnHomeCredits
        '
        Me.BtnHomeCredits.BackColor = System.Drawing.Color.Transparent
        Me.BtnHomeCredits.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHomeCredits.Image = My.Resources.Resources.home_credit
        Me.BtnHomeCredits.Location = New System.Drawing.Point(466, 512)
        Me.BtnHomeCredits.Name = "BtnHomeCredits"
        Me.BtnHomeCredits.Size = New System.Drawing.Size(287, 76)
        Me.BtnHomeCredits.TabIndex = 4
        Me.BtnHomeCredits.TabStop = False
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.home_bg
        Me.Controls.Add(Me.BtnHomeCredits)
        Me.Controls.Add(Me.BtnHomeHighest)
        Me.Controls.Add(Me.BtnHomeHowto)
        Me.Controls.Add(Me.BtnHomeStart)
        Me.Controls.Add(Me.BtnClose)
        Me.Name = "Home"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.BtnClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnHomeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnHomeHowto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnHomeHighest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnHomeCredits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.PictureBox
    Friend WithEvents BtnHomeStart As System.Windows.Forms.PictureBox
    Friend WithEvents BtnHomeHowto As System.Windows.Forms.PictureBox
    Friend WithEvents BtnHomeHighest As System.Windows.Forms.PictureBox
    Friend WithEvents BtnHomeCredits As System.Windows.Forms.PictureBox

End Class
