Imports System.IO
Public Class PFiles
    ''' <summary>
    ''' Stored lower-case with the leading dot, which is the form Path.GetExtension returns.
    ''' </summary>
    Public Const Extension_Part As String = ".sldprt"
    Public Const Extension_Assembly As String = ".sldasm"
    Public Const Extension_Drawing As String = ".slddrw"

    ''' <summary>
    ''' Basic Definitions for all Search Name.
    ''' </summary>
    <Flags()>
    Public Enum CTDocTypes
        ''' <summary>File Extension is ".sldprt" for part.</summary>
        Part = 1
        ''' <summary>File Extension is ".sldasm" for assembly.</summary>
        Assembly = 2
        ''' <summary>File Extension is ".slddrw" for drawing.</summary>
        Drawing = 4
        ''' <summary>All SolidWorks type.</summary>
        All = Part Or Assembly Or Drawing
    End Enum

End Class

Public Class PSolidWorks
    <Flags()>
    Public Enum CTDocTypes
        Part = 1
        Assembly = 2
        Drawing = 4
        ''' <summary>
        ''' All is 7, the OR of the three flags; these values match PFiles.CTDocTypes, but the enums
        ''' are separate types.
        ''' </summary>
        All = Part Or Assembly Or Drawing
    End Enum
End Class
