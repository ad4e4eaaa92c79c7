' A ComboBox that keeps an "original" selected index as a baseline and turns yellow when told the
' selection differs, unless DisableColourChange is set. ApplyValue, SetOriginal and setting
' IsChanged to False move the baseline and restore the starting back colour. Key input is marked
' handled unless TextInputIsAllowed is True. After every selection change, a timer clears the text
' highlight once.
Imports System.Windows.Forms
Namespace Renriren
Public Class ComboBox
    Inherits System.Windows.Forms.ComboBox


    ''' <summary>
    ''' Captured in New after InitializeComponent, and restored whenever the selection is accepted
    ''' or matches the baseline.
    ''' </summary>
    Private originalBackColor As Color
    ''' <summary>
    ''' Starts at -1, the no-item index, so any real selection reads as changed until a baseline is
    ''' set.
    ''' </summary>
    Private originalSelected As Integer = -1
    Private allowTextInput As Boolean = False
    Private disableColourChanges As Boolean = False

    Public Sub New()
        InitializeComponent()
        originalBackColor = MyBase.BackColor
        MyBase.ForeColor = RenrirenBlue()
    End Sub

    ''' <summary>
    ''' The current index becomes the baseline, so SetColour always finds them equal here and puts
    ''' back the original colour.
    ''' </summary>
    Public Sub ApplyValue()
        originalSelected = Me.SelectedIndex
        SetColour()
    End Sub

    Public Property DisableColourChange() As Boolean
        Get
            Return disableColourChanges
        End Get
        Set(ByVal Value As Boolean)
            disableColourChanges = Value
        End Set
    End Property


    Public Overrides Property SelectedIndex() As Integer
        Get
            Return MyBase.SelectedIndex
        End Get
        Set(ByVal Value As Integer)
            ' Setting the index in code also moves the baseline, so IsChanged reads False right
            ' after.
            originalSelected = Value
            MyBase.SelectedIndex = Value
        End Set
    End Property

    Public Property TextInputIsAllowed() As Boolean
        Get
            Return allowTextInput
        End Get
        Set(ByVal Value As Boolean)
            allowTextInput = Value
        End Set
    End Property

    Public Property IsChanged() As Boolean
        Get
            ' Compares the live index with the baseline. For example, baseline 2 and selection 4
            ' gives True; selection 2 gives False.
            Return (MyBase.SelectedIndex <> originalSelected)
        End Get
        Set(ByVal Value As Boolean)
            ' False accepts the current selection as the new baseline. True only paints yellow and
            ' leaves the baseline alone, so the getter still reports by comparison.
            If Not Value Then
                originalSelected = MyBase.SelectedIndex
                MyBase.BackColor = originalBackColor
            Else
                If Not DisableColourChange Then
                    MyBase.BackColor = Color.Yellow
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: with index 3 selected, SetOriginal(1) turns the box yellow, while SetOriginal(3)
    ''' restores the original colour.
    ''' </summary>
    Public Sub SetOriginal(ByVal original As Integer)
        originalSelected = original
        IsChanged = (MyBase.SelectedIndex <> original)
    End Sub

    Private Sub SetColour()
        If Not MyBase.SelectedIndex = originalSelected Then
            If Not DisableColourChange Then
                MyBase.BackColor = Color.Yellow
            End If
        Else
            MyBase.BackColor = originalBackColor
        End If
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' The event is marked handled before the base call, so the keystroke counts as consumed.
        ' The same check appears in KeyUp and KeyPress so that no stage of a keystroke gets
        ' through.
        If Not TextInputIsAllowed Then
            e.Handled = True
        End If
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnKeyUp(ByVal e As System.Windows.Forms.KeyEventArgs)
        If Not TextInputIsAllowed Then
            e.Handled = True
        End If
        MyBase.OnKeyUp(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not TextInputIsAllowed Then
            e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub


    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SelectedIndexChanged
        ' Clearing the text highlight is deferred to the timer's next tick, so it runs after the
        ' current selection-change processing has finished.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Select(0, 0)
        ' Disabled straight after the first tick, so each selection change clears the highlight
        ' once.
        Timer1.Enabled = False
    End Sub
End Class
End Namespace
