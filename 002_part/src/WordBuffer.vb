Imports System.Runtime.InteropServices

''' <summary>
''' Wraps a read-only array of 32-bit words, and the overlay structure lets one 64-bit value be read
''' or written as its low and high halves.
''' </summary>
Public Class WordBuffer

    Private ReadOnly _words As UInteger()

    <StructLayout(LayoutKind.Explicit)>
    Private Structure UlongOverlay
        <FieldOffset(0)>
        Public Combined As ULong
        <FieldOffset(0)>
        Public Low As UInteger
        <FieldOffset(4)>
        Public High As UInteger
    End Structure

End Class
