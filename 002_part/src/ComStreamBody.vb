' Wraps a COM IStream as a .NET Stream, recording its ownership and disposal state.
Imports System.IO
Imports System.Runtime.InteropServices.ComTypes

Public Class ComStreamBody
    Inherits Stream

    Private ReadOnly _comStream As IStream
    Private ReadOnly _ownsStream As Boolean
    Private _disposed As Boolean
End Class
