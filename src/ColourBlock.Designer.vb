<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColourBlock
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
        Me.components = New System.ComponentModel.Container()
        Me.DamageTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DealingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'DamageTimer
        '
        Me.DamageTimer.Interval = 500
        '
        'DealingTimer
        '
        Me.DealingTimer.Interval = 1000
        '
        'ColourBlock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Colour_Blocks.My.Resources.Resources.health_100
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DoubleBuffered = True
        Me.Name = "ColourBlock"
        Me.Size = New System.Drawing.Size(48, 48)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DamageTimer As System.Windows.Forms.Timer
    Friend WithEvents DealingTimer As System.Windows.Forms.Timer

End Class
