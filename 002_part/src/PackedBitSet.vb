' Stores bits in a fixed array of 32-bit words. A private explicit-layout union lets one 64-bit
' value be read or written as two 32-bit halves.
Imports System.Runtime.InteropServices

Public Class PackedBitSet
    Private ReadOnly _words As UInteger()

    <StructLayout(LayoutKind.Explicit)>
    Private Structure WordUnion
        <FieldOffset(0)>
        Public _wholeValue As ULong
        <FieldOffset(0)>
        Public _lowWord As UInteger
        ''' <summary>
        ''' Overlaps the upper four bytes, so on little-endian machines a whole value of 2^32 + 5
        ''' reads as low 5 and high 1.
        ''' </summary>
        <FieldOffset(4)>
        Public _highWord As UInteger
    End Structure
End Class
