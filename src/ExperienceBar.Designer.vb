<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExperienceBar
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
        Me.Experience = New System.Windows.Forms.ProgressBar()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.lblMax = New System.Windows.Forms.Label()
        Me.lblTimer = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Experience
        '
        Me.Experience.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Experience.Location = New System.Drawing.Point(0, 27)
        Me.Experience.Maximum = 200
        Me.Experience.Name = "Experience"
        Me.Experience.Size = New System.Drawing.Size(616, 23)
        Me.Experience.TabIndex = 0
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.Location = New System.Drawing.Point(0, 0)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(20, 24)
        Me.lblValue.TabIndex = 1
        Me.lblValue.Text = "0"
        '
        'lblMax
        '
        Me.lblMax.AutoSize = True
        Me.lblMax.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax.Location = New System.Drawing.Point(576, 0)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(40, 24)
        Me.lblMax.TabIndex = 2
        Me.lblMax.Text = "200"
        '
        'lblTimer
        '
        Me.lblTimer.AutoSize = True
        Me.lblTimer.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimer.Location = New System.Drawing.Point(271, 0)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(75, 23)
        Me.lblTimer.TabIndex = 3
        Me.lblTimer.Text = "00:00"
        Me.lblTimer.Visible = False
        '
        'ExperienceBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTimer)
        Me.Controls.Add(Me.lblMax)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.Experience)
        Me.Name = "ExperienceBar"
        Me.Size = New System.Drawing.Size(616, 50)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Experience As System.Windows.Forms.ProgressBar
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblTimer As System.Windows.Forms.Label

End Class
