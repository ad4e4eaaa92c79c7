''' <summary>
''' A user control wrapping an inner radio button that remembers a baseline checked state,
''' highlights the button yellow when it becomes checked against that baseline, and reports
''' IsChanged. Clicking it unchecks sibling controls of the same type with a different TabIndex, so
''' separate controls behave as one group. The inner CheckedChanged is re-raised as this control's
''' own event.
''' </summary>
Public Class RenrirenRadioButton
    Public Event CheckedChanged As EventHandler

    Private originalChecked As Boolean
    Private originalBackColor As Drawing.Color
    ''' <summary>
    ''' Counts down so the first two Checked assignments both set the baseline. For example, a False
    ''' from the designer and then a True from loaded data leave originalChecked True, and later
    ''' sets leave it alone.
    ''' </summary>
    Private FirstTime As Integer = 2

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Overloads Property Text As String
        Get
            Return radButton.Text
        End Get
        Set(value As String)
            radButton.Text = value
            ' Grows the control to fit the inner button but never shrinks it.
            If radButton.Width > Width Then Width = radButton.Width
        End Set
    End Property

    Public Overloads Property Enabled As Boolean
        Get
            Return radButton.Enabled
        End Get
        Set(value As Boolean)
            MyBase.Enabled = value
            radButton.Enabled = value
        End Set
    End Property

    Public Overloads Property Checked As Boolean
        Get
            Return radButton.Checked
        End Get
        Set(value As Boolean)
            radButton.Checked = value

            If FirstTime > 0 Then
                originalChecked = value
                FirstTime -= 1
            End If
            SetColour()
        End Set
    End Property

    Public ReadOnly Property IsChanged As Boolean
        Get
            Return (radButton.Checked <> originalChecked)
        End Get
    End Property

    Private Sub RenrirenRadioButton_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        radButton.Width = Width
        radButton.Height = Height
        originalBackColor = radButton.BackColor
    End Sub

    Private Sub SetColour()
        ' The button turns yellow only when it is checked and the baseline was unchecked.
        ' Unchecking away from a checked baseline keeps the normal colour.
        If radButton.Checked = originalChecked Then
            radButton.BackColor = originalBackColor
        ElseIf radButton.Checked = False Then
            radButton.BackColor = originalBackColor
        Else
            radButton.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub radButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radButton.CheckedChanged
        RaiseEvent CheckedChanged(sender, e)
    End Sub


    Private Sub radButton_Click(sender As System.Object, e As System.EventArgs) Handles radButton.Click
        For Each c In Parent.Controls
            ' Siblings are matched by exact type and told apart by TabIndex, so two of these
            ' controls sharing a TabIndex would not uncheck each other.
            If c.GetType = Me.GetType And c.TabIndex <> TabIndex Then
                c.Checked = False
            End If
        Next
        SetColour()
    End Sub
End Class
