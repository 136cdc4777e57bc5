<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Credit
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
        Me.BannerCredit = New System.Windows.Forms.PictureBox()
        Me.CreditBanner = New System.Windows.Forms.PictureBox()
        Me.btnBack = New System.Windows.Forms.PictureBox()
        CType(Me.BannerCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditBanner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BannerCredit
        '
        Me.BannerCredit.BackColor = System.Drawing.Color.Transparent
        Me.BannerCredit.Image = My.Resources.Resources.banner_credit
        Me.BannerCredit.Location = New System.Drawing.Point(224, 0)
        Me.BannerCredit.Name = "BannerCredit"
        Me.BannerCredit.Size = New System.Drawing.Size(342, 110)
        Me.BannerCredit.TabIndex = 0
        Me.BannerCredit.TabStop = False
        '
        'CreditBanner
        '
        Me.CreditBanner.BackColor = System.Drawing.Color.Transparent
        Me.CreditBanner.Image = My.Resources.Resources.credit_banner
        Me.CreditBanner.Location = New System.Drawing.Point(138, 153)
        Me.CreditBanner.Name = "CreditBanner"
        Me.CreditBanner.Size = New System.Drawing.Size(502, 355)
        Me.CreditBanner.TabIndex = 1
        Me.CreditBanner.TabStop = False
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
        'Credit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sub_bg
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.CreditBanner)
        Me.Controls.Add(Me.BannerCredit)
        Me.Name = "Credit"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.BannerCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditBanner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BannerCredit As System.Windows.Forms.PictureBox
    Friend WithEvents CreditBanner As System.Windows.Forms.PictureBox
    Friend WithEvents btnBack As System.Windows.Forms.PictureBox

End Class
