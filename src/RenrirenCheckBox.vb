''' <summary>
''' Wraps the inner check box chkBox so that its state is compared with a remembered original, and
''' paints the box yellow while the two differ. The first two assignments to Checked record that
''' original; later assignments and user clicks only recolour. The inner CheckedChanged is re-raised
''' to the host after recolouring.
''' </summary>
<System.ComponentModel.DefaultEvent("CheckedChanged")> _
Public Class RenrirenCheckBox
    Public Event CheckedChanged As EventHandler
    Private originalChecked As Boolean
    Private originalBackColor As System.Drawing.Color
    ''' <summary>
    ''' Counts how many more Checked assignments will overwrite originalChecked; starting at 2, the
    ''' third and later assignments leave the original untouched.
    ''' </summary>
    Private FirstTime As Integer = 2

    Property Text() As String
        Get
            Return chkBox.Text
        End Get
        Set(ByVal Value As String)
            chkBox.Text = Value
            ' The control is widened to fit the inner box but never narrowed.
            If chkBox.Width > Width Then Width = chkBox.Width
        End Set
    End Property

    Property Enabled() As Boolean
        Get
            Return chkBox.Enabled
        End Get
        Set(ByVal Value As Boolean)
            MyBase.Enabled = Value
            chkBox.Enabled = Value
        End Set
    End Property

    Property Checked() As Boolean
        Get
            Return chkBox.Checked
        End Get
        Set(ByVal Value As Boolean)
            ' Changing chkBox.Checked can raise chkBox_CheckedChanged before originalChecked is
            ' updated below, so that handler colours against the old original and the SetColour
            ' call after the update corrects it.
            chkBox.Checked = Value
            If FirstTime > 0 Then
                originalChecked = Value
                FirstTime -= 1
            End If
            SetColour()
        End Set
    End Property

    Public ReadOnly Property IsChanged() As Boolean
        Get
            Return Not (chkBox.Checked = originalChecked)
        End Get
    End Property

    Private Sub SetColour()
        If chkBox.Checked = originalChecked Then
            chkBox.BackColor = originalBackColor
        Else
            chkBox.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub RenrirenCheckBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkBox.Width = Me.Width
        chkBox.Height = Me.Height
        ' The background is captured only at Load, so SetColour calls made before Load restore a
        ' colour that has not yet been read.
        originalBackColor = chkBox.BackColor
    End Sub

    Private Sub chkBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBox.CheckedChanged
        SetColour()
        RaiseEvent CheckedChanged(sender, e)
    End Sub
End Class
