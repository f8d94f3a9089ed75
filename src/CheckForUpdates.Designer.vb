<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckForUpdates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckForUpdates))
        Me.Titlebar = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InfoContainer = New System.Windows.Forms.Panel()
        Me.pbCheck = New System.Windows.Forms.ProgressBar()
        Me.btnSkip = New System.Windows.Forms.Button()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mytime = New System.Windows.Forms.Timer(Me.components)
        Me.myBrowser = New System.Windows.Forms.WebBrowser()
        Me.Titlebar.SuspendLayout()
        Me.InfoContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'Titlebar
        '
        Me.Titlebar.BackColor = System.Drawing.Color.Transparent
        Me.Titlebar.BackgroundImage = CType(resources.GetObject("Titlebar.BackgroundImage"), System.Drawing.Image)
        Me.Titlebar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Titlebar.Controls.Add(Me.Label1)
        Me.Titlebar.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titlebar.Location = New System.Drawing.Point(0, 0)
        Me.Titlebar.Name = "Titlebar"
        Me.Titlebar.Size = New System.Drawing.Size(332, 40)
        Me.Titlebar.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Check for updates..."
        '
        'InfoContainer
        '
        Me.InfoContainer.Controls.Add(Me.pbCheck)
        Me.InfoContainer.Controls.Add(Me.btnSkip)
        Me.InfoContainer.Controls.Add(Me.btnDownload)
        Me.InfoContainer.Controls.Add(Me.Label2)
        Me.InfoContainer.Location = New System.Drawing.Point(12, 46)
        Me.InfoContainer.Name = "InfoContainer"
        Me.InfoContainer.Size = New System.Drawing.Size(308, 54)
        Me.InfoContainer.TabIndex = 5
        Me.InfoContainer.Visible = False
        '
        'pbCheck
        '
        Me.pbCheck.Location = New System.Drawing.Point(5, 20)
        Me.pbCheck.MarqueeAnimationSpeed = 20
        Me.pbCheck.Name = "pbCheck"
        Me.pbCheck.Size = New System.Drawing.Size(300, 23)
        Me.pbCheck.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbCheck.TabIndex = 3
        Me.pbCheck.Visible = False
        '
        'btnSkip
        '
        Me.btnSkip.BackColor = System.Drawing.Color.Transparent
        Me.btnSkip.FlatAppearance.BorderSize = 0
        Me.btnSkip.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnSkip.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnSkip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSkip.Location = New System.Drawing.Point(165, 20)
        Me.btnSkip.Name = "btnSkip"
        Me.btnSkip.Size = New System.Drawing.Size(75, 23)
        Me.btnSkip.TabIndex = 2
        Me.btnSkip.Text = "Skip"
        Me.btnSkip.UseVisualStyleBackColor = False
        '
        'btnDownload
        '
        Me.btnDownload.BackColor = System.Drawing.Color.Transparent
        Me.btnDownload.FlatAppearance.BorderSize = 0
        Me.btnDownload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.btnDownload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnDownload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDownload.Location = New System.Drawing.Point(58, 20)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(75, 23)
        Me.btnDownload.TabIndex = 1
        Me.btnDownload.Text = "Download"
        Me.btnDownload.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(69, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(171, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "An update is available. Download?"
        '
        'mytime
        '
        Me.mytime.Interval = 10000
        '
        'myBrowser
        '
        Me.myBrowser.Location = New System.Drawing.Point(328, 79)
        Me.myBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.myBrowser.Name = "myBrowser"
        Me.myBrowser.Size = New System.Drawing.Size(250, 250)
        Me.myBrowser.TabIndex = 6
        Me.myBrowser.Visible = False
        '
        'CheckForUpdates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 93)
        Me.Controls.Add(Me.myBrowser)
        Me.Controls.Add(Me.InfoContainer)
        Me.Controls.Add(Me.Titlebar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CheckForUpdates"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CheckForUpdates"
        Me.Titlebar.ResumeLayout(False)
        Me.Titlebar.PerformLayout()
        Me.InfoContainer.ResumeLayout(False)
        Me.InfoContainer.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Titlebar As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InfoContainer As System.Windows.Forms.Panel
    Friend WithEvents btnSkip As System.Windows.Forms.Button
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pbCheck As System.Windows.Forms.ProgressBar
    Friend WithEvents mytime As System.Windows.Forms.Timer
    Friend WithEvents myBrowser As System.Windows.Forms.WebBrowser
End Class
