<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RampSignalForm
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
        Dim RendererBlue1 As Renriren.BlueSet = New Renriren.BlueSet()
        Me.tlpRamp = New System.Windows.Forms.TableLayoutPanel()
        Me.btnApply = New Renriren.Button()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.numValue = New System.Windows.Forms.NumericUpDown()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.tlpRamp.SuspendLayout()
        CType(Me.numValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpRamp
        '
        Me.tlpRamp.ColumnCount = 5
        Me.tlpRamp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpRamp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRamp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRamp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRamp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpRamp.Controls.Add(Me.btnApply, 1, 2)
        Me.tlpRamp.Controls.Add(Me.lblValue, 3, 1)
        Me.tlpRamp.Controls.Add(Me.numValue, 2, 1)
        Me.tlpRamp.Controls.Add(Me.lblInfo, 1, 1)
        Me.tlpRamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpRamp.Location = New System.Drawing.Point(0, 0)
        Me.tlpRamp.Name = "tlpRamp"
        Me.tlpRamp.RowCount = 4
        Me.tlpRamp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.tlpRamp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpRamp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpRamp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRamp.Size = New System.Drawing.Size(709, 493)
        Me.tlpRamp.TabIndex = 0
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.AutosizeWidthOnText = False
        Me.btnApply.BackColor = System.Drawing.Color.Transparent
        Me.tlpRamp.SetColumnSpan(Me.btnApply, 2)
        Me.btnApply.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.btnApply.Location = New System.Drawing.Point(226, 160)
        Me.btnApply.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.btnApply.MinimumAutosizeWidth = 20
        Me.btnApply.Name = "btnApply"
        Me.btnApply.PadAutosizeWidth = 5
        Me.btnApply.Renderer = RendererBlue1
        Me.btnApply.Selected = False
        Me.btnApply.Size = New System.Drawing.Size(216, 30)
        Me.btnApply.Style = Renriren.Button.StyleType.OrangeDialogButton
        Me.btnApply.TabIndex = 3
        Me.btnApply.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValue
        '
        Me.lblValue.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblValue.AutoSize = True
        Me.lblValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblValue.Location = New System.Drawing.Point(451, 127)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(35, 15)
        Me.lblValue.TabIndex = 2
        Me.lblValue.Text = "%LEL"
        '
        'numValue
        '
        Me.numValue.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.numValue.DecimalPlaces = 2
        Me.numValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.numValue.Location = New System.Drawing.Point(305, 123)
        Me.numValue.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numValue.Name = "numValue"
        Me.numValue.Size = New System.Drawing.Size(140, 23)
        Me.numValue.TabIndex = 4
        '
        'lblInfo
        '
        Me.lblInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblInfo.Location = New System.Drawing.Point(223, 127)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(55, 15)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "PROMPT"
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RampSignalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(709, 493)
        Me.Controls.Add(Me.tlpRamp)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "RampSignalForm"
        Me.Text = "RampSignalForm"
        Me.tlpRamp.ResumeLayout(False)
        Me.tlpRamp.PerformLayout()
        CType(Me.numValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpRamp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents btnApply As Renriren.Button
    Friend WithEvents numValue As System.Windows.Forms.NumericUpDown
End Class
