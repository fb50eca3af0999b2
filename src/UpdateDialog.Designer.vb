<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateDialog
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateDialog))
        Me.KryptonPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.DownloadProgressBar = New System.Windows.Forms.ProgressBar
        Me.OKButton = New System.Windows.Forms.Button
        Me.InfoLinkLabel = New System.Windows.Forms.LinkLabel
        Me.DownloadPercentageLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SeparatorLabel = New System.Windows.Forms.Label
        Me.ProgramVersionNameLabel = New System.Windows.Forms.Label
        Me.InstallButton = New System.Windows.Forms.Button
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel
        '
        Me.KryptonPanel.Controls.Add(Me.Cancel_Button)
        Me.KryptonPanel.Controls.Add(Me.Label1)
        Me.KryptonPanel.Controls.Add(Me.DownloadProgressBar)
        Me.KryptonPanel.Controls.Add(Me.OKButton)
        Me.KryptonPanel.Controls.Add(Me.InfoLinkLabel)
        Me.KryptonPanel.Controls.Add(Me.DownloadPercentageLabel)
        Me.KryptonPanel.Controls.Add(Me.Label2)
        Me.KryptonPanel.Controls.Add(Me.SeparatorLabel)
        Me.KryptonPanel.Controls.Add(Me.ProgramVersionNameLabel)
        Me.KryptonPanel.Controls.Add(Me.InstallButton)
        Me.KryptonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel.Name = "KryptonPanel"
        Me.KryptonPanel.Size = New System.Drawing.Size(318, 166)
        Me.KryptonPanel.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cancel_Button.Location = New System.Drawing.Point(235, 140)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 23)
        Me.Cancel_Button.TabIndex = 23
        Me.Cancel_Button.Text = "Schließen"
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 43)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Label1"
        '
        'DownloadProgressBar
        '
        Me.DownloadProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DownloadProgressBar.Location = New System.Drawing.Point(12, 102)
        Me.DownloadProgressBar.Name = "DownloadProgressBar"
        Me.DownloadProgressBar.Size = New System.Drawing.Size(261, 23)
        Me.DownloadProgressBar.TabIndex = 29
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OKButton.Location = New System.Drawing.Point(195, 140)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(120, 23)
        Me.OKButton.TabIndex = 31
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        Me.OKButton.Visible = False
        '
        'InfoLinkLabel
        '
        Me.InfoLinkLabel.AutoSize = True
        Me.InfoLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.InfoLinkLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InfoLinkLabel.Location = New System.Drawing.Point(109, 76)
        Me.InfoLinkLabel.Name = "InfoLinkLabel"
        Me.InfoLinkLabel.Size = New System.Drawing.Size(120, 13)
        Me.InfoLinkLabel.TabIndex = 24
        Me.InfoLinkLabel.TabStop = True
        Me.InfoLinkLabel.Text = "Weitere Informationen..."
        '
        'DownloadPercentageLabel
        '
        Me.DownloadPercentageLabel.AutoSize = True
        Me.DownloadPercentageLabel.BackColor = System.Drawing.Color.Transparent
        Me.DownloadPercentageLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DownloadPercentageLabel.Location = New System.Drawing.Point(279, 107)
        Me.DownloadPercentageLabel.Name = "DownloadPercentageLabel"
        Me.DownloadPercentageLabel.Size = New System.Drawing.Size(33, 13)
        Me.DownloadPercentageLabel.TabIndex = 30
        Me.DownloadPercentageLabel.Text = "100%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(12, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Neue Version: "
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeparatorLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SeparatorLabel.Location = New System.Drawing.Point(12, 134)
        Me.SeparatorLabel.Name = "SeparatorLabel"
        Me.SeparatorLabel.Size = New System.Drawing.Size(300, 1)
        Me.SeparatorLabel.TabIndex = 28
        '
        'ProgramVersionNameLabel
        '
        Me.ProgramVersionNameLabel.AutoSize = True
        Me.ProgramVersionNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProgramVersionNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgramVersionNameLabel.Location = New System.Drawing.Point(109, 58)
        Me.ProgramVersionNameLabel.Name = "ProgramVersionNameLabel"
        Me.ProgramVersionNameLabel.Size = New System.Drawing.Size(39, 13)
        Me.ProgramVersionNameLabel.TabIndex = 26
        Me.ProgramVersionNameLabel.Text = "Label3"
        '
        'InstallButton
        '
        Me.InstallButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InstallButton.Location = New System.Drawing.Point(12, 102)
        Me.InstallButton.Name = "InstallButton"
        Me.InstallButton.Size = New System.Drawing.Size(80, 23)
        Me.InstallButton.TabIndex = 27
        Me.InstallButton.Text = "Installieren..."
        Me.InstallButton.UseVisualStyleBackColor = True
        '
        'UpdateDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(318, 166)
        Me.Controls.Add(Me.KryptonPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UpdateDialog"
        Me.Text = "Update"
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel.ResumeLayout(False)
        Me.KryptonPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents DownloadPercentageLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents InstallButton As System.Windows.Forms.Button
    Friend WithEvents ProgramVersionNameLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InfoLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DownloadProgressBar As System.Windows.Forms.ProgressBar
End Class
