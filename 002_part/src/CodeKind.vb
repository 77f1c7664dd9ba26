''' <summary>
''' Names the integer codes 0 through 9, and each name carries its own value.
''' </summary>
Friend Enum CodeKind
    Code0 = 0
    Code1 = 1
    Code2 = 2
    Code3 = 3
    Code4 = 4
    Code5 = 5
    Code6 = 6
    Code7 = 7
    Code8 = 8
    Code9 = 9
End Enum
