<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatsBar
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
        Me.Healthbar = New System.Windows.Forms.ProgressBar()
        Me.lblHealth = New System.Windows.Forms.Label()
        Me.lblCoins = New System.Windows.Forms.Label()
        Me.lblDiamonds = New System.Windows.Forms.Label()
        Me.lblAmmo = New System.Windows.Forms.Label()
        Me.btnPause = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.imgAmmo = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblLevel = New System.Windows.Forms.Label()
        Me.imgDiamond = New System.Windows.Forms.PictureBox()
        Me.imgCoin = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        CType(Me.imgAmmo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDiamond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCoin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Healthbar
        '
        Me.Healthbar.Location = New System.Drawing.Point(3, 2)
        Me.Healthbar.Name = "Healthbar"
        Me.Healthbar.Size = New System.Drawing.Size(85, 23)
        Me.Healthbar.TabIndex = 1
        '
        'lblHealth
        '
        Me.lblHealth.AutoSize = True
        Me.lblHealth.BackColor = System.Drawing.Color.Transparent
        Me.lblHealth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealth.Location = New System.Drawing.Point(94, 2)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(27, 20)
        Me.lblHealth.TabIndex = 2
        Me.lblHealth.Text = "30"
        '
        'lblCoins
        '
        Me.lblCoins.AutoSize = True
        Me.lblCoins.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoins.Location = New System.Drawing.Point(260, 9)
        Me.lblCoins.Name = "lblCoins"
        Me.lblCoins.Size = New System.Drawing.Size(18, 20)
        Me.lblCoins.TabIndex = 4
        Me.lblCoins.Text = "0"
        '
        'lblDiamonds
        '
        Me.lblDiamonds.AutoSize = True
        Me.lblDiamonds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiamonds.Location = New System.Drawing.Point(373, 9)
        Me.lblDiamonds.Name = "lblDiamonds"
        Me.lblDiamonds.Size = New System.Drawing.Size(18, 20)
        Me.lblDiamonds.TabIndex = 6
        Me.lblDiamonds.Text = "0"
        '
        'lblAmmo
        '
        Me.lblAmmo.AutoSize = True
        Me.lblAmmo.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblAmmo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmmo.Location = New System.Drawing.Point(580, 0)
        Me.lblAmmo.Name = "lblAmmo"
        Me.lblAmmo.Size = New System.Drawing.Size(36, 20)
        Me.lblAmmo.TabIndex = 7
        Me.lblAmmo.Text = "120"
        '
        'btnPause
        '
        Me.btnPause.Location = New System.Drawing.Point(442, 3)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(31, 26)
        Me.btnPause.TabIndex = 8
        Me.btnPause.Text = "II"
        Me.btnPause.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(479, 3)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(44, 26)
        Me.btnStop.TabIndex = 9
        Me.btnStop.Text = "STOP"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.lblHealth)
        Me.Panel2.Controls.Add(Me.Healthbar)
        Me.Panel2.Location = New System.Drawing.Point(73, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(146, 26)
        Me.Panel2.TabIndex = 13
        '
        'imgAmmo
        '
        Me.imgAmmo.BackgroundImage = My.Resources.Resources.bullet
        Me.imgAmmo.Location = New System.Drawing.Point(538, 0)
        Me.imgAmmo.Name = "imgAmmo"
        Me.imgAmmo.Size = New System.Drawing.Size(32, 32)
        Me.imgAmmo.TabIndex = 14
        Me.imgAmmo.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.star
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(3, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(32, 32)
        Me.Panel1.TabIndex = 12
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.BackColor = System.Drawing.Color.Transparent
        Me.lblLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel.Location = New System.Drawing.Point(41, 5)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(19, 20)
        Me.lblLevel.TabIndex = 0
        Me.lblLevel.Text = "0"
        '
        'imgDiamond
        '
        Me.imgDiamond.BackgroundImage = My.Resources.Resources.diamond
        Me.imgDiamond.Location = New System.Drawing.Point(335, 0)
        Me.imgDiamond.Name = "imgDiamond"
        Me.imgDiamond.Size = New System.Drawing.Size(32, 32)
        Me.imgDiamond.TabIndex = 11
        Me.imgDiamond.TabStop = False
        '
        'imgCoin
        '
        Me.imgCoin.BackgroundImage = My.Resources.Resources.coin
        Me.imgCoin.Location = New System.Drawing.Point(225, 0)
        Me.imgCoin.Name = "imgCoin"
        Me.imgCoin.Size = New System.Drawing.Size(32, 32)
        Me.imgCoin.TabIndex = 10
        Me.imgCoin.TabStop = False
        '
        'StatsBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblLevel)
        Me.Controls.Add(Me.imgAmmo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.imgDiamond)
        Me.Controls.Add(Me.imgCoin)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.lblAmmo)
        Me.Controls.Add(Me.lblDiamonds)
        Me.Controls.Add(Me.lblCoins)
        Me.Name = "StatsBar"
        Me.Size = New System.Drawing.Size(616, 34)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.imgAmmo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDiamond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCoin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLevel As System.Windows.Forms.Label
    Friend WithEvents Healthbar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblHealth As System.Windows.Forms.Label
    Friend WithEvents lblCoins As System.Windows.Forms.Label
    Friend WithEvents lblDiamonds As System.Windows.Forms.Label
    Friend WithEvents lblAmmo As System.Windows.Forms.Label
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents imgCoin As System.Windows.Forms.PictureBox
    Friend WithEvents imgDiamond As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents imgAmmo As System.Windows.Forms.PictureBox

End Class
