<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RenrirenMenuButton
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
        Me.lblButton = New RalvoTra.RenrirenLabel()
        Me.pnlBack = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'lblButton
        '
        Me.lblButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton.Location = New System.Drawing.Point(0, 0)
        Me.lblButton.Margin = New System.Windows.Forms.Padding(0)
        Me.lblButton.Name = "lblButton"
        Me.lblButton.Size = New System.Drawing.Size(180, 50)
        Me.lblButton.TabIndex = 0
        Me.lblButton.Text = "RenrirenMenuButton"
        Me.lblButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlBack
        '
        Me.pnlBack.Location = New System.Drawing.Point(0, 0)
        Me.pnlBack.Name = "pnlBack"
        Me.pnlBack.Size = New System.Drawing.Size(200, 50)
        Me.pnlBack.TabIndex = 1
        '
        'RenrirenMenuButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lblButton)
        Me.Controls.Add(Me.pnlBack)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "RenrirenMenuButton"
        Me.Size = New System.Drawing.Size(180, 50)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblButton As RenrirenLabel
    Friend WithEvents pnlBack As System.Windows.Forms.Panel

End Class
