<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Shop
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Shop))
        Me.CurrencyPane = New System.Windows.Forms.Panel()
        Me.imgDiamond = New System.Windows.Forms.PictureBox()
        Me.imgCoin = New System.Windows.Forms.PictureBox()
        Me.lblDiamonds = New System.Windows.Forms.Label()
        Me.lblCoins = New System.Windows.Forms.Label()
        Me.FormDragTimer = New System.Windows.Forms.Timer(Me.components)
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.lbItems = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblAccuracy = New System.Windows.Forms.Label()
        Me.lblHaste = New System.Windows.Forms.Label()
        Me.lblCriticalStrike = New System.Windows.Forms.Label()
        Me.lblHealthToRestore = New System.Windows.Forms.Label()
        Me.lblDefense = New System.Windows.Forms.Label()
        Me.lblDamage = New System.Windows.Forms.Label()
        Me.lblHealth = New System.Windows.Forms.Label()
        Me.btnPurchase = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblAccuracy1 = New System.Windows.Forms.Label()
        Me.lblHaste1 = New System.Windows.Forms.Label()
        Me.lblCriticalStrike1 = New System.Windows.Forms.Label()
        Me.lblHealthToRestore1 = New System.Windows.Forms.Label()
        Me.lblDefense1 = New System.Windows.Forms.Label()
        Me.lblDamage1 = New System.Windows.Forms.Label()
        Me.lblHealth1 = New System.Windows.Forms.Label()
        Me.lblName1 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lblReqDiamonds = New System.Windows.Forms.Label()
        Me.lblReqCoins = New System.Windows.Forms.Label()
        Me.lblReqLevel = New System.Windows.Forms.Label()
        Me.lblDPS = New System.Windows.Forms.Label()
        Me.lblRate = New System.Windows.Forms.Label()
        Me.lblRate1 = New System.Windows.Forms.Label()
        Me.lblDPS1 = New System.Windows.Forms.Label()
        Me.ReqLevel = New System.Windows.Forms.Panel()
        Me.reqDiamonds = New System.Windows.Forms.PictureBox()
        Me.reqCoins = New System.Windows.Forms.PictureBox()
        Me.imgItem1 = New System.Windows.Forms.PictureBox()
        Me.imgItem = New System.Windows.Forms.PictureBox()
        Me.Titlebar = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.CurrencyPane.SuspendLayout()
        CType(Me.imgDiamond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCoin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.reqDiamonds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reqCoins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Titlebar.SuspendLayout()
        Me.SuspendLayout()
        '
        'CurrencyPane
        '
        Me.CurrencyPane.Controls.Add(Me.imgDiamond)
        Me.CurrencyPane.Controls.Add(Me.imgCoin)
        Me.CurrencyPane.Controls.Add(Me.lblDiamonds)
        Me.CurrencyPane.Controls.Add(Me.lblCoins)
        Me.CurrencyPane.Dock = System.Windows.Forms.DockStyle.Top
        Me.CurrencyPane.Location = New System.Drawing.Point(0, 40)
        Me.CurrencyPane.Name = "CurrencyPane"
        Me.CurrencyPane.Size = New System.Drawing.Size(683, 32)
        Me.CurrencyPane.TabIndex = 3
        '
        'imgDiamond
        '
        Me.imgDiamond.BackgroundImage = My.Resources.diamond
        Me.imgDiamond.Location = New System.Drawing.Point(113, 0)
        Me.imgDiamond.Name = "imgDiamond"
        Me.imgDiamond.Size = New System.Drawing.Size(32, 32)
        Me.imgDiamond.TabIndex = 15
        Me.imgDiamond.TabStop = False
        '
        'imgCoin
        '
        Me.imgCoin.BackgroundImage = My.Resources.coin
        Me.imgCoin.Location = New System.Drawing.Point(3, 0)
        Me.imgCoin.Name = "imgCoin"
        Me.imgCoin.Size = New System.Drawing.Size(32, 32)
        Me.imgCoin.TabIndex = 14
        Me.imgCoin.TabStop = False
        '
        'lblDiamonds
        '
        Me.lblDiamonds.AutoSize = True
        Me.lblDiamonds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiamonds.Location = New System.Drawing.Point(151, 9)
        Me.lblDiamonds.Name = "lblDiamonds"
        Me.lblDiamonds.Size = New System.Drawing.Size(18, 20)
        Me.lblDiamonds.TabIndex = 13
        Me.lblDiamonds.Text = "0"
        '
        'lblCoins
        '
        Me.lblCoins.AutoSize = True
        Me.lblCoins.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoins.Location = New System.Drawing.Point(38, 9)
        Me.lblCoins.Name = "lblCoins"
        Me.lblCoins.Size = New System.Drawing.Size(18, 20)
        Me.lblCoins.TabIndex = 12
        Me.lblCoins.Text = "0"
        '
        'FormDragTimer
        '
        Me.FormDragTimer.Interval = 20
        '
        'cmbCategory
        '
        Me.cmbCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Items.AddRange(New Object() {"Weapons", "Armour", "Ammo", "Consumable"})
        Me.cmbCategory.Location = New System.Drawing.Point(12, 78)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(178, 21)
        Me.cmbCategory.TabIndex = 4
        '
        'lbItems
        '
        Me.lbItems.FormattingEnabled = True
        Me.lbItems.Location = New System.Drawing.Point(12, 120)
        Me.lbItems.Name = "lbItems"
        Me.lbItems.Size = New System.Drawing.Size(178, 108)
        Me.lbItems.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(302, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 18)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Selected Item:"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(304, 142)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(0, 16)
        Me.lblName.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.lblAccuracy)
        Me.Panel1.Controls.Add(Me.lblHaste)
        Me.Panel1.Controls.Add(Me.lblCriticalStrike)
        Me.Panel1.Controls.Add(Me.lblHealthToRestore)
        Me.Panel1.Controls.Add(Me.lblDefense)
        Me.Panel1.Controls.Add(Me.lblDamage)
        Me.Panel1.Controls.Add(Me.lblHealth)
        Me.Panel1.Location = New System.Drawing.Point(302, 160)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(147, 60)
        Me.Panel1.TabIndex = 8
        '
        'lblAccuracy
        '
        Me.lblAccuracy.AutoSize = True
        Me.lblAccuracy.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAccuracy.Location = New System.Drawing.Point(0, 78)
        Me.lblAccuracy.Name = "lblAccuracy"
        Me.lblAccuracy.Size = New System.Drawing.Size(0, 13)
        Me.lblAccuracy.TabIndex = 15
        Me.lblAccuracy.Visible = False
        '
        'lblHaste
        '
        Me.lblHaste.AutoSize = True
        Me.lblHaste.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHaste.Location = New System.Drawing.Point(0, 65)
        Me.lblHaste.Name = "lblHaste"
        Me.lblHaste.Size = New System.Drawing.Size(0, 13)
        Me.lblHaste.TabIndex = 14
        Me.lblHaste.Visible = False
        '
        'lblCriticalStrike
        '
        Me.lblCriticalStrike.AutoSize = True
        Me.lblCriticalStrike.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCriticalStrike.Location = New System.Drawing.Point(0, 52)
        Me.lblCriticalStrike.Name = "lblCriticalStrike"
        Me.lblCriticalStrike.Size = New System.Drawing.Size(0, 13)
        Me.lblCriticalStrike.TabIndex = 13
        Me.lblCriticalStrike.Visible = False
        '
        'lblHealthToRestore
        '
        Me.lblHealthToRestore.AutoSize = True
        Me.lblHealthToRestore.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHealthToRestore.Location = New System.Drawing.Point(0, 39)
        Me.lblHealthToRestore.Name = "lblHealthToRestore"
        Me.lblHealthToRestore.Size = New System.Drawing.Size(0, 13)
        Me.lblHealthToRestore.TabIndex = 12
        Me.lblHealthToRestore.Visible = False
        '
        'lblDefense
        '
        Me.lblDefense.AutoSize = True
        Me.lblDefense.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDefense.Location = New System.Drawing.Point(0, 26)
        Me.lblDefense.Name = "lblDefense"
        Me.lblDefense.Size = New System.Drawing.Size(0, 13)
        Me.lblDefense.TabIndex = 11
        Me.lblDefense.Visible = False
        '
        'lblDamage
        '
        Me.lblDamage.AutoSize = True
        Me.lblDamage.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDamage.Location = New System.Drawing.Point(0, 13)
        Me.lblDamage.Name = "lblDamage"
        Me.lblDamage.Size = New System.Drawing.Size(0, 13)
        Me.lblDamage.TabIndex = 10
        Me.lblDamage.Visible = False
        '
        'lblHealth
        '
        Me.lblHealth.AutoSize = True
        Me.lblHealth.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHealth.Location = New System.Drawing.Point(0, 0)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(0, 13)
        Me.lblHealth.TabIndex = 9
        Me.lblHealth.Visible = False
        '
        'btnPurchase
        '
        Me.btnPurchase.BackColor = System.Drawing.Color.Transparent
        Me.btnPurchase.FlatAppearance.BorderSize = 0
        Me.btnPurchase.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnPurchase.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnPurchase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurchase.Location = New System.Drawing.Point(455, 188)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(181, 32)
        Me.btnPurchase.TabIndex = 10
        Me.btnPurchase.Text = "Purchase"
        Me.btnPurchase.UseVisualStyleBackColor = False
        Me.btnPurchase.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.lblAccuracy1)
        Me.Panel2.Controls.Add(Me.lblHaste1)
        Me.Panel2.Controls.Add(Me.lblCriticalStrike1)
        Me.Panel2.Controls.Add(Me.lblHealthToRestore1)
        Me.Panel2.Controls.Add(Me.lblDefense1)
        Me.Panel2.Controls.Add(Me.lblDamage1)
        Me.Panel2.Controls.Add(Me.lblHealth1)
        Me.Panel2.Location = New System.Drawing.Point(302, 266)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(147, 60)
        Me.Panel2.TabIndex = 13
        '
        'lblAccuracy1
        '
        Me.lblAccuracy1.AutoSize = True
        Me.lblAccuracy1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAccuracy1.Location = New System.Drawing.Point(0, 78)
        Me.lblAccuracy1.Name = "lblAccuracy1"
        Me.lblAccuracy1.Size = New System.Drawing.Size(0, 13)
        Me.lblAccuracy1.TabIndex = 15
        Me.lblAccuracy1.Visible = False
        '
        'lblHaste1
        '
        Me.lblHaste1.AutoSize = True
        Me.lblHaste1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHaste1.Location = New System.Drawing.Point(0, 65)
        Me.lblHaste1.Name = "lblHaste1"
        Me.lblHaste1.Size = New System.Drawing.Size(0, 13)
        Me.lblHaste1.TabIndex = 14
        Me.lblHaste1.Visible = False
        '
        'lblCriticalStrike1
        '
        Me.lblCriticalStrike1.AutoSize = True
        Me.lblCriticalStrike1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCriticalStrike1.Location = New System.Drawing.Point(0, 52)
        Me.lblCriticalStrike1.Name = "lblCriticalStrike1"
        Me.lblCriticalStrike1.Size = New System.Drawing.Size(0, 13)
        Me.lblCriticalStrike1.TabIndex = 13
        Me.lblCriticalStrike1.Visible = False
        '
        'lblHealthToRestore1
        '
        Me.lblHealthToRestore1.AutoSize = True
        Me.lblHealthToRestore1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHealthToRestore1.Location = New System.Drawing.Point(0, 39)
        Me.lblHealthToRestore1.Name = "lblHealthToRestore1"
        Me.lblHealthToRestore1.Size = New System.Drawing.Size(0, 13)
        Me.lblHealthToRestore1.TabIndex = 12
        Me.lblHealthToRestore1.Visible = False
        '
        'lblDefense1
        '
        Me.lblDefense1.AutoSize = True
        Me.lblDefense1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDefense1.Location = New System.Drawing.Point(0, 26)
        Me.lblDefense1.Name = "lblDefense1"
        Me.lblDefense1.Size = New System.Drawing.Size(0, 13)
        Me.lblDefense1.TabIndex = 11
        Me.lblDefense1.Visible = False
        '
        'lblDamage1
        '
        Me.lblDamage1.AutoSize = True
        Me.lblDamage1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDamage1.Location = New System.Drawing.Point(0, 13)
        Me.lblDamage1.Name = "lblDamage1"
        Me.lblDamage1.Size = New System.Drawing.Size(0, 13)
        Me.lblDamage1.TabIndex = 10
        Me.lblDamage1.Visible = False
        '
        'lblHealth1
        '
        Me.lblHealth1.AutoSize = True
        Me.lblHealth1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHealth1.Location = New System.Drawing.Point(0, 0)
        Me.lblHealth1.Name = "lblHealth1"
        Me.lblHealth1.Size = New System.Drawing.Size(0, 13)
        Me.lblHealth1.TabIndex = 9
        Me.lblHealth1.Visible = False
        '
        'lblName1
        '
        Me.lblName1.AutoSize = True
        Me.lblName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName1.Location = New System.Drawing.Point(304, 248)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(0, 16)
        Me.lblName1.TabIndex = 12
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.Location = New System.Drawing.Point(302, 226)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(155, 18)
        Me.lbl11.TabIndex = 11
        Me.lbl11.Text = "Currently Equipped:"
        '
        'lblReqDiamonds
        '
        Me.lblReqDiamonds.AutoSize = True
        Me.lblReqDiamonds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReqDiamonds.Location = New System.Drawing.Point(578, 128)
        Me.lblReqDiamonds.Name = "lblReqDiamonds"
        Me.lblReqDiamonds.Size = New System.Drawing.Size(18, 20)
        Me.lblReqDiamonds.TabIndex = 19
        Me.lblReqDiamonds.Text = "0"
        '
        'lblReqCoins
        '
        Me.lblReqCoins.AutoSize = True
        Me.lblReqCoins.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReqCoins.Location = New System.Drawing.Point(578, 106)
        Me.lblReqCoins.Name = "lblReqCoins"
        Me.lblReqCoins.Size = New System.Drawing.Size(18, 20)
        Me.lblReqCoins.TabIndex = 18
        Me.lblReqCoins.Text = "0"
        '
        'lblReqLevel
        '
        Me.lblReqLevel.AutoSize = True
        Me.lblReqLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReqLevel.Location = New System.Drawing.Point(578, 150)
        Me.lblReqLevel.Name = "lblReqLevel"
        Me.lblReqLevel.Size = New System.Drawing.Size(18, 20)
        Me.lblReqLevel.TabIndex = 21
        Me.lblReqLevel.Text = "0"
        '
        'lblDPS
        '
        Me.lblDPS.AutoSize = True
        Me.lblDPS.Location = New System.Drawing.Point(452, 160)
        Me.lblDPS.Name = "lblDPS"
        Me.lblDPS.Size = New System.Drawing.Size(32, 13)
        Me.lblDPS.TabIndex = 22
        Me.lblDPS.Text = "DPS:"
        Me.lblDPS.Visible = False
        '
        'lblRate
        '
        Me.lblRate.AutoSize = True
        Me.lblRate.Location = New System.Drawing.Point(452, 177)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(33, 13)
        Me.lblRate.TabIndex = 23
        Me.lblRate.Text = "Rate:"
        Me.lblRate.Visible = False
        '
        'lblRate1
        '
        Me.lblRate1.AutoSize = True
        Me.lblRate1.Location = New System.Drawing.Point(455, 283)
        Me.lblRate1.Name = "lblRate1"
        Me.lblRate1.Size = New System.Drawing.Size(33, 13)
        Me.lblRate1.TabIndex = 25
        Me.lblRate1.Text = "Rate:"
        Me.lblRate1.Visible = False
        '
        'lblDPS1
        '
        Me.lblDPS1.AutoSize = True
        Me.lblDPS1.Location = New System.Drawing.Point(455, 266)
        Me.lblDPS1.Name = "lblDPS1"
        Me.lblDPS1.Size = New System.Drawing.Size(32, 13)
        Me.lblDPS1.TabIndex = 24
        Me.lblDPS1.Text = "DPS:"
        Me.lblDPS1.Visible = False
        '
        'ReqLevel
        '
        Me.ReqLevel.BackColor = System.Drawing.Color.Transparent
        Me.ReqLevel.BackgroundImage = My.Resources.star
        Me.ReqLevel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ReqLevel.Location = New System.Drawing.Point(556, 154)
        Me.ReqLevel.Name = "ReqLevel"
        Me.ReqLevel.Size = New System.Drawing.Size(16, 16)
        Me.ReqLevel.TabIndex = 20
        '
        'reqDiamonds
        '
        Me.reqDiamonds.BackgroundImage = My.Resources.diamond
        Me.reqDiamonds.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.reqDiamonds.Location = New System.Drawing.Point(556, 132)
        Me.reqDiamonds.Name = "reqDiamonds"
        Me.reqDiamonds.Size = New System.Drawing.Size(16, 16)
        Me.reqDiamonds.TabIndex = 17
        Me.reqDiamonds.TabStop = False
        '
        'reqCoins
        '
        Me.reqCoins.BackgroundImage = My.Resources.coin
        Me.reqCoins.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.reqCoins.Location = New System.Drawing.Point(556, 110)
        Me.reqCoins.Name = "reqCoins"
        Me.reqCoins.Size = New System.Drawing.Size(16, 16)
        Me.reqCoins.TabIndex = 16
        Me.reqCoins.TabStop = False
        '
        'imgItem1
        '
        Me.imgItem1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgItem1.Location = New System.Drawing.Point(196, 226)
        Me.imgItem1.Name = "imgItem1"
        Me.imgItem1.Size = New System.Drawing.Size(100, 100)
        Me.imgItem1.TabIndex = 14
        Me.imgItem1.TabStop = False
        '
        'imgItem
        '
        Me.imgItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgItem.Location = New System.Drawing.Point(196, 120)
        Me.imgItem.Name = "imgItem"
        Me.imgItem.Size = New System.Drawing.Size(100, 100)
        Me.imgItem.TabIndex = 9
        Me.imgItem.TabStop = False
        '
        'Titlebar
        '
        Me.Titlebar.BackColor = System.Drawing.Color.Transparent
        Me.Titlebar.BackgroundImage = CType(resources.GetObject("Titlebar.BackgroundImage"), System.Drawing.Image)
        Me.Titlebar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Titlebar.Controls.Add(Me.Label1)
        Me.Titlebar.Controls.Add(Me.btnExit)
        Me.Titlebar.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titlebar.Location = New System.Drawing.Point(0, 0)
        Me.Titlebar.Name = "Titlebar"
        Me.Titlebar.Size = New System.Drawing.Size(683, 40)
        Me.Titlebar.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Shop"
        '
        'btnExit
        '
        Me.btnExit.BackgroundImage = CType(resources.GetObject("btnExit.BackgroundImage"), System.Drawing.Image)
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Location = New System.Drawing.Point(646, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(37, 40)
        Me.btnExit.TabIndex = 4
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Shop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(683, 335)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblRate1)
        Me.Controls.Add(Me.lblDPS1)
        Me.Controls.Add(Me.lblRate)
        Me.Controls.Add(Me.lblDPS)
        Me.Controls.Add(Me.lblReqLevel)
        Me.Controls.Add(Me.ReqLevel)
        Me.Controls.Add(Me.lblReqDiamonds)
        Me.Controls.Add(Me.lblReqCoins)
        Me.Controls.Add(Me.reqDiamonds)
        Me.Controls.Add(Me.reqCoins)
        Me.Controls.Add(Me.imgItem1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblName1)
        Me.Controls.Add(Me.lbl11)
        Me.Controls.Add(Me.btnPurchase)
        Me.Controls.Add(Me.imgItem)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbItems)
        Me.Controls.Add(Me.cmbCategory)
        Me.Controls.Add(Me.CurrencyPane)
        Me.Controls.Add(Me.Titlebar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Shop"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shop"
        Me.CurrencyPane.ResumeLayout(False)
        Me.CurrencyPane.PerformLayout()
        CType(Me.imgDiamond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCoin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.reqDiamonds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reqCoins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Titlebar.ResumeLayout(False)
        Me.Titlebar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Titlebar As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents CurrencyPane As System.Windows.Forms.Panel
    Friend WithEvents imgDiamond As System.Windows.Forms.PictureBox
    Friend WithEvents imgCoin As System.Windows.Forms.PictureBox
    Friend WithEvents lblDiamonds As System.Windows.Forms.Label
    Friend WithEvents lblCoins As System.Windows.Forms.Label
    Friend WithEvents FormDragTimer As System.Windows.Forms.Timer
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lbItems As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblAccuracy As System.Windows.Forms.Label
    Friend WithEvents lblHaste As System.Windows.Forms.Label
    Friend WithEvents lblCriticalStrike As System.Windows.Forms.Label
    Friend WithEvents lblHealthToRestore As System.Windows.Forms.Label
    Friend WithEvents lblDefense As System.Windows.Forms.Label
    Friend WithEvents lblDamage As System.Windows.Forms.Label
    Friend WithEvents lblHealth As System.Windows.Forms.Label
    Friend WithEvents imgItem As System.Windows.Forms.PictureBox
    Friend WithEvents btnPurchase As System.Windows.Forms.Button
    Friend WithEvents imgItem1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblAccuracy1 As System.Windows.Forms.Label
    Friend WithEvents lblHaste1 As System.Windows.Forms.Label
    Friend WithEvents lblCriticalStrike1 As System.Windows.Forms.Label
    Friend WithEvents lblHealthToRestore1 As System.Windows.Forms.Label
    Friend WithEvents lblDefense1 As System.Windows.Forms.Label
    Friend WithEvents lblDamage1 As System.Windows.Forms.Label
    Friend WithEvents lblHealth1 As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents reqDiamonds As System.Windows.Forms.PictureBox
    Friend WithEvents reqCoins As System.Windows.Forms.PictureBox
    Friend WithEvents lblReqDiamonds As System.Windows.Forms.Label
    Friend WithEvents lblReqCoins As System.Windows.Forms.Label
    Friend WithEvents ReqLevel As System.Windows.Forms.Panel
    Friend WithEvents lblReqLevel As System.Windows.Forms.Label
    Friend WithEvents lblDPS As System.Windows.Forms.Label
    Friend WithEvents lblRate As System.Windows.Forms.Label
    Friend WithEvents lblRate1 As System.Windows.Forms.Label
    Friend WithEvents lblDPS1 As System.Windows.Forms.Label
End Class
