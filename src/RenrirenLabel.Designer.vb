<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RenrirenLabel
    Inherits System.Windows.Forms.Label

    'Label overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.ttLabel = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'ttLabel
        '
        Me.ttLabel.AutomaticDelay = 250
        Me.ttLabel.AutoPopDelay = 25000
        Me.ttLabel.InitialDelay = 250
        Me.ttLabel.ReshowDelay = 50
        Me.ttLabel.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'RenrirenLabel
        '
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ttLabel As System.Windows.Forms.ToolTip

End Class
