''' <summary>
''' Names of ColorLED's colour indices, for setting ColorLED.color.
''' </summary>
Public Enum LedState
    Off = 0
    Red = 2
    Green = 5
End Enum
