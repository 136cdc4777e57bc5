<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HowToPlay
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
        Me.BannerHowto = New System.Windows.Forms.PictureBox()
        Me.HowtoContent = New System.Windows.Forms.PictureBox()
        Me.btnBack = New System.Windows.Forms.PictureBox()
        CType(Me.BannerHowto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HowtoContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BannerHowto
        '
        Me.BannerHowto.BackColor = System.Drawing.Color.Transparent
        Me.BannerHowto.Image = My.Resources.Resources.how
        Me.BannerHowto.Location = New System.Drawing.Point(224, 0)
        Me.BannerHowto.Name = "BannerHowto"
        Me.BannerHowto.Size = New System.Drawing.Size(342, 110)
        Me.BannerHowto.TabIndex = 0
        Me.BannerHowto.TabStop = False
        '
        'HowtoContent
        '
        Me.HowtoContent.BackColor = System.Drawing.Color.Transparent
        Me.HowtoContent.Image = My.Resources.Resources.howto_content
        Me.HowtoContent.Location = New System.Drawing.Point(138, 153)
        Me.HowtoContent.Name = "HowtoContent"
        Me.HowtoContent.Size = New System.Drawing.Size(502, 355)
        Me.HowtoContent.TabIndex = 1
        Me.HowtoContent.TabStop = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.Transparent
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.Image = My.Resources.Resources.btnback
        Me.btnBack.Location = New System.Drawing.Point(620, 537)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(165, 49)
        Me.btnBack.TabIndex = 2
        Me.btnBack.TabStop = False
        '
        'HowToPlay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sub_bg
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.HowtoContent)
        Me.Controls.Add(Me.BannerHowto)
        Me.Name = "HowToPlay"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.BannerHowto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HowtoContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BannerHowto As System.Windows.Forms.PictureBox
    Friend WithEvents HowtoContent As System.Windows.Forms.PictureBox
    Friend WithEvents btnBack As System.Windows.Forms.PictureBox

End Class
