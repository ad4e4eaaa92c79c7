Namespace Renriren

''' <summary>
''' The colours a glass control draws with, for its current State.
''' </summary>
Public Interface IGlassColor

    ''' <summary>
    ''' Values count up from zero in declaration order, so None is 4 and Selected is 5. Any code
    ''' that stores or compares a state as an integer depends on keeping this order.
    ''' </summary>
    Enum States
        Normal
        Highlighted
        Pressed
        Disabled
        None
        Selected
    End Enum

    ReadOnly Property BackgroundLow() As System.Drawing.Color
    ReadOnly Property BackgroundHigh() As System.Drawing.Color
    ReadOnly Property ShineHigh() As System.Drawing.Color
    ReadOnly Property ShineLow() As System.Drawing.Color
    ReadOnly Property BorderTop() As System.Drawing.Color
    ReadOnly Property BorderLeft() As System.Drawing.Color
    ReadOnly Property BorderRight() As System.Drawing.Color
    ReadOnly Property BorderBottom() As System.Drawing.Color
    ReadOnly Property TextColor() As System.Drawing.Color
    ''' <summary>
    ''' State is the only settable member. The colour properties are read-only, so callers change
    ''' colours only through State.
    ''' </summary>
    Property State As States

End Interface

End Namespace
