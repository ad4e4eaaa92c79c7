''' <summary>
''' Composite button made of the label lblButton and the panel pnlBack, coloured by SetColor from
''' three flags: enabled, Selected and MenuBarStyle. Clicks on the control or on the label are
''' re-raised as one Click event with the button as sender. Hovering the label makes its font bold
''' and underlined with a hand cursor; leaving restores bold only. Text, alignment and prompt set-up
''' pass straight through to the label.
''' </summary>
Public Class RenrirenMenuButton
    Public Event Click As EventHandler

    Sub New()
        InitializeComponent()
        ' These colours hold only until Load, which assigns Selected and so runs SetColor.
        ForeColor = RenrirenBlue()
        BackColor = RenrirenOrange()
    End Sub
    Public Sub InitPrompt(ByVal id As String, Optional ByVal ttid As String = "")
        lblButton.InitPrompt(id, ttid)
    End Sub

    <System.ComponentModel.Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            Return lblButton.Text
        End Get
        Set(ByVal value As String)
            lblButton.Text = value
        End Set
    End Property

    Public Property TextAlign() As ContentAlignment
        Get
            Return lblButton.TextAlign
        End Get
        Set(ByVal value As ContentAlignment)
            lblButton.TextAlign = value
        End Set
    End Property

    Private _Selected As Boolean = False
    Public Property Selected() As Boolean
        Get
            Return _Selected
        End Get
        Set(ByVal value As Boolean)
            _Selected = value
            SetColor()
        End Set
    End Property

    ''' <summary>
    ''' Setting this does not recolour; it takes effect at the next Selected or Enabled assignment.
    ''' </summary>
    Private _MenuBarStyle As Boolean = False
    Public Property MenuBarStyle() As Boolean
        Get
            Return _MenuBarStyle
        End Get
        Set(ByVal value As Boolean)
            _MenuBarStyle = value
        End Set
    End Property

    Public Property Enabled() As Boolean
        Get
            Return lblButton.Enabled
        End Get
        Set(ByVal Value As Boolean)
            ' SetColor reads lblButton.Enabled, so the label must be updated before the call.
            MyBase.Enabled = Value
            lblButton.Enabled = Value
            pnlBack.Enabled = Value
            SetColor()
        End Set
    End Property

    Private Sub RenrirenMenuButton_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Undocked so the label can sit 5 pixels from the left, leaving that strip of the control
        ' uncovered by it.
        lblButton.Dock = DockStyle.None
        lblButton.Left = 5
        lblButton.Width = Width - 5
        lblButton.Height = Height
        pnlBack.Width = Width
        pnlBack.Height = Height
        Selected = False
    End Sub

    Private Sub SetColor()
        ' Each flag adds one bit: 1 for disabled, 2 for selected, 4 for menu bar style; a
        ' selected, disabled menu bar button gives 1 + 2 + 4 = 7.
        Dim mode As Integer = 0
        If Not lblButton.Enabled Then mode += 1
        If _Selected Then mode += 2
        If _MenuBarStyle Then mode += 4

        Select Case mode
            Case 0 ' Unselected, Enabled, Popup style
                lblButton.BackColor = RenrirenOrange()
                lblButton.ForeColor = RenrirenBlue()
                pnlBack.BackColor = RenrirenOrange()
            Case 1 ' Unselected, Disabled, Popup style
                lblButton.BackColor = Color.LightGray
                lblButton.ForeColor = Color.DarkGray
                pnlBack.BackColor = Color.LightGray
            Case 2 ' Selected, Enabled, Popup style
                lblButton.BackColor = RenrirenBlue()
                lblButton.ForeColor = RenrirenOrange()
                pnlBack.BackColor = RenrirenBlue()
            Case 3 ' Selected, Disabled, Popup style
                lblButton.BackColor = RenrirenBlue()
                lblButton.ForeColor = Color.DimGray
                pnlBack.BackColor = RenrirenBlue()
            Case 4 ' Unselected, Enabled, Menu Bar style
                lblButton.BackColor = Color.Transparent
                lblButton.ForeColor = Color.White
                pnlBack.BackColor = Color.Transparent
            Case 5 ' Unselected, Disabled, Menu Bar style
                lblButton.BackColor = Color.Transparent
                lblButton.ForeColor = Color.DimGray
                pnlBack.BackColor = Color.Transparent
            Case 6 ' Selected, Enabled, Menu Bar style
                lblButton.BackColor = Color.Transparent
                lblButton.ForeColor = RenrirenOrange()
                pnlBack.BackColor = Color.Transparent
            Case 7 ' Selected, Disabled, Menu Bar style
                lblButton.BackColor = Color.Transparent
                lblButton.ForeColor = Color.White
                pnlBack.BackColor = Color.Transparent
        End Select
    End Sub

    Private Sub RenrirenMenuButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub lblButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblButton.MouseEnter
        ' Each hover builds a new font from the label's current one, keeping its family and size;
        ' SetLabelFont disposes the one it replaces.
        SetLabelFont(New Font(lblButton.Font, FontStyle.Bold Or FontStyle.Underline))
        Cursor = Cursors.Hand
    End Sub

    Private Sub lblButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblButton.MouseLeave
        SetLabelFont(New Font(lblButton.Font, FontStyle.Bold))
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Holds only fonts this control created, so the label's initial font is never stored here and
    ''' never disposed.
    ''' </summary>
    Private _labelFont As Font
    Private Sub SetLabelFont(ByVal f As Font)
        Dim old As Font = _labelFont
        _labelFont = f
        lblButton.Font = f
        ' The old font is disposed only after the label has switched to the new one, so the label
        ' never refers to a disposed font.
        If old IsNot Nothing Then old.Dispose()
    End Sub

    Private Sub lblButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblButton.Click
        RaiseEvent Click(Me, e)
    End Sub

End Class
