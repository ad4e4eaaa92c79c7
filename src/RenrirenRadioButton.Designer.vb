<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RenrirenRadioButton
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
        Me.radButton = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'radButton
        '
        Me.radButton.AutoSize = True
        Me.radButton.Location = New System.Drawing.Point(0, 0)
        Me.radButton.Name = "radButton"
        Me.radButton.Size = New System.Drawing.Size(79, 23)
        Me.radButton.TabIndex = 0
        Me.radButton.TabStop = True
        Me.radButton.Text = "radBut"
        Me.radButton.UseVisualStyleBackColor = True
        '
        'RenrirenRadioButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.radButton)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "RenrirenRadioButton"
        Me.Size = New System.Drawing.Size(133, 23)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents radButton As System.Windows.Forms.RadioButton

End Class
