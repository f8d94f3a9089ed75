<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Action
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
        Me.btnAction = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnAction
        '
        Me.btnAction.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAction.FlatAppearance.BorderSize = 0
        Me.btnAction.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnAction.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnAction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAction.Location = New System.Drawing.Point(0, 0)
        Me.btnAction.Name = "btnAction"
        Me.btnAction.Size = New System.Drawing.Size(40, 40)
        Me.btnAction.TabIndex = 0
        Me.btnAction.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnAction.UseVisualStyleBackColor = True
        '
        'Action
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnAction)
        Me.Name = "Action"
        Me.Size = New System.Drawing.Size(40, 40)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAction As System.Windows.Forms.Button

End Class
