''' <summary>
''' Names the unsigned levels 0 through 6, and each name matches its value.
''' </summary>
Public Enum LevelKind As UInteger
    Level6 = 6UI
    Level5 = 5UI
    Level2 = 2UI
    Level0 = 0UI
    Level1 = 1UI
    Level3 = 3UI
    Level4 = 4UI
End Enum
