''' <summary>
''' Standard Renriren text box with predetermined font and size.
''' Extended so that a value is set by the ApplyDefaults routine in OperatorScreens
''' which is used to determine when field has been changed.
''' the change is not applied to the underlying object.
''' </summary>
''' <remarks></remarks>
Public Class RenrirenTextBox
    ''' <summary>
    ''' Both events are re-raised from the base handlers below, so KeyPress subscribers see only
    ''' keys that passed the numeric filter.
    ''' </summary>
    Public Shadows Event TextChanged As EventHandler
    Public Shadows Event KeyPress As EventHandler(Of KeyPressEventArgs)

    Private originalText As String
    Private originalBackColor As Drawing.Color
    ''' <summary>
    ''' Only the first Text assignment sets the baseline. Later assignments count as edits until
    ''' ApplyValue is called.
    ''' </summary>
    Private firsttime As Boolean = True
    Private _numericOnly As Boolean = False

    Public Sub New()
        InitializeComponent()
        originalBackColor = BackColor
    End Sub

    ''' <summary>
    ''' Accepts the current text as the new baseline and clears the highlight, so IsChanged stays
    ''' False until the text changes again.
    ''' </summary>
    Public Overloads Sub ApplyValue()
        originalText = MyBase.Text
        BackColor = originalBackColor
    End Sub

    <System.ComponentModel.Browsable(True)> _
    Public Overrides Property Text As String
        Set(ByVal value As String)
            MyBase.Text = value
            If firsttime Then
                originalText = value
                BackColor = originalBackColor
                firsttime = False
            End If
        End Set
        Get
            Return MyBase.Text
        End Get
    End Property

    Public Property NumericOnly As Boolean
        Get
            Return _numericOnly
        End Get
        Set(ByVal value As Boolean)
            _numericOnly = value
        End Set
    End Property

    Public ReadOnly Property IsChanged As Boolean
        Get
            Return (MyBase.Text <> originalText)
        End Get
    End Property

    Private Sub RenrirenTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles MyBase.TextChanged
        ' Because the text is compared against the baseline, typing the original text back removes
        ' the yellow highlight.
        If MyBase.Text = originalText Then
            BackColor = originalBackColor
        Else
            BackColor = Color.Yellow
        End If
        RaiseEvent TextChanged(sender, e)
    End Sub

    Private Sub RenrirenTextBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If _numericOnly = True Then
            ' In numeric mode only digits, backspace (Chr 8), the decimal point and Enter pass
            ' through and are re-raised. Any other key, such as a minus sign, is marked Handled so
            ' the box ignores it.
            If e.KeyChar >= "0" And e.KeyChar <= "9" Then
                RaiseEvent KeyPress(sender, e)
            ElseIf e.KeyChar = Chr(8) Or e.KeyChar = "." Or e.KeyChar = vbCr Then
                RaiseEvent KeyPress(sender, e)
            Else
                e.Handled = True
            End If
        Else
            RaiseEvent KeyPress(sender, e)
        End If
    End Sub

End Class
