' Paints a glass-style button whose colors come from a GlowColorTable fed by a ColorSet palette.
' Style picks the palette and whether the button is a menu or dialog button, and SetCompoundState
' turns Enabled, Selected and that flag into a resting state on the table. Mouse handlers replace
' the resting state with Highlighted or Pressed and restore it on leave, and each change ends in
' Refresh so OnPaint draws with the colors the table now holds. InitPrompt fills the caption and
' tooltip from GetAPrompt.
Namespace Renriren
Public Class Button
    Inherits Control

    ''' <summary>
    ''' Each value maps onto one palette in the Style setter; the two Menu styles rest in the None
    ''' state, painting a flat face until hovered.
    ''' </summary>
    Public Enum StyleType
        BlueMenuButton = 0
        OrangeMenuButton = 1
        BlueDialogButton = 2
        OrangeDialogButton = 3
    End Enum

    ' Private member variables
    Private _ColorTable As New GlowColorTable
    Private _Selected As Boolean = False
    Private _TextAlign As System.Drawing.ContentAlignment = Drawing.ContentAlignment.MiddleCenter
    Private _Style As StyleType = StyleType.OrangeDialogButton
    Private _MenuStyle As Boolean = False
    Private _ToolTip As String
    Private _MinAutosizeWidth As Integer = 20
    Private _PadAutosizeWidth As Integer = 5
    Private _AutosizeWidthOnText As Boolean = False
    ''' <summary>
    ''' True after the pointer leaves and False after it enters, so OnMouseUp restores the highlight
    ''' only when the release happens over the button.
    ''' </summary>
    Private _Exitted As Boolean = False

    ''' <summary>
    ''' Setting a palette reapplies the resting state so the table copies colors from the new
    ''' palette, then repaints.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Public Property Renderer As ColorSet
        Get
            Return _ColorTable.Renderer
        End Get
        Set(v As ColorSet)
            _ColorTable.Renderer = v
            SetCompoundState()
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' OnPaint uses only the horizontal part; text is always centred vertically.
    ''' </summary>
    Public Property TextAlign As System.Drawing.ContentAlignment
        Get
            Return _TextAlign
        End Get
        Set(val As System.Drawing.ContentAlignment)
            _TextAlign = val
        End Set
    End Property

    ''' <summary>
    ''' A tooltip ending in //// continues in prompts ttid2, ttid3 and so on: with Help = Start////
    ''' and Help2 = here, the tooltip becomes Starthere. A lookup that returns its own id, compared
    ''' without case, counts as missing and becomes empty, which ends the loop.
    ''' </summary>
    Public Sub InitPrompt(ByVal id As String, Optional ByVal ttid As String = "")
        Text = GetAPrompt(id)
        If ttid <> "" Then
            tt.ToolTipTitle = Text
            _ToolTip = GetAPrompt(ttid)
            Dim i As Integer = 2
            Do While _ToolTip.EndsWith("////")
                Dim nid As String = ttid & i.ToString
                Dim ttp As String = GetAPrompt(nid)
                If ttp.ToUpper = nid.ToUpper Then ttp = ""
                _ToolTip = _ToolTip.Replace("////", ttp)
                i += 1
            Loop
        End If
    End Sub
    ''' <summary>
    ''' Disabled wins over everything, then Selected, then menu style (None), otherwise Normal;
    ''' Highlighted and Pressed are set only by the mouse handlers.
    ''' </summary>
    Private Sub SetCompoundState()
        If Me.Enabled Then
            If _Selected Then
                _ColorTable.State = RalvoTra.Renriren.IGlassColor.States.Selected
            ElseIf _MenuStyle = True Then
                Me._ColorTable.State = RalvoTra.Renriren.IGlassColor.States.None
            Else
                Me._ColorTable.State = RalvoTra.Renriren.IGlassColor.States.Normal
            End If
        Else
            Me._ColorTable.State = RalvoTra.Renriren.IGlassColor.States.Disabled
        End If
    End Sub

    Public Property Style As StyleType
        Get
            Return _Style
        End Get
        Set(val As StyleType)
            _Style = val
            Select Case _Style
                Case StyleType.BlueDialogButton
                    Renderer = New BlueDialogSet
                    _MenuStyle = False
                Case StyleType.BlueMenuButton
                    Renderer = New BlueSet
                    _MenuStyle = True
                Case StyleType.OrangeDialogButton
                    Renderer = New OrangeDialogSet
                    _MenuStyle = False
                Case StyleType.OrangeMenuButton
                    Renderer = New OrangeSet
                    _MenuStyle = True
            End Select
            ' The Renderer setter above already ran SetCompoundState, but before _MenuStyle
            ' changed; this call picks up the new flag.
            SetCompoundState()
            Refresh()
        End Set
    End Property

    Public Property Selected As Boolean
        Get
            Return _Selected
        End Get
        Set(val As Boolean)
            _Selected = val
            SetCompoundState()
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Minimum and padding for the width OnPaint computes when AutosizeWidthOnText is on; changes
    ''' show on the next paint.
    ''' </summary>
    Public Property MinimumAutosizeWidth As Integer
        Get
            Return _MinAutosizeWidth
        End Get
        Set(val As Integer)
            _MinAutosizeWidth = val
        End Set
    End Property

    Public Property PadAutosizeWidth As Integer
        Get
            Return _PadAutosizeWidth
        End Get
        Set(val As Integer)
            _PadAutosizeWidth = val
        End Set
    End Property

    Public Property AutosizeWidthOnText As Boolean
        Get
            Return _AutosizeWidthOnText
        End Get
        Set(val As Boolean)
            _AutosizeWidthOnText = val
        End Set
    End Property

    ''' <summary>
    ''' All drawing happens in OnPaint, double-buffered, with a transparent back color allowed; the
    ''' default is 34 by 34 with no caption.
    ''' </summary>
    Private Sub Initialize()
        InitializeComponent()
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        Me.Size = New Size(34, 34)
        Me.BackColor = Color.Transparent
        Me.Text = ""
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub


    ''' <summary>
    ''' The palette must be in place before any state is set, because each state method reads it;
    ''' BlueSet is the default, with the Normal resting state since _MenuStyle starts False.
    ''' </summary>
    Public Sub New()
        Initialize()
        _ColorTable.Renderer = New RalvoTra.Renriren.BlueSet
        SetCompoundState()
    End Sub
    ''' <summary>
    ''' Renderer must not be Nothing, as SetCompoundState reads its fields at once.
    ''' </summary>
    Public Sub New(Renderer As ColorSet)
        Initialize()
        Me._ColorTable.Renderer = Renderer
        SetCompoundState()
    End Sub

    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        MyBase.OnEnabledChanged(e)
        SetCompoundState()
        Refresh()
    End Sub

    Protected Overrides Sub OnClick(e As System.EventArgs)
        MyBase.OnClick(e)
        Me.Select()
    End Sub

    Protected Overrides Sub OnGotFocus(e As System.EventArgs)
        MyBase.OnGotFocus(e)
    End Sub
    Protected Overrides Sub OnLostFocus(e As System.EventArgs)
        MyBase.OnLostFocus(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        _ColorTable.State = RalvoTra.Renriren.IGlassColor.States.Pressed
        Refresh()
    End Sub
    Protected Overrides Sub OnMouseEnter(e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        Cursor = Cursors.Hand
        _ColorTable.State = RalvoTra.Renriren.IGlassColor.States.Highlighted
        Refresh()
        _Exitted = False
    End Sub

    Protected Overrides Sub OnMouseLeave(e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        Cursor = Cursors.Default
        SetCompoundState()
        Refresh()
        _Exitted = True
    End Sub

    ''' <summary>
    ''' A release outside the button needs only a repaint, because OnMouseLeave has already restored
    ''' the resting state.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        If Not _Exitted = True Then
            _ColorTable.State = RalvoTra.Renriren.IGlassColor.States.Highlighted
        End If
        Refresh()
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Splits the face at half height: for a 34-high button the shine covers rows 1 to 17 and
        ' the background 16 rows from row 17, both inset one pixel at the sides.
        Dim lowerRegionRect As Rectangle = New Rectangle(1, Me.Height \ 2, Me.Width - 2, (Me.Height \ 2) - 1)
        Dim upperRegionRect As Rectangle = New Rectangle(1, 1, Me.Width - 2, Me.Height \ 2)
        Try


            ' Width is text width plus padding on both sides, never below the minimum: 60 + 2 x 5
            ' = 70. Changing it resizes the control, and ResizeRedraw then repaints it.
            If Me._AutosizeWidthOnText = True Then
                Dim sz As Integer = e.Graphics.MeasureString(Me.Text, Me.Font).Width + (2 * _PadAutosizeWidth)
                If sz < _MinAutosizeWidth Then sz = _MinAutosizeWidth
                Me.Width = sz
            End If
            Using capsuleGradientBrush As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(lowerRegionRect, _ColorTable.BackgroundHigh, _ColorTable.BackgroundLow, Drawing2D.LinearGradientMode.Vertical)

                e.Graphics.FillRectangle(capsuleGradientBrush, lowerRegionRect)
            End Using
            Using upperRegionBrush As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(upperRegionRect, _ColorTable.ShineHigh, _ColorTable.ShineLow, Drawing2D.LinearGradientMode.Vertical)

                e.Graphics.FillRectangle(upperRegionBrush, upperRegionRect)
            End Using
            Using pTop As New Pen(_ColorTable.BorderTop), pBottom As New Pen(_ColorTable.BorderBottom), pLeft As New Pen(_ColorTable.BorderLeft), pRight As New Pen(_ColorTable.BorderRight)
                e.Graphics.DrawLine(pTop, 1, 1, Me.Width - 2, 1)
                e.Graphics.DrawLine(pBottom, 1, Me.Height - 2, Me.Width - 2, Me.Height - 2)
                e.Graphics.DrawLine(pLeft, 1, 1, 1, Me.Height - 2)
                e.Graphics.DrawLine(pRight, Me.Width - 2, 1, Me.Width - 2, Me.Height - 3)
            End Using
            ' Adjustments
            If (_MenuStyle = False) And (_ColorTable.State <> RalvoTra.Renriren.IGlassColor.States.Pressed) Then
                ' Dialog buttons get a silver shadow on the bottom and right edges that disappears
                ' while pressed.
                e.Graphics.DrawLine(Pens.Silver, 2, Me.Height - 1, Me.Width - 1, Me.Height - 1)
                e.Graphics.DrawLine(Pens.Silver, Me.Width - 1, 2, Me.Width - 1, Me.Height - 1)
            End If

            e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            Dim ntext As String = Me.Text
            Dim sz1 As SizeF = e.Graphics.MeasureString(ntext, Me.Font)

            ' Text wider than the button is broken once, at the first space at or after the
            ' middle: Apply Zero Gas (14 characters, middle 7) breaks at index 10 into Apply Zero
            ' and Gas. With no space past the middle it stays on one line.
            If sz1.Width > Me.Width Then

                Dim MdlEnd As Integer = CInt(ntext.Length / 2)
                For index As Integer = MdlEnd To ntext.Length - 1
                    If ntext(index) = " " Then
                        ntext = ntext.Remove(index, 1)
                        ntext = ntext.Insert(index, Environment.NewLine)
                        Exit For
                    End If
                Next
            End If

            Dim xoffset As Integer = 0
            Dim yoffset As Integer = CInt(Me.Height / 2)
            Dim al As StringAlignment = CType(-1, StringAlignment)
            Select Case TextAlign
                Case Drawing.ContentAlignment.BottomLeft, Drawing.ContentAlignment.MiddleLeft, Drawing.ContentAlignment.TopLeft
                    al = StringAlignment.Near
                    xoffset = 4
                Case Drawing.ContentAlignment.BottomCenter, Drawing.ContentAlignment.MiddleCenter, Drawing.ContentAlignment.TopCenter
                    al = StringAlignment.Center
                    xoffset = CInt(Me.Width / 2)
                Case Drawing.ContentAlignment.BottomRight, Drawing.ContentAlignment.MiddleRight, Drawing.ContentAlignment.TopRight
                    al = StringAlignment.Far
                    xoffset = Me.Width - 4
            End Select


            Using stringF As New System.Drawing.StringFormat, textBrush As New SolidBrush(_ColorTable.TextColor)
                stringF.Alignment = al
                stringF.LineAlignment = StringAlignment.Center

                ' The point anchors the StringFormat: x is 4, half the width or width minus 4 for
                ' near, centre or far, and y is half the height.
                e.Graphics.DrawString(ntext, Me.Font, textBrush, xoffset, yoffset, stringF)
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The caption is drawn only in OnPaint, so each change repaints.
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(s As String)
            MyBase.Text = s
            Refresh()
        End Set
    End Property

    Private Sub Button_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        If _ToolTip <> "" Then tt.Show(_ToolTip, Me)
    End Sub

End Class

End Namespace
