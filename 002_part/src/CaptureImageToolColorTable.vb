''' <summary>
''' Groups five shared read-only colors for the capture tool; only a shared constructor can set
''' them.
''' </summary>
Public Class CaptureImageToolColorTable
    Private Shared ReadOnly _baseColor As Color
    Private Shared ReadOnly _borderColor As Color
    Private Shared ReadOnly _backColor As Color
    Private Shared ReadOnly _foreColor As Color
    Private Shared ReadOnly _selectColor As Color
End Class
