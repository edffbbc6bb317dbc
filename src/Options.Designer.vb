Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Me.components = New System.ComponentModel.Container()
        Me.MainPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.UnlockRadio1 = New System.Windows.Forms.RadioButton()
        Me.UnlockRadio2 = New System.Windows.Forms.RadioButton()
        Me.ProtectionLabel = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OkButton = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ThemesLabel = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AboutButton = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BlackRadio = New System.Windows.Forms.RadioButton()
        Me.SilverRadio = New System.Windows.Forms.RadioButton()
        Me.BlueRadio = New System.Windows.Forms.RadioButton()
        Me.SettingsButton = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.PaletteManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.ProtectionLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OkButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemesLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AboutButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.OptionsGroup)
        Me.MainPanel.Controls.Add(Me.OkButton)
        Me.MainPanel.Controls.Add(Me.ThemesLabel)
        Me.MainPanel.Controls.Add(Me.AboutButton)
        Me.MainPanel.Controls.Add(Me.BlackRadio)
        Me.MainPanel.Controls.Add(Me.SilverRadio)
        Me.MainPanel.Controls.Add(Me.BlueRadio)
        Me.MainPanel.Controls.Add(Me.SettingsButton)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.PanelBackStyle = CType(21, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.MainPanel.Size = New System.Drawing.Size(210, 178)
        Me.MainPanel.TabIndex = 0
        '
        'OptionsGroup
        '
        Me.OptionsGroup.BackColor = System.Drawing.Color.Transparent
        Me.OptionsGroup.Controls.Add(Me.UnlockRadio1)
        Me.OptionsGroup.Controls.Add(Me.UnlockRadio2)
        Me.OptionsGroup.Controls.Add(Me.ProtectionLabel)
        Me.OptionsGroup.Location = New System.Drawing.Point(5, 0)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(200, 75)
        Me.OptionsGroup.TabIndex = 16
        Me.OptionsGroup.TabStop = False
        '
        'UnlockRadio1
        '
        Me.UnlockRadio1.AutoSize = True
        Me.UnlockRadio1.BackColor = System.Drawing.Color.Transparent
        Me.UnlockRadio1.Location = New System.Drawing.Point(19, 31)
        Me.UnlockRadio1.Name = "UnlockRadio1"
        Me.UnlockRadio1.Size = New System.Drawing.Size(161, 17)
        Me.UnlockRadio1.TabIndex = 13
        Me.UnlockRadio1.TabStop = True
        Me.UnlockRadio1.Text = "Require Password To Unlock"
        Me.UnlockRadio1.UseVisualStyleBackColor = False
        '
        'UnlockRadio2
        '
        Me.UnlockRadio2.AutoSize = True
        Me.UnlockRadio2.BackColor = System.Drawing.Color.Transparent
        Me.UnlockRadio2.Location = New System.Drawing.Point(19, 52)
        Me.UnlockRadio2.Name = "UnlockRadio2"
        Me.UnlockRadio2.Size = New System.Drawing.Size(134, 17)
        Me.UnlockRadio2.TabIndex = 14
        Me.UnlockRadio2.TabStop = True
        Me.UnlockRadio2.Text = "Don't Unlock Password"
        Me.UnlockRadio2.UseVisualStyleBackColor = False
        '
        'ProtectionLabel
        '
        Me.ProtectionLabel.Location = New System.Drawing.Point(9, 11)
        Me.ProtectionLabel.Name = "ProtectionLabel"
        Me.ProtectionLabel.Size = New System.Drawing.Size(199, 20)
        Me.ProtectionLabel.TabIndex = 15
        Me.ProtectionLabel.Values.Text = "Unlock Protection:"
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(108, 144)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(90, 25)
        Me.OkButton.TabIndex = 12
        Me.OkButton.Values.Text = "Bring Options"
        '
        'ThemesLabel
        '
        Me.ThemesLabel.Location = New System.Drawing.Point(11, 81)
        Me.ThemesLabel.Name = "ThemesLabel"
        Me.ThemesLabel.Size = New System.Drawing.Size(48, 20)
        Me.ThemesLabel.TabIndex = 11
        Me.ThemesLabel.Values.Text = "Themes:"
        '
        'AboutButton
        '
        Me.AboutButton.Location = New System.Drawing.Point(108, 82)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(90, 25)
        Me.AboutButton.TabIndex = 10
        Me.AboutButton.Values.Text = "Save Changes"
        '
        'BlackRadio
        '
        Me.BlackRadio.AutoSize = True
        Me.BlackRadio.BackColor = System.Drawing.Color.Transparent
        Me.BlackRadio.Location = New System.Drawing.Point(14, 152)
        Me.BlackRadio.Name = "BlackRadio"
        Me.BlackRadio.Size = New System.Drawing.Size(52, 17)
        Me.BlackRadio.TabIndex = 9
        Me.BlackRadio.TabStop = True
        Me.BlackRadio.Text = "Black"
        Me.BlackRadio.UseVisualStyleBackColor = False
        '
        'SilverRadio
        '
        Me.SilverRadio.AutoSize = True
        Me.SilverRadio.BackColor = System.Drawing.Color.Transparent
        Me.SilverRadio.Location = New System.Drawing.Point(14, 129)
        Me.SilverRadio.Name = "SilverRadio"
        Me.SilverRadio.Size = New System.Drawing.Size(51, 17)
        Me.SilverRadio.TabIndex = 8
        Me.SilverRadio.TabStop = True
        Me.SilverRadio.Text = "Blue"
        Me.SilverRadio.UseVisualStyleBackColor = False
        '
        'BlueRadio
        '
        Me.BlueRadio.AutoSize = True
        Me.BlueRadio.BackColor = System.Drawing.Color.Transparent
        Me.BlueRadio.Location = New System.Drawing.Point(14, 106)
        Me.BlueRadio.Name = "BlueRadio"
        Me.BlueRadio.Size = New System.Drawing.Size(46, 17)
        Me.BlueRadio.TabIndex = 7
        Me.BlueRadio.TabStop = True
        Me.BlueRadio.Text = "Blue"
        Me.BlueRadio.UseVisualStyleBackColor = False
        '
        'SettingsButton
        '
        Me.SettingsButton.Location = New System.Drawing.Point(108, 113)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(90, 25)
        Me.SettingsButton.TabIndex = 6
        Me.SettingsButton.Values.Text = "Preview Theme"
        '
        'PaletteManager
        '
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 178)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainPanel)
        Me.Name = "Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        Me.WindowActive = True
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.ProtectionLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OkButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemesLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AboutButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents SettingsButton As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BlackRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SilverRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BlueRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PaletteManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents AboutButton As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ThemesLabel As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OkButton As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UnlockRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents UnlockRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents ProtectionLabel As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
End Class
