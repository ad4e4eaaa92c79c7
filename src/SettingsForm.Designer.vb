<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Me.tlpSettings = New System.Windows.Forms.TableLayoutPanel()
        Me.ApplicationNameValue = New System.Windows.Forms.Label()
        Me.VersionPrompt = New RalvoTra.RenrirenLabel()
        Me.VersionValue = New System.Windows.Forms.Label()
        Me.LicenceStatusPrompt = New RalvoTra.RenrirenLabel()
        Me.LicenceStatusValue = New System.Windows.Forms.Label()
        Me.UserPrompt = New RalvoTra.RenrirenLabel()
        Me.UserValue = New System.Windows.Forms.Label()
        Me.MachineCodePrompt = New RalvoTra.RenrirenLabel()
        Me.MachineCodeValue = New System.Windows.Forms.TextBox()
        Me.ActivationCodePrompt = New RalvoTra.RenrirenLabel()
        Me.ActivationCodeValue = New RalvoTra.RenrirenTextBox()
        Me.ActivateButton = New RalvoTra.Renriren.Button()
        Me.tlpSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpSettings
        '
        Me.tlpSettings.ColumnCount = 4
        Me.tlpSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 320.0!))
        Me.tlpSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpSettings.Controls.Add(Me.ApplicationNameValue, 1, 1)
        Me.tlpSettings.Controls.Add(Me.VersionPrompt, 1, 2)
        Me.tlpSettings.Controls.Add(Me.VersionValue, 2, 2)
        Me.tlpSettings.Controls.Add(Me.LicenceStatusPrompt, 1, 3)
        Me.tlpSettings.Controls.Add(Me.LicenceStatusValue, 2, 3)
        Me.tlpSettings.Controls.Add(Me.UserPrompt, 1, 4)
        Me.tlpSettings.Controls.Add(Me.UserValue, 2, 4)
        Me.tlpSettings.Controls.Add(Me.MachineCodePrompt, 1, 5)
        Me.tlpSettings.Controls.Add(Me.MachineCodeValue, 2, 5)
        Me.tlpSettings.Controls.Add(Me.ActivationCodePrompt, 1, 6)
        Me.tlpSettings.Controls.Add(Me.ActivationCodeValue, 2, 6)
        Me.tlpSettings.Controls.Add(Me.ActivateButton, 2, 7)
        Me.tlpSettings.AutoScroll = True
        Me.tlpSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSettings.Location = New System.Drawing.Point(0, 0)
        Me.tlpSettings.Name = "tlpSettings"
        Me.tlpSettings.RowCount = 9
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSettings.Size = New System.Drawing.Size(709, 493)
        Me.tlpSettings.TabIndex = 0
        '
        'ApplicationNameValue
        '
        Me.ApplicationNameValue.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ApplicationNameValue.AutoSize = True
        Me.tlpSettings.SetColumnSpan(Me.ApplicationNameValue, 2)
        Me.ApplicationNameValue.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.ApplicationNameValue.Location = New System.Drawing.Point(97, 32)
        Me.ApplicationNameValue.Name = "ApplicationNameValue"
        Me.ApplicationNameValue.Size = New System.Drawing.Size(90, 25)
        Me.ApplicationNameValue.TabIndex = 0
        Me.ApplicationNameValue.Text = "PROMPT"
        '
        'VersionPrompt
        '
        Me.VersionPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VersionPrompt.AutoSize = True
        Me.VersionPrompt.Location = New System.Drawing.Point(97, 80)
        Me.VersionPrompt.Name = "VersionPrompt"
        Me.VersionPrompt.Size = New System.Drawing.Size(194, 19)
        Me.VersionPrompt.TabIndex = 1
        Me.VersionPrompt.Text = "PROMPT"
        Me.VersionPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VersionValue
        '
        Me.VersionValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VersionValue.AutoSize = True
        Me.VersionValue.Location = New System.Drawing.Point(297, 80)
        Me.VersionValue.Name = "VersionValue"
        Me.VersionValue.Size = New System.Drawing.Size(314, 19)
        Me.VersionValue.TabIndex = 2
        Me.VersionValue.Text = "-"
        '
        'LicenceStatusPrompt
        '
        Me.LicenceStatusPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LicenceStatusPrompt.AutoSize = True
        Me.LicenceStatusPrompt.Location = New System.Drawing.Point(97, 115)
        Me.LicenceStatusPrompt.Name = "LicenceStatusPrompt"
        Me.LicenceStatusPrompt.Size = New System.Drawing.Size(194, 19)
        Me.LicenceStatusPrompt.TabIndex = 3
        Me.LicenceStatusPrompt.Text = "PROMPT"
        Me.LicenceStatusPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LicenceStatusValue
        '
        Me.LicenceStatusValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LicenceStatusValue.AutoSize = True
        Me.LicenceStatusValue.Location = New System.Drawing.Point(297, 115)
        Me.LicenceStatusValue.Name = "LicenceStatusValue"
        Me.LicenceStatusValue.Size = New System.Drawing.Size(314, 19)
        Me.LicenceStatusValue.TabIndex = 4
        Me.LicenceStatusValue.Text = "-"
        '
        'UserPrompt
        '
        Me.UserPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserPrompt.AutoSize = True
        Me.UserPrompt.Location = New System.Drawing.Point(97, 150)
        Me.UserPrompt.Name = "UserPrompt"
        Me.UserPrompt.Size = New System.Drawing.Size(194, 19)
        Me.UserPrompt.TabIndex = 5
        Me.UserPrompt.Text = "PROMPT"
        Me.UserPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UserValue
        '
        Me.UserValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserValue.AutoSize = True
        Me.UserValue.Location = New System.Drawing.Point(297, 150)
        Me.UserValue.Name = "UserValue"
        Me.UserValue.Size = New System.Drawing.Size(314, 19)
        Me.UserValue.TabIndex = 6
        Me.UserValue.Text = "-"
        '
        'MachineCodePrompt
        '
        Me.MachineCodePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MachineCodePrompt.AutoSize = True
        Me.MachineCodePrompt.Location = New System.Drawing.Point(97, 185)
        Me.MachineCodePrompt.Name = "MachineCodePrompt"
        Me.MachineCodePrompt.Size = New System.Drawing.Size(194, 19)
        Me.MachineCodePrompt.TabIndex = 7
        Me.MachineCodePrompt.Text = "PROMPT"
        Me.MachineCodePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MachineCodeValue
        '
        Me.MachineCodeValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MachineCodeValue.BackColor = System.Drawing.Color.White
        Me.MachineCodeValue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MachineCodeValue.Location = New System.Drawing.Point(297, 185)
        Me.MachineCodeValue.Name = "MachineCodeValue"
        Me.MachineCodeValue.ReadOnly = True
        Me.MachineCodeValue.Size = New System.Drawing.Size(314, 18)
        Me.MachineCodeValue.TabIndex = 8
        Me.MachineCodeValue.TabStop = False
        '
        'ActivationCodePrompt
        '
        Me.ActivationCodePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ActivationCodePrompt.AutoSize = True
        Me.ActivationCodePrompt.Location = New System.Drawing.Point(97, 220)
        Me.ActivationCodePrompt.Name = "ActivationCodePrompt"
        Me.ActivationCodePrompt.Size = New System.Drawing.Size(194, 19)
        Me.ActivationCodePrompt.TabIndex = 9
        Me.ActivationCodePrompt.Text = "PROMPT"
        Me.ActivationCodePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ActivationCodeValue
        '
        Me.ActivationCodeValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ActivationCodeValue.BackColor = System.Drawing.SystemColors.Window
        Me.ActivationCodeValue.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ActivationCodeValue.Location = New System.Drawing.Point(297, 217)
        Me.ActivationCodeValue.MaxLength = 31
        Me.ActivationCodeValue.Name = "ActivationCodeValue"
        Me.ActivationCodeValue.NumericOnly = False
        Me.ActivationCodeValue.Size = New System.Drawing.Size(314, 25)
        Me.ActivationCodeValue.TabIndex = 10
        '
        'ActivateButton
        '
        Me.ActivateButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ActivateButton.AutosizeWidthOnText = False
        Me.ActivateButton.BackColor = System.Drawing.Color.Transparent
        Me.ActivateButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ActivateButton.Location = New System.Drawing.Point(297, 250)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Selected = False
        Me.ActivateButton.Size = New System.Drawing.Size(314, 30)
        Me.ActivateButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.ActivateButton.TabIndex = 11
        Me.ActivateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(709, 493)
        Me.Controls.Add(Me.tlpSettings)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SettingsForm"
        Me.Text = "SettingsForm"
        Me.tlpSettings.ResumeLayout(False)
        Me.tlpSettings.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpSettings As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ApplicationNameValue As System.Windows.Forms.Label
    Friend WithEvents VersionPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents VersionValue As System.Windows.Forms.Label
    Friend WithEvents LicenceStatusPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents LicenceStatusValue As System.Windows.Forms.Label
    Friend WithEvents UserPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents UserValue As System.Windows.Forms.Label
    Friend WithEvents MachineCodePrompt As RalvoTra.RenrirenLabel
    Friend WithEvents MachineCodeValue As System.Windows.Forms.TextBox
    Friend WithEvents ActivationCodePrompt As RalvoTra.RenrirenLabel
    Friend WithEvents ActivationCodeValue As RalvoTra.RenrirenTextBox
    Friend WithEvents ActivateButton As RalvoTra.Renriren.Button
End Class
