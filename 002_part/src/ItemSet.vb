Partial Friend Class ItemSet
    Implements IDisposable

    ''' <summary>
    ''' Entries of the set; a List preserves insertion order and duplicates.
    ''' </summary>
    Private _items As List(Of ElementRecord)
    Private Shared ReadOnly _defaultValue As Integer

    Public Sub Dispose() Implements IDisposable.Dispose
        _items = Nothing
    End Sub

End Class
