''' <summary>
''' Holds a single public, mutable string field named dns.
''' </summary>
Friend Class ResponseHolder
    Public dns As String
End Class
