<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuickInfo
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
        Me.tlpQuickInfo = New System.Windows.Forms.TableLayoutPanel()
        Me.InstrumentDetailsPrompt = New RalvoTra.RenrirenLabel()
        Me.InstrumentTypePrompt = New RalvoTra.RenrirenLabel()
        Me.InstrumentTypeValue = New System.Windows.Forms.Label()
        Me.SerialNumberPrompt = New RalvoTra.RenrirenLabel()
        Me.SerialNumberValue = New System.Windows.Forms.Label()
        Me.ConfigIDPrompt = New RalvoTra.RenrirenLabel()
        Me.ConfigIDValue = New System.Windows.Forms.Label()
        Me.DisplayNamePrompt = New RalvoTra.RenrirenLabel()
        Me.DisplayNameValue = New System.Windows.Forms.Label()
        Me.DisplayUnitsPrompt = New RalvoTra.RenrirenLabel()
        Me.DisplayUnitsValue = New System.Windows.Forms.Label()
        Me.CalibrationLevelPrompt = New RalvoTra.RenrirenLabel()
        Me.CalibrationLevelValue = New System.Windows.Forms.Label()
        Me.ModbusAddressPrompt = New RalvoTra.RenrirenLabel()
        Me.ModbusAddressValue = New System.Windows.Forms.Label()
        Me.tlpQuickInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpQuickInfo
        '
        Me.tlpQuickInfo.ColumnCount = 4
        Me.tlpQuickInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpQuickInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpQuickInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 320.0!))
        Me.tlpQuickInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpQuickInfo.Controls.Add(Me.InstrumentDetailsPrompt, 1, 1)
        Me.tlpQuickInfo.Controls.Add(Me.InstrumentTypePrompt, 1, 2)
        Me.tlpQuickInfo.Controls.Add(Me.InstrumentTypeValue, 2, 2)
        Me.tlpQuickInfo.Controls.Add(Me.SerialNumberPrompt, 1, 3)
        Me.tlpQuickInfo.Controls.Add(Me.SerialNumberValue, 2, 3)
        Me.tlpQuickInfo.Controls.Add(Me.ConfigIDPrompt, 1, 4)
        Me.tlpQuickInfo.Controls.Add(Me.ConfigIDValue, 2, 4)
        Me.tlpQuickInfo.Controls.Add(Me.DisplayNamePrompt, 1, 5)
        Me.tlpQuickInfo.Controls.Add(Me.DisplayNameValue, 2, 5)
        Me.tlpQuickInfo.Controls.Add(Me.DisplayUnitsPrompt, 1, 6)
        Me.tlpQuickInfo.Controls.Add(Me.DisplayUnitsValue, 2, 6)
        Me.tlpQuickInfo.Controls.Add(Me.CalibrationLevelPrompt, 1, 7)
        Me.tlpQuickInfo.Controls.Add(Me.CalibrationLevelValue, 2, 7)
        Me.tlpQuickInfo.Controls.Add(Me.ModbusAddressPrompt, 1, 8)
        Me.tlpQuickInfo.Controls.Add(Me.ModbusAddressValue, 2, 8)
        Me.tlpQuickInfo.AutoScroll = True
        Me.tlpQuickInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpQuickInfo.Location = New System.Drawing.Point(0, 0)
        Me.tlpQuickInfo.Name = "tlpQuickInfo"
        Me.tlpQuickInfo.RowCount = 10
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpQuickInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpQuickInfo.Size = New System.Drawing.Size(709, 493)
        Me.tlpQuickInfo.TabIndex = 0
        '
        'InstrumentDetailsPrompt
        '
        Me.InstrumentDetailsPrompt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.InstrumentDetailsPrompt.AutoSize = True
        Me.tlpQuickInfo.SetColumnSpan(Me.InstrumentDetailsPrompt, 2)
        Me.InstrumentDetailsPrompt.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.InstrumentDetailsPrompt.Location = New System.Drawing.Point(97, 32)
        Me.InstrumentDetailsPrompt.Name = "InstrumentDetailsPrompt"
        Me.InstrumentDetailsPrompt.Size = New System.Drawing.Size(90, 25)
        Me.InstrumentDetailsPrompt.TabIndex = 0
        Me.InstrumentDetailsPrompt.Text = "PROMPT"
        '
        'InstrumentTypePrompt
        '
        Me.InstrumentTypePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InstrumentTypePrompt.AutoSize = True
        Me.InstrumentTypePrompt.Location = New System.Drawing.Point(97, 80)
        Me.InstrumentTypePrompt.Name = "InstrumentTypePrompt"
        Me.InstrumentTypePrompt.Size = New System.Drawing.Size(194, 19)
        Me.InstrumentTypePrompt.TabIndex = 1
        Me.InstrumentTypePrompt.Text = "PROMPT"
        Me.InstrumentTypePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InstrumentTypeValue
        '
        Me.InstrumentTypeValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InstrumentTypeValue.AutoSize = True
        Me.InstrumentTypeValue.Location = New System.Drawing.Point(297, 80)
        Me.InstrumentTypeValue.Name = "InstrumentTypeValue"
        Me.InstrumentTypeValue.Size = New System.Drawing.Size(314, 19)
        Me.InstrumentTypeValue.TabIndex = 2
        Me.InstrumentTypeValue.Text = "-"
        '
        'SerialNumberPrompt
        '
        Me.SerialNumberPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SerialNumberPrompt.AutoSize = True
        Me.SerialNumberPrompt.Location = New System.Drawing.Point(97, 115)
        Me.SerialNumberPrompt.Name = "SerialNumberPrompt"
        Me.SerialNumberPrompt.Size = New System.Drawing.Size(194, 19)
        Me.SerialNumberPrompt.TabIndex = 3
        Me.SerialNumberPrompt.Text = "PROMPT"
        Me.SerialNumberPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SerialNumberValue
        '
        Me.SerialNumberValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SerialNumberValue.AutoSize = True
        Me.SerialNumberValue.Location = New System.Drawing.Point(297, 115)
        Me.SerialNumberValue.Name = "SerialNumberValue"
        Me.SerialNumberValue.Size = New System.Drawing.Size(314, 19)
        Me.SerialNumberValue.TabIndex = 4
        Me.SerialNumberValue.Text = "-"
        '
        'ConfigIDPrompt
        '
        Me.ConfigIDPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigIDPrompt.AutoSize = True
        Me.ConfigIDPrompt.Location = New System.Drawing.Point(97, 150)
        Me.ConfigIDPrompt.Name = "ConfigIDPrompt"
        Me.ConfigIDPrompt.Size = New System.Drawing.Size(194, 19)
        Me.ConfigIDPrompt.TabIndex = 5
        Me.ConfigIDPrompt.Text = "PROMPT"
        Me.ConfigIDPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ConfigIDValue
        '
        Me.ConfigIDValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigIDValue.AutoSize = True
        Me.ConfigIDValue.Location = New System.Drawing.Point(297, 150)
        Me.ConfigIDValue.Name = "ConfigIDValue"
        Me.ConfigIDValue.Size = New System.Drawing.Size(314, 19)
        Me.ConfigIDValue.TabIndex = 6
        Me.ConfigIDValue.Text = "-"
        '
        'DisplayNamePrompt
        '
        Me.DisplayNamePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayNamePrompt.AutoSize = True
        Me.DisplayNamePrompt.Location = New System.Drawing.Point(97, 185)
        Me.DisplayNamePrompt.Name = "DisplayNamePrompt"
        Me.DisplayNamePrompt.Size = New System.Drawing.Size(194, 19)
        Me.DisplayNamePrompt.TabIndex = 7
        Me.DisplayNamePrompt.Text = "PROMPT"
        Me.DisplayNamePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DisplayNameValue
        '
        Me.DisplayNameValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayNameValue.AutoSize = True
        Me.DisplayNameValue.Location = New System.Drawing.Point(297, 185)
        Me.DisplayNameValue.Name = "DisplayNameValue"
        Me.DisplayNameValue.Size = New System.Drawing.Size(314, 19)
        Me.DisplayNameValue.TabIndex = 8
        Me.DisplayNameValue.Text = "-"
        '
        'DisplayUnitsPrompt
        '
        Me.DisplayUnitsPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayUnitsPrompt.AutoSize = True
        Me.DisplayUnitsPrompt.Location = New System.Drawing.Point(97, 220)
        Me.DisplayUnitsPrompt.Name = "DisplayUnitsPrompt"
        Me.DisplayUnitsPrompt.Size = New System.Drawing.Size(194, 19)
        Me.DisplayUnitsPrompt.TabIndex = 9
        Me.DisplayUnitsPrompt.Text = "PROMPT"
        Me.DisplayUnitsPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DisplayUnitsValue
        '
        Me.DisplayUnitsValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayUnitsValue.AutoSize = True
        Me.DisplayUnitsValue.Location = New System.Drawing.Point(297, 220)
        Me.DisplayUnitsValue.Name = "DisplayUnitsValue"
        Me.DisplayUnitsValue.Size = New System.Drawing.Size(314, 19)
        Me.DisplayUnitsValue.TabIndex = 10
        Me.DisplayUnitsValue.Text = "-"
        '
        'CalibrationLevelPrompt
        '
        Me.CalibrationLevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalibrationLevelPrompt.AutoSize = True
        Me.CalibrationLevelPrompt.Location = New System.Drawing.Point(97, 255)
        Me.CalibrationLevelPrompt.Name = "CalibrationLevelPrompt"
        Me.CalibrationLevelPrompt.Size = New System.Drawing.Size(194, 19)
        Me.CalibrationLevelPrompt.TabIndex = 11
        Me.CalibrationLevelPrompt.Text = "PROMPT"
        Me.CalibrationLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CalibrationLevelValue
        '
        Me.CalibrationLevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalibrationLevelValue.AutoSize = True
        Me.CalibrationLevelValue.Location = New System.Drawing.Point(297, 255)
        Me.CalibrationLevelValue.Name = "CalibrationLevelValue"
        Me.CalibrationLevelValue.Size = New System.Drawing.Size(314, 19)
        Me.CalibrationLevelValue.TabIndex = 12
        Me.CalibrationLevelValue.Text = "-"
        '
        'ModbusAddressPrompt
        '
        Me.ModbusAddressPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModbusAddressPrompt.AutoSize = True
        Me.ModbusAddressPrompt.Location = New System.Drawing.Point(97, 290)
        Me.ModbusAddressPrompt.Name = "ModbusAddressPrompt"
        Me.ModbusAddressPrompt.Size = New System.Drawing.Size(194, 19)
        Me.ModbusAddressPrompt.TabIndex = 13
        Me.ModbusAddressPrompt.Text = "PROMPT"
        Me.ModbusAddressPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ModbusAddressValue
        '
        Me.ModbusAddressValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModbusAddressValue.AutoSize = True
        Me.ModbusAddressValue.Location = New System.Drawing.Point(297, 290)
        Me.ModbusAddressValue.Name = "ModbusAddressValue"
        Me.ModbusAddressValue.Size = New System.Drawing.Size(314, 19)
        Me.ModbusAddressValue.TabIndex = 14
        Me.ModbusAddressValue.Text = "-"
        '
        'QuickInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(709, 493)
        Me.Controls.Add(Me.tlpQuickInfo)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "QuickInfo"
        Me.Text = "QuickInfo"
        Me.tlpQuickInfo.ResumeLayout(False)
        Me.tlpQuickInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpQuickInfo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents InstrumentDetailsPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents InstrumentTypePrompt As RalvoTra.RenrirenLabel
    Friend WithEvents InstrumentTypeValue As System.Windows.Forms.Label
    Friend WithEvents SerialNumberPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents SerialNumberValue As System.Windows.Forms.Label
    Friend WithEvents ConfigIDPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents ConfigIDValue As System.Windows.Forms.Label
    Friend WithEvents DisplayNamePrompt As RalvoTra.RenrirenLabel
    Friend WithEvents DisplayNameValue As System.Windows.Forms.Label
    Friend WithEvents DisplayUnitsPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents DisplayUnitsValue As System.Windows.Forms.Label
    Friend WithEvents CalibrationLevelPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents CalibrationLevelValue As System.Windows.Forms.Label
    Friend WithEvents ModbusAddressPrompt As RalvoTra.RenrirenLabel
    Friend WithEvents ModbusAddressValue As System.Windows.Forms.Label
End Class
