Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Reflection.Emit
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography

''' <summary>
''' Shared constants and Win32 interop for the tool. LicenseStatus reports licence-check results as
''' combinable bit flags. NativeMethods wraps user32, gdi32 and kernel32 calls for clipping the
''' cursor, getting and releasing device contexts, block-copying pixels and loading DLLs. The flag
''' and ordinal modules, the ordering enums and LabelState hold plain values for the rest of the
''' program.
''' </summary>
Public Enum LicenseStatus As Integer
    ''' <summary>
    ''' 验证成功，授权有效
    ''' </summary>
    Success = 0
    ''' <summary>
    ''' Every value except Success is a distinct power of two, so several failures can be combined
    ''' with Or and tested with And. For example, DateExpired Or BadHwid = 8 + 32 = 40.
    ''' RunningTimeOver is listed last but holds bit 4.
    ''' </summary>
    Corrupted = 1
    Invalid = 1 << 1
    ''' <summary>
    ''' 应用黑名单
    ''' </summary>
    Blacklisted = 1 << 2
    ''' <summary>
    ''' 授权过期
    ''' </summary>
    DateExpired = 1 << 3
    ''' <summary>
    ''' 硬件ID不符合
    ''' </summary>
    BadHwid = 1 << 5
    MaxBuildExpired = 1 << 6
    RunningTimeOver = 1 << 4
End Enum

Friend Enum Stage As Integer
    Stage0 = 0
    Stage1 = 1
    Stage2 = 2
    Stage3 = 3
    Stage4 = 4
    Stage5 = 5
End Enum

Partial Friend Class NativeMethods
    Public Const DefaultSpacing As Integer = 32

    ''' <summary>
    ''' The rectangle is passed by reference in screen coordinates and the cursor stays inside it
    ''' until the clip is changed.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ClipCursor")>
    Public Shared Function ClipCursor(ByRef lpRect As NativeRect) As Boolean
    End Function

    <DllImport("user32.dll", EntryPoint:="GetDesktopWindow")>
    Public Shared Function GetDesktopWindow() As IntPtr
    End Function

    ''' <summary>
    ''' Each DC obtained here must be returned through ReleaseDC with the same window handle, or the
    ''' DC stays held.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetDC")>
    Public Shared Function GetDC(hWnd As IntPtr) As IntPtr
    End Function

    <DllImport("user32.dll", EntryPoint:="ReleaseDC")>
    Public Shared Function ReleaseDC(hWnd As IntPtr, hDC As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' Copies a width-by-height block from the source DC at (nXSrc, nYSrc) to the destination at
    ''' (nXDest, nYDest). dwRop decides how source and destination pixels combine.
    ''' </summary>
    <DllImport("gdi32.dll", EntryPoint:="BitBlt")>
    Public Shared Function BitBlt(hdcDest As IntPtr, nXDest As Integer, nYDest As Integer, nWidth As Integer, nHeight As Integer, hdcSrc As IntPtr, nXSrc As Integer, nYSrc As Integer, dwRop As RasterOperation) As Boolean
    End Function

    ''' <summary>
    ''' CharSet.Auto selects the wide-character entry point on current Windows. A zero handle means
    ''' the library could not be loaded.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="LoadLibrary", CharSet:=CharSet.Auto)>
    Public Shared Function LoadLibrary(lpFileName As String) As IntPtr
    End Function

    ''' <summary>
    ''' These values are passed as BitBlt's dwRop and must be given exactly as listed.
    ''' </summary>
    Public Enum RasterOperation As Integer
        SrcCopy = 13369376
        SrcPaint = 15597702
        SrcAnd = 8913094
        SrcInvert = 6684742
        SrcErase = 4457256
        NotSrcCopy = 3342344
        NotSrcErase = 1114278
        MergeCopy = 12583114
        MergePaint = 12255782
        PatCopy = 15728673
        PatPaint = 16452105
        PatInvert = 5898313
        DstInvert = 5570569
        Blackness = 66
        Whiteness = 16711778
    End Enum

    ''' <summary>
    ''' The field order Left, Top, Right, Bottom matches the Win32 RECT layout, which lets it be
    ''' marshalled by reference to ClipCursor. Right and Bottom are edge coordinates, not width and
    ''' height.
    ''' </summary>
    Public Structure NativeRect
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure
End Class

''' <summary>
''' The FlagBit constants are single bits meant to be combined with Or. For example, FlagBit4 Or
''' FlagBit16 = 20. The Ordinal constants are plain sequential numbers.
''' </summary>
Module FlagConstants
    Public Const Ordinal1 As Integer = 1
    Public Const Ordinal2 As Integer = 2
    Public Const Ordinal3 As Integer = 3
    Public Const Ordinal4 As Integer = 4
    Public Const Ordinal5 As Integer = 5
    Public Const Ordinal6 As Integer = 6
    Public Const Ordinal7 As Integer = 7
    Public Const Ordinal8 As Integer = 8
    Public Const Ordinal9 As Integer = 9
    Public Const Ordinal10 As Integer = 10
    Public Const Ordinal11 As Integer = 11
    Public Const Ordinal12 As Integer = 12
    Public Const Ordinal13 As Integer = 13
    Public Const Ordinal14 As Integer = 14
    Public Const Ordinal15 As Integer = 15
    Public Const Ordinal16 As Integer = 16
    Public Const Ordinal17 As Integer = 17
    Public Const Ordinal18 As Integer = 18
    Public Const Ordinal19 As Integer = 19
    Public Const Ordinal20 As Integer = 20
    Public Const Ordinal21 As Integer = 21
    Public Const Ordinal22 As Integer = 22
    Public Const Ordinal23 As Integer = 23
    Public Const Ordinal24 As Integer = 24
    Public Const Ordinal25 As Integer = 25
    Public Const Ordinal26 As Integer = 26
    Public Const Ordinal27 As Integer = 27
    Public Const Ordinal28 As Integer = 28
    Public Const Ordinal29 As Integer = 29
    Public Const Ordinal30 As Integer = 30
    Public Const Ordinal31 As Integer = 31
    Public Const Ordinal32 As Integer = 32
    Public Const Ordinal33 As Integer = 33
    Public Const FlagBit1 As Integer = 1
    Public Const FlagBit2 As Integer = 2
    Public Const FlagBit4 As Integer = 4
    Public Const FlagBit8 As Integer = 8
    Public Const FlagBit16 As Integer = 16
    Public Const FlagBit32 As Integer = 32
    Public Const FlagBit64 As Integer = 64
    Public Const FlagBit128 As Integer = 128
    Public Const FlagBit256 As Integer = 256
    Public Const FlagBit512 As Integer = 512
    Public Const FlagBit1024 As Integer = 1024
    Public Const FlagBit2048 As Integer = 2048
    Public Const FlagBit4096 As Integer = 4096
    Public Const FlagBit8192 As Integer = 8192

    ''' <summary>
    ''' Numbering starts at 1, so an uninitialised SlotKind variable (0) matches no named member.
    ''' </summary>
    Public Enum SlotKind As Integer
        Primary = 1
        Secondary = 2
    End Enum
End Module

Module ViewOptions
    Private lastText As String
    Public IsEnabled As Boolean
    Public IsVisible As Boolean
    Public IsLocked As Boolean
    Public TitleText As String
    Public IsDirty As Boolean
    Public IsReady As Boolean
    Public IsHidden As Boolean
    Public StatusText As String
    Public RetryCount As Integer

    ''' <summary>
    ''' Each member has an explicit value, so the declaration order does not affect the numbers.
    ''' </summary>
    Public Enum StepOrder As Integer
        Second = 2
        First = 1
        Third = 3
    End Enum

    Public Enum LevelOrder As Integer
        First = 1
        Second = 2
        Third = 3
    End Enum

    Public Enum PhaseOrder As Integer
        Second = 2
        First = 1
        Third = 3
    End Enum

    ''' <summary>
    ''' None = 0 is what an unassigned RunStage holds, which separates "not started" from the
    ''' numbered stages.
    ''' </summary>
    Public Enum RunStage As Integer
        None = 0
        Third = 3
        First = 1
        Second = 2
        Fourth = 4
    End Enum
End Module

''' <summary>
''' Holds one label's text, font, bounds and active flag in private fields.
''' </summary>
Friend Class LabelState
    Private labelText As String
    Private labelFont As Font
    Private labelBounds As Rectangle
    Private isActive As Boolean
End Class
