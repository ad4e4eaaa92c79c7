' Two ColorSet subclasses set, in their constructors, colours for the normal, focus, pressed,
' none, selected and disabled states. BlueSet is flat blue at rest. BlueDialogSet uses grey
' gradients and Silver/DimGray borders at rest. Both share the same cyan-to-navy focus and pressed
' gradients and white text in those states.
Namespace Renriren
''' <summary>
''' The normal state is flat RenrirenBlue on every gradient stop and border, so only the focus and
''' pressed states show a gradient. Text in the normal state is white on that blue.
''' </summary>
Public Class BlueSet
    Inherits ColorSet
    Sub New()
        Me.BackgroundHigh = RenrirenBlue()
        Me.BackgroundLow = RenrirenBlue()
        Me.ShineHigh = RenrirenBlue()
        Me.ShineLow = RenrirenBlue()
        Me.BorderLeft = RenrirenBlue()
        Me.BorderRight = RenrirenBlue()
        Me.BorderTop = RenrirenBlue()
        Me.BorderBottom = RenrirenBlue()

        Me.TextColor = Color.White

        ' Focus gradient stops run from cyan down to a dark blue.
        Me.BackgroundHighFocus = Color.FromArgb(47, 216, 229)
        Me.BackgroundLowFocus = Color.FromArgb(14, 102, 159)
        Me.ShineHighFocus = Color.FromArgb(166, 204, 229)
        Me.ShineLowFocus = Color.FromArgb(116, 170, 206)
        Me.BorderLeftFocus = Color.FromArgb(125, Color.White)
        Me.BorderRightFocus = Color.FromArgb(100, Color.White)
        Me.BorderTopFocus = Color.White
        Me.BorderBottomFocus = Color.FromArgb(180, 209, 219)

        Me.TextColorFocus = Color.White

        ' The pressed stops are darker versions of the focus stops.
        Me.BackgroundHighPressed = Color.FromArgb(23, 214, 198)
        Me.BackgroundLowPressed = Color.FromArgb(7, 36, 67)
        Me.ShineHighPressed = Color.FromArgb(145, 174, 194)
        Me.ShineLowPressed = Color.FromArgb(80, 115, 145)
        Me.BorderLeftPressed = Color.FromArgb(125, Color.White)
        Me.BorderRightPressed = Color.FromArgb(100, Color.White)
        Me.BorderTopPressed = Color.White
        Me.BorderBottomPressed = Color.FromArgb(180, 209, 219)

        Me.TextColorPressed = Color.White

        ' The "none" colours are the same blue with orange text in all four sets in these two
        ' files.
        Me.BackColorNone = RenrirenBlue()
        Me.TextColorNone = RenrirenOrange()

        Me.TextColorSelected = Color.White
        Me.TextColorDisabled = Color.Gray

    End Sub

End Class

''' <summary>
''' The normal-state stops (221, 207, 242 and 235 greys) are the same colours ProgressBar uses for
''' its unfilled track, and the text is blue on that grey.
''' </summary>
Public Class BlueDialogSet
    Inherits ColorSet
    Sub New()
        Me.BackgroundHigh = Color.FromArgb(221, 221, 221)
        Me.BackgroundLow = Color.FromArgb(207, 207, 207)
        Me.ShineHigh = Color.FromArgb(242, 242, 242)
        Me.ShineLow = Color.FromArgb(235, 235, 235)
        ' Silver on the top and left with DimGray on the right and bottom gives a raised edge. The
        ' pressed state below swaps them so the control looks pushed in.
        Me.BorderLeft = Color.Silver
        Me.BorderRight = Color.DimGray
        Me.BorderTop = Color.Silver
        Me.BorderBottom = Color.DimGray
        Me.TextColor = RenrirenBlue()

        Me.BackgroundHighFocus = Color.FromArgb(47, 216, 229)
        Me.BackgroundLowFocus = Color.FromArgb(14, 102, 159)
        Me.ShineHighFocus = Color.FromArgb(166, 204, 229)
        Me.ShineLowFocus = Color.FromArgb(116, 170, 206)
        ' Focus keeps the normal-state border and changes only the gradient and the text colour.
        Me.BorderLeftFocus = Color.Silver
        Me.BorderRightFocus = Color.DimGray
        Me.BorderTopFocus = Color.Silver
        Me.BorderBottomFocus = Color.DimGray

        Me.TextColorFocus = Color.White

        Me.BackgroundHighPressed = Color.FromArgb(23, 214, 198)
        Me.BackgroundLowPressed = Color.FromArgb(7, 36, 67)
        Me.ShineHighPressed = Color.FromArgb(145, 174, 194)
        Me.ShineLowPressed = Color.FromArgb(80, 115, 145)
        Me.BorderLeftPressed = Color.DimGray
        Me.BorderRightPressed = Color.Silver
        Me.BorderTopPressed = Color.DimGray
        Me.BorderBottomPressed = Color.Silver

        Me.TextColorPressed = Color.White

        Me.BackColorNone = RenrirenBlue()
        Me.TextColorNone = RenrirenOrange()

        Me.TextColorSelected = Color.White
        Me.TextColorDisabled = Color.Gray
    End Sub
End Class
End Namespace
