' Holds the colors a Button paints with and switches them by state. Renderer supplies a ColorSet
' palette, and setting State copies the matching group of nine colors from it into fields that the
' read-only properties expose to OnPaint. A palette must be assigned before State is set, because
' every state method reads it. Changing Renderer alone leaves the copied colors as they were until
' State is set again.
Namespace Renriren

Public Class GlowColorTable
    Implements IGlassColor

    ''' <summary>
    ''' Colors of the current state, filled only by the state methods below.
    ''' </summary>
    Protected _BackgroundHigh As Color
    Protected _BackgroundLow As Color
    Protected _ShineHigh As Color
    Protected _ShineLow As Color
    Protected _BorderLeft As Color
    Protected _BorderRight As Color
    Protected _BorderTop As Color
    Protected _BorderBottom As Color
    Protected _TextColor As Color
    Protected _GlowCenter As Color
    ''' <summary>
    ''' The last state set, and the palette the state methods copy from.
    ''' </summary>
    Private _State As IGlassColor.States
    Private _cSet As ColorSet


    Public Overridable ReadOnly Property BackgroundLow() As System.Drawing.Color Implements IGlassColor.BackgroundLow
        Get
            Return _BackgroundLow
        End Get
    End Property

    Public Overridable ReadOnly Property BackgroundHigh() As System.Drawing.Color Implements IGlassColor.BackgroundHigh
        Get
            Return _BackgroundHigh
        End Get
    End Property

    Public Overridable ReadOnly Property ShineHigh() As System.Drawing.Color Implements IGlassColor.ShineHigh
        Get
            Return _ShineHigh
        End Get
    End Property

    Public Overridable ReadOnly Property ShineLow() As System.Drawing.Color Implements IGlassColor.ShineLow
        Get
            Return _ShineLow
        End Get
    End Property

    Public Overridable ReadOnly Property BorderTop() As System.Drawing.Color Implements IGlassColor.BorderTop
        Get
            Return _BorderTop
        End Get
    End Property

    Public Overridable ReadOnly Property BorderLeft() As System.Drawing.Color Implements IGlassColor.BorderLeft
        Get
            Return _BorderLeft
        End Get
    End Property
    Public Overridable ReadOnly Property BorderRight() As System.Drawing.Color Implements IGlassColor.BorderRight
        Get
            Return _BorderRight
        End Get
    End Property
    Public Overridable ReadOnly Property BorderBottom() As System.Drawing.Color Implements IGlassColor.BorderBottom
        Get
            Return _BorderBottom
        End Get
    End Property

    Public Overridable ReadOnly Property TextColor() As System.Drawing.Color Implements IGlassColor.TextColor
        Get
            Return _TextColor
        End Get
    End Property

    ''' <summary>
    ''' Stores the palette only; Button reapplies the state afterwards through SetCompoundState.
    ''' </summary>
    Public Property Renderer As ColorSet
        Get
            Return _cSet
        End Get
        Set(v As ColorSet)
            _cSet = v
        End Set
    End Property

    Public Property State As IGlassColor.States Implements IGlassColor.State
        Get
            Return _State
        End Get
        Set(ByVal Value As IGlassColor.States)
            ' The value is stored before the Select, so a value outside the six handled states is
            ' recorded while the colors stay unchanged.
            _State = Value
            Select Case _State
                Case IGlassColor.States.Disabled
                    DisabledState()
                Case IGlassColor.States.Highlighted
                    HighlightState()
                Case IGlassColor.States.Normal
                    NormalState()
                Case IGlassColor.States.Pressed
                    PressedState()
                Case IGlassColor.States.None
                    NoneState()
                Case IGlassColor.States.Selected
                    SelectedState()
                Case Else
                    Exit Property
            End Select
        End Set
    End Property


    Sub New()

    End Sub


    ''' <summary>
    ''' Disabled keeps the normal background, shine and borders and changes only the text color.
    ''' </summary>
    Public Sub DisabledState()
        ' Set state for disabled button
        Me._BackgroundHigh = _cSet.BackgroundHigh
        Me._BackgroundLow = _cSet.BackgroundLow

        Me._ShineHigh = _cSet.ShineHigh
        Me._ShineLow = _cSet.ShineLow

        Me._BorderLeft = _cSet.BorderLeft
        Me._BorderRight = _cSet.BorderRight
        Me._BorderTop = _cSet.BorderTop
        Me._BorderBottom = _cSet.BorderBottom

        Me._TextColor = _cSet.TextColorDisabled
    End Sub

    ''' <summary>
    ''' Highlighted takes every surface from the Focus group.
    ''' </summary>
    Public Sub HighlightState()
        ' Set state for button highlights
        Me._BackgroundHigh = _cSet.BackgroundHighFocus
        Me._BackgroundLow = _cSet.BackgroundLowFocus

        Me._ShineHigh = _cSet.ShineHighFocus
        Me._ShineLow = _cSet.ShineLowFocus


        Me._BorderLeft = _cSet.BorderLeftFocus
        Me._BorderRight = _cSet.BorderRightFocus
        Me._BorderTop = _cSet.BorderTopFocus
        Me._BorderBottom = _cSet.BorderBottomFocus


        Me._TextColor = _cSet.TextColorFocus

    End Sub

    Public Sub NormalState()
        ' Set state for a standard button
        Me._BackgroundHigh = _cSet.BackgroundHigh
        Me._BackgroundLow = _cSet.BackgroundLow
        Me._ShineHigh = _cSet.ShineHigh
        Me._ShineLow = _cSet.ShineLow
        Me._BorderLeft = _cSet.BorderLeft
        Me._BorderRight = _cSet.BorderRight
        Me._BorderTop = _cSet.BorderTop
        Me._BorderBottom = _cSet.BorderBottom
        Me._TextColor = _cSet.TextColor
    End Sub

    ''' <summary>
    ''' Button sets Pressed on mouse down and replaces it on release or leave.
    ''' </summary>
    Public Sub PressedState()
        ' Set state for a pressed button
        Me._BackgroundHigh = _cSet.BackgroundHighPressed
        Me._BackgroundLow = _cSet.BackgroundLowPressed
        Me._ShineHigh = _cSet.ShineHighPressed
        Me._ShineLow = _cSet.ShineLowPressed
        Me._BorderLeft = _cSet.BorderLeftPressed
        Me._BorderRight = _cSet.BorderRightPressed
        Me._BorderTop = _cSet.BorderTopPressed
        Me._BorderBottom = _cSet.BorderBottomPressed
        Me._TextColor = _cSet.TextColorPressed
    End Sub

    ''' <summary>
    ''' None and Selected paint every surface in BackColorNone, giving a flat face with matching
    ''' borders, and differ only in text color.
    ''' </summary>
    Public Sub NoneState()
        Me._BackgroundHigh = _cSet.BackColorNone
        Me._BackgroundLow = _cSet.BackColorNone
        Me._ShineHigh = _cSet.BackColorNone
        Me._ShineLow = _cSet.BackColorNone
        Me._BorderLeft = _cSet.BackColorNone
        Me._BorderRight = _cSet.BackColorNone
        Me._BorderTop = _cSet.BackColorNone
        Me._BorderBottom = _cSet.BackColorNone
        Me._TextColor = _cSet.TextColorNone
    End Sub

    Public Sub SelectedState()
        Me._BackgroundHigh = _cSet.BackColorNone
        Me._BackgroundLow = _cSet.BackColorNone
        Me._ShineHigh = _cSet.BackColorNone
        Me._ShineLow = _cSet.BackColorNone
        Me._BorderLeft = _cSet.BackColorNone
        Me._BorderRight = _cSet.BackColorNone
        Me._BorderTop = _cSet.BackColorNone
        Me._BorderBottom = _cSet.BackColorNone
        Me._TextColor = _cSet.TextColorSelected
    End Sub

End Class
''' <summary>
''' Palette of public fields: nine colors each for the normal, Focus and Pressed groups, plus one
''' flat back color and extra text colors. Color is a structure, so a field left unset stays
''' Color.Empty.
''' </summary>
Public Class ColorSet

    Public BackgroundHigh As Color
    Public BackgroundLow As Color
    Public ShineHigh As Color
    Public ShineLow As Color
    Public BorderLeft As Color
    Public BorderRight As Color
    Public BorderTop As Color
    Public BorderBottom As Color
    Public TextColor As Color

    Public BackgroundHighFocus As Color
    Public BackgroundLowFocus As Color
    Public ShineHighFocus As Color
    Public ShineLowFocus As Color
    Public BorderLeftFocus As Color
    Public BorderRightFocus As Color
    Public BorderTopFocus As Color
    Public BorderBottomFocus As Color
    Public TextColorFocus As Color

    Public BackgroundHighPressed As Color
    Public BackgroundLowPressed As Color
    Public ShineHighPressed As Color
    Public ShineLowPressed As Color
    Public BorderLeftPressed As Color
    Public BorderRightPressed As Color
    Public BorderTopPressed As Color
    Public BorderBottomPressed As Color
    Public TextColorPressed As Color


    ''' <summary>
    ''' Used by None and Selected for every surface; TextColorDisabled pairs with the normal group
    ''' in DisabledState.
    ''' </summary>
    Public BackColorNone As Color
    Public TextColorNone As Color
    Public TextColorSelected As Color
    Public TextColorDisabled As Color

End Class
End Namespace
