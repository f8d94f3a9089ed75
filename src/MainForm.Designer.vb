<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.Titlebar = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnMinimise = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.MenuContainer = New System.Windows.Forms.Panel()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.btnShop = New System.Windows.Forms.Button()
        Me.btnTutorial = New System.Windows.Forms.Button()
        Me.btnPatchNotes = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.AccessControl = New System.Windows.Forms.Panel()
        Me.GameContainer = New System.Windows.Forms.Panel()
        Me.FormDragTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GameTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CountdownTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DeathTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Titlebar.SuspendLayout()
        Me.MenuContainer.SuspendLayout()
        Me.AccessControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'Titlebar
        '
        Me.Titlebar.BackColor = System.Drawing.Color.Transparent
        Me.Titlebar.BackgroundImage = My.Resources.Resources.titlebar_noname
        Me.Titlebar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Titlebar.Controls.Add(Me.Label1)
        Me.Titlebar.Controls.Add(Me.btnMinimise)
        Me.Titlebar.Controls.Add(Me.btnExit)
        Me.Titlebar.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titlebar.Location = New System.Drawing.Point(0, 0)
        Me.Titlebar.Name = "Titlebar"
        Me.Titlebar.Size = New System.Drawing.Size(616, 40)
        Me.Titlebar.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Colour Blocks"
        '
        'btnMinimise
        '
        Me.btnMinimise.BackgroundImage = My.Resources.Resources.MIN
        Me.btnMinimise.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMinimise.FlatAppearance.BorderSize = 0
        Me.btnMinimise.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnMinimise.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMinimise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinimise.Location = New System.Drawing.Point(542, 0)
        Me.btnMinimise.Name = "btnMinimise"
        Me.btnMinimise.Size = New System.Drawing.Size(37, 40)
        Me.btnMinimise.TabIndex = 5
        Me.btnMinimise.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackgroundImage = My.Resources.Resources._EXIT
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Location = New System.Drawing.Point(579, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(37, 40)
        Me.btnExit.TabIndex = 4
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'MenuContainer
        '
        Me.MenuContainer.Controls.Add(Me.btnNewGame)
        Me.MenuContainer.Controls.Add(Me.btnShop)
        Me.MenuContainer.Controls.Add(Me.btnTutorial)
        Me.MenuContainer.Controls.Add(Me.btnPatchNotes)
        Me.MenuContainer.Controls.Add(Me.btnReset)
        Me.MenuContainer.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuContainer.Location = New System.Drawing.Point(0, 40)
        Me.MenuContainer.Name = "MenuContainer"
        Me.MenuContainer.Size = New System.Drawing.Size(616, 40)
        Me.MenuContainer.TabIndex = 1
        '
        'btnNewGame
        '
        Me.btnNewGame.FlatAppearance.BorderSize = 0
        Me.btnNewGame.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnNewGame.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnNewGame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewGame.Location = New System.Drawing.Point(4, 4)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(118, 32)
        Me.btnNewGame.TabIndex = 0
        Me.btnNewGame.Text = "New Game"
        Me.btnNewGame.UseVisualStyleBackColor = True
        '
        'btnShop
        '
        Me.btnShop.FlatAppearance.BorderSize = 0
        Me.btnShop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnShop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnShop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShop.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShop.Location = New System.Drawing.Point(126, 4)
        Me.btnShop.Name = "btnShop"
        Me.btnShop.Size = New System.Drawing.Size(118, 32)
        Me.btnShop.TabIndex = 1
        Me.btnShop.Text = "Shop"
        Me.btnShop.UseVisualStyleBackColor = True
        '
        'btnTutorial
        '
        Me.btnTutorial.FlatAppearance.BorderSize = 0
        Me.btnTutorial.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnTutorial.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnTutorial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTutorial.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTutorial.Location = New System.Drawing.Point(248, 4)
        Me.btnTutorial.Name = "btnTutorial"
        Me.btnTutorial.Size = New System.Drawing.Size(118, 32)
        Me.btnTutorial.TabIndex = 2
        Me.btnTutorial.Text = "Tutorial"
        Me.btnTutorial.UseVisualStyleBackColor = True
        '
        'btnPatchNotes
        '
        Me.btnPatchNotes.FlatAppearance.BorderSize = 0
        Me.btnPatchNotes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnPatchNotes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnPatchNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPatchNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPatchNotes.Location = New System.Drawing.Point(370, 4)
        Me.btnPatchNotes.Name = "btnPatchNotes"
        Me.btnPatchNotes.Size = New System.Drawing.Size(118, 32)
        Me.btnPatchNotes.TabIndex = 3
        Me.btnPatchNotes.Text = "Patch Notes"
        Me.btnPatchNotes.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(492, 4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(118, 32)
        Me.btnReset.TabIndex = 4
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'AccessControl
        '
        Me.AccessControl.Controls.Add(Me.GameContainer)
        Me.AccessControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccessControl.Location = New System.Drawing.Point(0, 80)
        Me.AccessControl.Name = "AccessControl"
        Me.AccessControl.Size = New System.Drawing.Size(616, 600)
        Me.AccessControl.TabIndex = 2
        '
        'GameContainer
        '
        Me.GameContainer.BackColor = System.Drawing.Color.White
        Me.GameContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GameContainer.Location = New System.Drawing.Point(0, 0)
        Me.GameContainer.Name = "GameContainer"
        Me.GameContainer.Size = New System.Drawing.Size(616, 600)
        Me.GameContainer.TabIndex = 0
        '
        'FormDragTimer
        '
        Me.FormDragTimer.Interval = 20
        '
        'CountdownTimer
        '
        Me.CountdownTimer.Interval = 1000
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(616, 680)
        Me.Controls.Add(Me.AccessControl)
        Me.Controls.Add(Me.MenuContainer)
        Me.Controls.Add(Me.Titlebar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Colour Blocks"
        Me.Titlebar.ResumeLayout(False)
        Me.Titlebar.PerformLayout()
        Me.MenuContainer.ResumeLayout(False)
        Me.AccessControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Titlebar As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnMinimise As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents MenuContainer As System.Windows.Forms.Panel
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    Friend WithEvents btnShop As System.Windows.Forms.Button
    Friend WithEvents btnTutorial As System.Windows.Forms.Button
    Friend WithEvents btnPatchNotes As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents AccessControl As System.Windows.Forms.Panel
    Friend WithEvents GameContainer As System.Windows.Forms.Panel
    Friend WithEvents FormDragTimer As System.Windows.Forms.Timer
    Friend WithEvents GameTimer As System.Windows.Forms.Timer
    Friend WithEvents CountdownTimer As System.Windows.Forms.Timer
    Friend WithEvents DeathTimer As System.Windows.Forms.Timer
End Class
