''' <summary>
''' Holds one destination string in a mutable, reference-typed wrapper.
''' </summary>
Friend Class TransferTarget
    Public dst As String
End Class
