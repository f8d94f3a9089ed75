<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShopItem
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
        Me.imgItem = New System.Windows.Forms.PictureBox()
        CType(Me.imgItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgItem
        '
        Me.imgItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgItem.Location = New System.Drawing.Point(10, 0)
        Me.imgItem.Name = "imgItem"
        Me.imgItem.Size = New System.Drawing.Size(100, 100)
        Me.imgItem.TabIndex = 0
        Me.imgItem.TabStop = False
        '
        'ShopItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.Controls.Add(Me.imgItem)
        Me.Name = "ShopItem"
        Me.Size = New System.Drawing.Size(120, 102)
        CType(Me.imgItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgItem As System.Windows.Forms.PictureBox

End Class
