' NumericUpDown that remembers an original value and paints itself yellow while the current value
' differs from it. Assigning Value clamps it to the range set through Minimum, Maximum or Setup
' and makes it the original; ApplyValue does the same for the value a user has entered. Increment
' always reads 1 and ignores assignments, and the mouse wheel leaves the value unchanged.
Partial Public Class RenrirenNumericUpDown
    Inherits System.Windows.Forms.NumericUpDown

    Public Event ValueChanged As EventHandler

    Public Sub New()
        InitializeComponent()
        ' Captured in the constructor so it is known before any colouring.
        originalBackColor = BackColor
    End Sub

    Private originalValue As Decimal
    Private originalBackColor As Color

    Public Sub ApplyValue()
        originalValue = Value
        SetColour()
    End Sub

    Public Sub Setup(ByVal dp As Integer, ByVal min As Decimal, ByVal max As Decimal)
        DecimalPlaces = dp
        Minimum = min
        Maximum = max
    End Sub

    ''' <summary>
    ''' Copies of the range, read by the Value clamp and IsValid; both start at 0, so until a range
    ''' is set every assigned Value clamps to 0.
    ''' </summary>
    Private renrirenMin, renrirenMax As Decimal

    Public Overloads Property Value() As Decimal
        Get
            Return MyBase.Value
        End Get
        Set(ByVal val As Decimal)
            ' Example: with range 0 to 10, assigning 12 stores 10 and makes 10 the original, so no
            ' yellow appears.
            If val < renrirenMin Then val = renrirenMin
            If val > renrirenMax Then val = renrirenMax
            ' Assigning the base value can raise ValueChanged before originalValue is updated, so
            ' the handler colours against the old original and the SetColour below corrects it.
            MyBase.Value = val
            originalValue = val
            SetColour()
        End Set
    End Property

    Public Overloads Property Minimum() As Decimal
        Get
            Return renrirenMin
        End Get
        Set(ByVal obj As Decimal)
            MyBase.Minimum = obj
            renrirenMin = obj
        End Set
    End Property

    Public Overloads Property Maximum() As Decimal
        Get
            Return renrirenMax
        End Get
        Set(ByVal obj As Decimal)
            MyBase.Maximum = obj
            renrirenMax = obj
        End Set
    End Property

    Public Overloads Property Increment() As Decimal
        Get
            Return 1
        End Get
        Set(ByVal obj As Decimal)
            'Ignore attempts to set the Increment
        End Set
    End Property

    Public ReadOnly Property IsChanged() As Boolean
        Get
            Return Not (Value = originalValue)
        End Get
    End Property

    Public ReadOnly Property IsValid() As Boolean
        Get
            ' Bounds come from the shadow copies, not the base properties.
            If Value < Minimum Then Return False
            If Value > Maximum Then Return False
            Return True
        End Get
    End Property

    Private Sub SetColour()
        If Value = originalValue Then
            BackColor = originalBackColor
        Else
            BackColor = Color.Yellow
        End If
    End Sub

    Private Sub RenrirenNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ValueChanged
        SetColour()
        RaiseEvent ValueChanged(Me, e)
    End Sub

    ' Block the default behaviour of the mousewheel changing the value of the input box
    Protected Overrides Sub OnMouseWheel(ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub
End Class
