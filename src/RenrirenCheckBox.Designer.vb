<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RenrirenCheckBox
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
        Me.chkBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'chkBox
        '
        Me.chkBox.AutoSize = True
        Me.chkBox.Location = New System.Drawing.Point(0, 0)
        Me.chkBox.Name = "chkBox"
        Me.chkBox.Size = New System.Drawing.Size(87, 23)
        Me.chkBox.TabIndex = 0
        Me.chkBox.Text = "chkBox"
        Me.chkBox.UseVisualStyleBackColor = True
        '
        'RenrirenCheckBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "RenrirenCheckBox"
        Me.Size = New System.Drawing.Size(117, 23)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkBox As System.Windows.Forms.CheckBox

End Class
