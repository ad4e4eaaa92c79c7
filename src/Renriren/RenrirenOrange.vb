' Orange counterparts of BlueSet and BlueDialogSet, with the same structure and the same
' normal-state colours. Only the focus and pressed values are orange tones. The four focus
' gradient stops are the same colours ProgressBar paints its filled portion with, so focused
' controls and progress bars match.
Namespace Renriren
''' <summary>
''' The normal state is identical to BlueSet's, flat RenrirenBlue everywhere. Only the focus and
''' pressed colours are orange tones.
''' </summary>
Public Class OrangeSet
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

        ' These two stops and ShineLowFocus are literals equal to ProgressBar's filled-portion
        ' colours.
        Me.BackgroundHighFocus = Color.FromArgb(226, 151, 0)
        Me.BackgroundLowFocus = Color.FromArgb(165, 107, 0)
        ' This stop uses RenrirenOrange() itself. The other orange stops are literals and would not
        ' follow a change to that function.
        Me.ShineHighFocus = RenrirenOrange()
        Me.ShineLowFocus = Color.FromArgb(204, 149, 48)
        Me.BorderLeftFocus = Color.FromArgb(125, Color.White)
        Me.BorderRightFocus = Color.FromArgb(100, Color.White)
        Me.BorderTopFocus = Color.White
        ' Unlike BlueSet, whose bottom focus border is a pale blue, this one is a light orange.
        Me.BorderBottomFocus = Color.FromArgb(242, 186, 75)


        Me.TextColorFocus = Color.White


        ' The pressed stops are darker brown versions of the focus orange.
        Me.BackgroundHighPressed = Color.FromArgb(142, 106, 32)
        Me.BackgroundLowPressed = Color.FromArgb(68, 46, 2)
        Me.ShineHighPressed = Color.FromArgb(204, 184, 144)
        Me.ShineLowPressed = Color.FromArgb(163, 133, 75)
        Me.BorderLeftPressed = Color.FromArgb(125, Color.White)
        Me.BorderRightPressed = Color.FromArgb(100, Color.White)
        Me.BorderTopPressed = Color.White
        Me.BorderBottomPressed = Color.FromArgb(204, 146, 30)

        Me.TextColorPressed = Color.White

        Me.BackColorNone = RenrirenBlue()
        Me.TextColorNone = RenrirenOrange()
        Me.TextColorSelected = Color.White
        Me.TextColorDisabled = Color.Gray

    End Sub

End Class

''' <summary>
''' Mirrors BlueDialogSet: a grey normal state, blue text and the Silver/DimGray border. Only the
''' focus and pressed gradients are orange.
''' </summary>
Public Class OrangeDialogSet
    Inherits ColorSet
    Sub New()
        Me.BackgroundHigh = Color.FromArgb(221, 221, 221)
        Me.BackgroundLow = Color.FromArgb(207, 207, 207)
        Me.ShineHigh = Color.FromArgb(242, 242, 242)
        Me.ShineLow = Color.FromArgb(235, 235, 235)
        Me.BorderLeft = Color.Silver
        Me.BorderRight = Color.DimGray
        Me.BorderTop = Color.Silver
        Me.BorderBottom = Color.DimGray
        Me.TextColor = RenrirenBlue()

        Me.BackgroundHighFocus = Color.FromArgb(226, 151, 0)
        Me.BackgroundLowFocus = Color.FromArgb(165, 107, 0)
        Me.ShineHighFocus = RenrirenOrange()
        Me.ShineLowFocus = Color.FromArgb(204, 149, 48)
        Me.BorderLeftFocus = Color.Silver
        Me.BorderRightFocus = Color.DimGray
        Me.BorderTopFocus = Color.Silver
        Me.BorderBottomFocus = Color.DimGray


        Me.TextColorFocus = Color.White


        Me.BackgroundHighPressed = Color.FromArgb(142, 106, 32)
        Me.BackgroundLowPressed = Color.FromArgb(68, 46, 2)
        Me.ShineHighPressed = Color.FromArgb(204, 184, 144)
        Me.ShineLowPressed = Color.FromArgb(163, 133, 75)
        ' As in BlueDialogSet, the pressed border swaps Silver and DimGray relative to the normal
        ' state.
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
