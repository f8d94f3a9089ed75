<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewGame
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
        Me.FormDragTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbGameMode = New System.Windows.Forms.ComboBox()
        Me.gbOptions = New System.Windows.Forms.GroupBox()
        Me.FrequencyInfo = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbFrequency = New System.Windows.Forms.ComboBox()
        Me.TimerInfo = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nupMinutes = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nupSeconds = New System.Windows.Forms.NumericUpDown()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Titlebar = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.gbOptions.SuspendLayout()
        Me.FrequencyInfo.SuspendLayout()
        Me.TimerInfo.SuspendLayout()
        CType(Me.nupMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Titlebar.SuspendLayout()
        Me.SuspendLayout()
        '
        'FormDragTimer
        '
        Me.FormDragTimer.Interval = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Game mode:"
        '
        'cmbGameMode
        '
        Me.cmbGameMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGameMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGameMode.FormattingEnabled = True
        Me.cmbGameMode.Items.AddRange(New Object() {"Survival", "Timed", "Sudden Death"})
        Me.cmbGameMode.Location = New System.Drawing.Point(119, 49)
        Me.cmbGameMode.Name = "cmbGameMode"
        Me.cmbGameMode.Size = New System.Drawing.Size(188, 28)
        Me.cmbGameMode.TabIndex = 3
        '
        'gbOptions
        '
        Me.gbOptions.Controls.Add(Me.FrequencyInfo)
        Me.gbOptions.Controls.Add(Me.TimerInfo)
        Me.gbOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOptions.Location = New System.Drawing.Point(17, 93)
        Me.gbOptions.Name = "gbOptions"
        Me.gbOptions.Size = New System.Drawing.Size(514, 106)
        Me.gbOptions.TabIndex = 4
        Me.gbOptions.TabStop = False
        Me.gbOptions.Text = "Additional Options"
        '
        'FrequencyInfo
        '
        Me.FrequencyInfo.Controls.Add(Me.Label6)
        Me.FrequencyInfo.Controls.Add(Me.cbFrequency)
        Me.FrequencyInfo.Location = New System.Drawing.Point(21, 63)
        Me.FrequencyInfo.Name = "FrequencyInfo"
        Me.FrequencyInfo.Size = New System.Drawing.Size(281, 37)
        Me.FrequencyInfo.TabIndex = 8
        Me.FrequencyInfo.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Frequency:"
        '
        'cbFrequency
        '
        Me.cbFrequency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFrequency.FormattingEnabled = True
        Me.cbFrequency.Items.AddRange(New Object() {"Low (Easy)", "Normal (Moderate)", "High (Challenging)"})
        Me.cbFrequency.Location = New System.Drawing.Point(97, 2)
        Me.cbFrequency.Name = "cbFrequency"
        Me.cbFrequency.Size = New System.Drawing.Size(172, 28)
        Me.cbFrequency.TabIndex = 6
        '
        'TimerInfo
        '
        Me.TimerInfo.Controls.Add(Me.Label3)
        Me.TimerInfo.Controls.Add(Me.nupMinutes)
        Me.TimerInfo.Controls.Add(Me.Label4)
        Me.TimerInfo.Controls.Add(Me.Label5)
        Me.TimerInfo.Controls.Add(Me.nupSeconds)
        Me.TimerInfo.Location = New System.Drawing.Point(21, 25)
        Me.TimerInfo.Name = "TimerInfo"
        Me.TimerInfo.Size = New System.Drawing.Size(281, 32)
        Me.TimerInfo.TabIndex = 7
        Me.TimerInfo.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Timer:"
        '
        'nupMinutes
        '
        Me.nupMinutes.Location = New System.Drawing.Point(61, -2)
        Me.nupMinutes.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nupMinutes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nupMinutes.Name = "nupMinutes"
        Me.nupMinutes.Size = New System.Drawing.Size(41, 26)
        Me.nupMinutes.TabIndex = 1
        Me.nupMinutes.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(108, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "min(s)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(217, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "sec(s)"
        '
        'nupSeconds
        '
        Me.nupSeconds.Location = New System.Drawing.Point(166, -2)
        Me.nupSeconds.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nupSeconds.Name = "nupSeconds"
        Me.nupSeconds.Size = New System.Drawing.Size(45, 26)
        Me.nupSeconds.TabIndex = 3
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.Transparent
        Me.btnStart.FlatAppearance.BorderSize = 0
        Me.btnStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Location = New System.Drawing.Point(261, 205)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(132, 32)
        Me.btnStart.TabIndex = 5
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(399, 205)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(132, 32)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Titlebar
        '
        Me.Titlebar.BackColor = System.Drawing.Color.Transparent
        Me.Titlebar.BackgroundImage = My.Resources.Resources.titlebar_noname
        Me.Titlebar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Titlebar.Controls.Add(Me.Label1)
        Me.Titlebar.Controls.Add(Me.btnExit)
        Me.Titlebar.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titlebar.Location = New System.Drawing.Point(0, 0)
        Me.Titlebar.Name = "Titlebar"
        Me.Titlebar.Size = New System.Drawing.Size(543, 40)
        Me.Titlebar.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "New Game"
        '
        'btnExit
        '
        Me.btnExit.BackgroundImage = My.Resources.Resources._EXIT
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Location = New System.Drawing.Point(506, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(37, 40)
        Me.btnExit.TabIndex = 4
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'NewGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(543, 239)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.gbOptions)
        Me.Controls.Add(Me.cmbGameMode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Titlebar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NewGame"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Game"
        Me.gbOptions.ResumeLayout(False)
        Me.FrequencyInfo.ResumeLayout(False)
        Me.FrequencyInfo.PerformLayout()
        Me.TimerInfo.ResumeLayout(False)
        Me.TimerInfo.PerformLayout()
        CType(Me.nupMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Titlebar.ResumeLayout(False)
        Me.Titlebar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Titlebar As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents FormDragTimer As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbGameMode As System.Windows.Forms.ComboBox
    Friend WithEvents gbOptions As System.Windows.Forms.GroupBox
    Friend WithEvents cbFrequency As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nupSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nupMinutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents FrequencyInfo As System.Windows.Forms.Panel
    Friend WithEvents TimerInfo As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
