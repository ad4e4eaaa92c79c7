' An owner-drawn horizontal progress bar. The ratio of Value to Max sets how many pixels from the
' left are filled. OnPaint splits the control into two stacked bands, draws the unfilled part in
' grey gradients and the filled part in orange gradients, then adds a silver bevelled border.
' Setting Value repaints at once, while setting Max waits for the next paint. Min is always 0.
Imports System.Drawing.Drawing2D

Namespace Renriren
Public Class ProgressBar
    Inherits System.Windows.Forms.Control

    Private _Max As Integer = 100
    Private _Value As Integer = 0

    Public Sub New()
        InitializeComponent()
        Initialize()
    End Sub

    Public ReadOnly Property Min() As Integer
        Get
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' Neither Max nor Value is checked or clamped; OnPaint divides Value by Max as doubles when it
    ''' sizes the filled part.
    ''' </summary>
    Public Property Max() As Integer
        Get
            Return _Max
        End Get
        Set(ByVal value As Integer)
            _Max = value
        End Set
    End Property

    Public Property Value() As Integer
        Get
            Return _Value
        End Get
        Set(ByVal value As Integer)
            _Value = value
            ' Refresh invalidates and repaints synchronously, so each new value appears even while
            ' the UI thread is busy.
            Me.Refresh()
        End Set
    End Property

    Private Sub Initialize()
        ' With UserPaint and AllPaintingInWmPaint, all drawing happens in OnPaint, and
        ' OptimizedDoubleBuffer draws it off-screen. ResizeRedraw repaints on every resize.
        ' SupportsTransparentBackColor is required before BackColor can be set to
        ' Color.Transparent below.
        Me.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        Me.Size = New Size(34, 34)
        Me.BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim UpperRight As Rectangle
        Dim UpperLeft As Rectangle
        Dim LowerRight As Rectangle
        Dim LowerLeft As Rectangle
        ' Example: Width 200, Value 30, Max 100 gives 200 × 0.3 = 60 filled pixels.
        Dim progressSize As Integer = CInt((Me.Width * (CDbl(Me.Value) / CDbl(Me.Max))))
        Dim ColorUpperLeft As Color
        Dim ColorUpperRight As Color
        Dim ColorLowerLeft As Color
        Dim ColorLowerRight As Color

        ' UpperRight actually covers the bottom band (it starts at Height \ 2), and LowerRight
        ' covers the top band from y = 1. With Width 200, Height 34 and progressSize 60, they are
        ' (60, 17, 138, 16) and (60, 1, 138, 17).
        UpperRight = New Rectangle(progressSize, Me.Height \ 2, Me.Width - progressSize - 2, Me.Height \ 2 - 1)
        LowerRight = New Rectangle(progressSize, 1, Me.Width - progressSize - 2, Me.Height \ 2)
        ColorUpperRight = Color.FromArgb(221, 221, 221)
        ColorLowerRight = Color.FromArgb(207, 207, 207)
        ColorUpperLeft = Color.FromArgb(242, 242, 242)
        ColorLowerLeft = Color.FromArgb(235, 235, 235)
        ' The filled rectangles start at x = 1 and are progressSize wide, sitting just left of the
        ' unfilled ones in the same two bands.
        UpperLeft = New Rectangle(1, Me.Height \ 2, progressSize, Me.Height \ 2 - 1)
        LowerLeft = New Rectangle(1, 1, progressSize, Me.Height \ 2)

        Dim ColorUpperRightFocus As Color = Color.FromArgb(226, 151, 0)
        Dim ColorLowerRightFocus As Color = Color.FromArgb(165, 107, 0)
        Dim ColorUpperLeftFocus As Color = RenrirenOrange()
        Dim ColorLowerLeftFocus As Color = Color.FromArgb(204, 149, 48)

        Dim outerBorderColor = Color.Silver
        Dim _BorderTopColor = Color.FromArgb(128, outerBorderColor)
        Dim _BorderInnerColor = Color.FromArgb(64, outerBorderColor)


        Try

            ' At Value = Max the unfilled width would be -2. A LinearGradientBrush cannot be built
            ' on a zero- or negative-size rectangle, so this part is skipped.
            If Me.Width - progressSize - 2 > 0 Then
            Using GBackgroundHigh As New LinearGradientBrush(UpperRight, ColorUpperRight, ColorLowerRight, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(GBackgroundHigh, UpperRight)
            End Using
            Using GBackgroundLow As New LinearGradientBrush(LowerRight, ColorUpperLeft, ColorLowerLeft, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(GBackgroundLow, LowerRight)
            End Using
            End If

            ' The same guard for the filled part when Value is 0.
            If progressSize > 0 Then

                ' The bottom band runs from the darker orange at its top to the brighter one at
                ' its bottom, and the top band runs from RenrirenOrange down to a muted orange.
                Using GShineHigh As New LinearGradientBrush(UpperLeft, ColorLowerRightFocus, ColorUpperRightFocus, LinearGradientMode.Vertical)
                    e.Graphics.FillRectangle(GShineHigh, UpperLeft)
                End Using
                Using GShineLow As New LinearGradientBrush(LowerLeft, ColorUpperLeftFocus, ColorLowerLeftFocus, LinearGradientMode.Vertical)
                    e.Graphics.FillRectangle(GShineLow, LowerLeft)
                End Using

            End If

            ' All three pens are disposed when the block ends.
            Using outerBorderPen As New Pen(outerBorderColor), BorderTopPen As New Pen(_BorderTopColor), BorderInnerPen As New Pen(_BorderInnerColor)
            'Outer Rectangle
            e.Graphics.DrawLine(outerBorderPen, 1, 1, Me.Width - 2, 1)
            e.Graphics.DrawLine(outerBorderPen, 1, Me.Height - 2, Me.Width - 2, Me.Height - 2)
            e.Graphics.DrawLine(outerBorderPen, 1, 1, 1, Me.Height - 2)
            e.Graphics.DrawLine(outerBorderPen, Me.Width - 2, 1, Me.Width - 2, Me.Height - 3)

            'Inner one pixel all around
            e.Graphics.DrawLine(BorderTopPen, 2, 2, Me.Width - 3, 2)
            e.Graphics.DrawLine(BorderTopPen, 2, 3, 2, Me.Height - 3)

            'Inner one pixel all around
            e.Graphics.DrawLine(BorderInnerPen, 3, 3, Me.Width - 3, 3)
            e.Graphics.DrawLine(BorderInnerPen, 3, 4, 3, Me.Height - 3)
            End Using
        Catch ex As Exception
            ' A painting failure is written to the console instead of escaping OnPaint.
            Console.WriteLine(ex.Message)
        End Try


    End Sub
End Class
End Namespace
