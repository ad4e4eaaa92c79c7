<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RenrirenComboBox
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

    Private components As System.ComponentModel.IContainer


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbBox = New RalvoTra.Renriren.ComboBox()
        Me.SuspendLayout()
        '
        'cmbBox
        '
        Me.cmbBox.DisableColourChange = False
        Me.cmbBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBox.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.cmbBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.cmbBox.FormattingEnabled = True
        Me.cmbBox.IsChanged = False
        Me.cmbBox.Location = New System.Drawing.Point(0, 0)
        Me.cmbBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbBox.Name = "cmbBox"
        Me.cmbBox.Size = New System.Drawing.Size(331, 23)
        Me.cmbBox.TabIndex = 0
        Me.cmbBox.TextInputIsAllowed = False
        '
        'RenrirenComboBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.cmbBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "RenrirenComboBox"
        Me.Size = New System.Drawing.Size(331, 27)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbBox As Renriren.ComboBox

End Class
