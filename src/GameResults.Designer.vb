<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameResults
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.lblModeBonus = New System.Windows.Forms.Label()
        Me.lblPercent = New System.Windows.Forms.Label()
        Me.lblBonusExp = New System.Windows.Forms.Label()
        Me.lblBonusCoins = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblResults
        '
        Me.lblResults.AutoSize = True
        Me.lblResults.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.Location = New System.Drawing.Point(14, 12)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(164, 55)
        Me.lblResults.TabIndex = 0
        Me.lblResults.Text = "Results"
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(3, 80)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(154, 31)
        Me.lblMode.TabIndex = 1
        Me.lblMode.Text = "Game Mode:"
        '
        'lblModeBonus
        '
        Me.lblModeBonus.AutoSize = True
        Me.lblModeBonus.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeBonus.Location = New System.Drawing.Point(3, 111)
        Me.lblModeBonus.Name = "lblModeBonus"
        Me.lblModeBonus.Size = New System.Drawing.Size(213, 31)
        Me.lblModeBonus.TabIndex = 2
        Me.lblModeBonus.Text = "Blocks Destroyed:"
        '
        'lblPercent
        '
        Me.lblPercent.AutoSize = True
        Me.lblPercent.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercent.Location = New System.Drawing.Point(3, 142)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Size = New System.Drawing.Size(215, 31)
        Me.lblPercent.TabIndex = 3
        Me.lblPercent.Text = "Percentage Bonus:"
        '
        'lblBonusExp
        '
        Me.lblBonusExp.AutoSize = True
        Me.lblBonusExp.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBonusExp.Location = New System.Drawing.Point(3, 173)
        Me.lblBonusExp.Name = "lblBonusExp"
        Me.lblBonusExp.Size = New System.Drawing.Size(219, 31)
        Me.lblBonusExp.TabIndex = 4
        Me.lblBonusExp.Text = "Bonus Experience:"
        '
        'lblBonusCoins
        '
        Me.lblBonusCoins.AutoSize = True
        Me.lblBonusCoins.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBonusCoins.Location = New System.Drawing.Point(3, 204)
        Me.lblBonusCoins.Name = "lblBonusCoins"
        Me.lblBonusCoins.Size = New System.Drawing.Size(160, 31)
        Me.lblBonusCoins.TabIndex = 5
        Me.lblBonusCoins.Text = "Bonus Coins:"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(9, 259)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(604, 143)
        Me.Panel1.TabIndex = 6
        '
        'btnClose
        '
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(9, 408)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(181, 32)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 237)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 21)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Additional Earnings:"
        '
        'GameResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblBonusCoins)
        Me.Controls.Add(Me.lblBonusExp)
        Me.Controls.Add(Me.lblPercent)
        Me.Controls.Add(Me.lblModeBonus)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.lblResults)
        Me.ForeColor = System.Drawing.Color.Red
        Me.Name = "GameResults"
        Me.Size = New System.Drawing.Size(616, 557)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents lblModeBonus As System.Windows.Forms.Label
    Friend WithEvents lblPercent As System.Windows.Forms.Label
    Friend WithEvents lblBonusExp As System.Windows.Forms.Label
    Friend WithEvents lblBonusCoins As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
