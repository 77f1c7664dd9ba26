''' <summary>
''' Groups a Stage value, a Color and an untyped Object tag.
''' </summary>
Friend Class ElementRecord
    Private _stage As Stage
    Private _color As Color
    Private _tag As Object
End Class
