Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Declares the Win32 calls and structures needed to find a HID device and exchange feature reports
''' with it, plus raw memory-copy helpers. The APIs chain in a fixed order. HidD_GetHidGuid supplies
''' the class GUID for SetupDiGetClassDevs. The resulting list feeds SetupDiEnumDeviceInterfaces and
''' SetupDiGetDeviceInterfaceDetail, which yield a device path for CreateFile. The opened handle
''' then serves HidD_GetAttributes, the capability calls and the feature-report calls. Every list,
''' handle and preparsed-data block must be released with its matching call, and CreateSemaphore,
''' WaitForSingleObject and ReleaseSemaphore form a counted wait-and-release pair.
''' </summary>
Friend Module HidNativeMethods

    Private Const VENDOR_ID As Short = 13961
    ''' <summary>
    ''' Stored signed because HidAttributes.ProductId is a Short, so an ID above 32767 reads back
    ''' negative and compares equal to this constant directly.
    ''' </summary>
    Private Const PRODUCT_ID As Short = -30878
    Private Const VENDOR_ID_ALT As Short = 13961
    Private Const DEFAULT_WORD_1 As Short = 8224
    Private Const DEFAULT_WORD_2 As Short = 8224
    Private Const DEFAULT_WORD_3 As Short = 8224
    ''' <summary>
    ''' SetupAPI flags combined with Or: 2 Or 16 gives 18, asking only for present devices that
    ''' expose the interface class named by the GUID.
    ''' </summary>
    Private Const DIGCF_PRESENT As Short = 2
    Private Const DIGCF_DEVICEINTERFACE As Short = 16
    ''' <summary>
    ''' Widens to -1, the value CreateFile and SetupDiGetClassDevs return as a handle on failure.
    ''' </summary>
    Private Const INVALID_HANDLE_VALUE As Short = -1
    ''' <summary>
    ''' Error that SetupDiEnumDeviceInterfaces reports once memberIndex passes the last interface,
    ''' which ends an enumeration.
    ''' </summary>
    Private Const ERROR_NO_MORE_ITEMS As Short = 259
    ''' <summary>
    ''' A hex literal above Integer.MaxValue becomes Integer -2147483648, whose bit pattern is the
    ''' GENERIC_READ flag; Or it with GENERIC_WRITE to request both.
    ''' </summary>
    Private Const GENERIC_READ As Integer = &H80000000
    Private Const GENERIC_WRITE As Integer = &H40000000
    Private Const FILE_SHARE_READ As Short = 1
    Private Const FILE_SHARE_WRITE As Short = 2
    Private Const OPEN_EXISTING As Short = 3
    Private Const FILE_ATTRIBUTE_NORMAL As Short = 128
    ''' <summary>
    ''' Reaches WaitForSingleObject as -1, all bits set, which means wait with no timeout.
    ''' </summary>
    Private Const INFINITE As Short = -1
    Private Const ITEM_LIMIT As Short = 495
    ''' <summary>
    ''' Equals 2^32, the count of distinct 32-bit values; INT_MAX and INT_OVERFLOW are 2^31 - 1 and
    ''' 2^31.
    ''' </summary>
    Private Const UINT_RANGE As Long = 4294967296L
    Private Const INT_MAX As Long = 2147483647L
    Private Const INT_OVERFLOW As Long = 2147483648L
    Private Const TEA_DELTA As Long = -1640531527L

    Private _state As Long

    ''' <summary>
    ''' RtlMoveMemory copies length bytes with no bounds check, so every overload needs both sides
    ''' to hold at least length bytes; this one writes an Integer's bytes into the array in memory
    ''' order, little-endian on x86 and x64.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="RtlMoveMemory", CharSet:=CharSet.Ansi)>
    Public Sub RtlMoveMemory(ByVal destination As Byte(), ByRef source As Integer, ByVal length As Integer)
    End Sub

    ''' <summary>
    ''' Reverse direction: fills an Integer from the first length bytes of the array, so length must
    ''' be at most 4.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="RtlMoveMemory", CharSet:=CharSet.Ansi)>
    Public Sub RtlMoveMemory2(ByRef destination As Integer, ByVal source As Byte(), ByVal length As Integer)
    End Sub

    <DllImport("kernel32.dll", EntryPoint:="RtlMoveMemory", CharSet:=CharSet.Ansi)>
    Private Sub CopyBytes(ByVal destination As Byte(), ByVal source As Byte(), ByVal length As Integer)
    End Sub

    ''' <summary>
    ''' The string is first marshalled to a temporary ANSI copy, one byte per character, and length
    ''' must not exceed that copy.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="RtlMoveMemory", CharSet:=CharSet.Ansi)>
    Private Sub CopyStringToBytes(ByVal destination As Byte(), ByVal source As String, ByVal length As Integer)
    End Sub

    ''' <summary>
    ''' The StringBuilder is marshalled as an ANSI buffer sized by its Capacity and copied bytes
    ''' return as characters, so Capacity must be at least length.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="RtlMoveMemory", CharSet:=CharSet.Ansi)>
    Private Sub CopyBytesToBuilder(ByVal destination As StringBuilder, ByVal source As Byte(), ByVal length As Integer)
    End Sub

    ''' <summary>
    ''' Size in HidAttributes must be set to the structure's size before the call, or the call
    ''' fails.
    ''' </summary>
    <DllImport("HID.dll", EntryPoint:="HidD_GetAttributes", CharSet:=CharSet.Ansi)>
    Private Function HidD_GetAttributes(ByVal hidDeviceObject As Integer, ByRef attributes As HidAttributes) As Boolean
    End Function

    <DllImport("HID.dll", EntryPoint:="HidD_GetHidGuid", CharSet:=CharSet.Ansi)>
    Private Function HidD_GetHidGuid(ByRef hidGuid As Guid) As Integer
    End Function

    ''' <summary>
    ''' Allocates preparsed data owned by the caller until HidD_FreePreparsedData releases it,
    ''' typically right after HidP_GetCaps has read it.
    ''' </summary>
    <DllImport("HID.dll", EntryPoint:="HidD_GetPreparsedData", CharSet:=CharSet.Ansi)>
    Private Function HidD_GetPreparsedData(ByVal hidDeviceObject As IntPtr, ByRef preparsedData As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Returns an NTSTATUS rather than a Boolean, so success means HIDP_STATUS_SUCCESS, not merely
    ''' nonzero.
    ''' </summary>
    <DllImport("HID.dll", EntryPoint:="HidP_GetCaps", CharSet:=CharSet.Ansi)>
    Private Function HidP_GetCaps(ByVal preparsedData As IntPtr, ByRef capabilities As HidCapabilities) As Integer
    End Function

    <DllImport("HID.dll", EntryPoint:="HidD_FreePreparsedData", CharSet:=CharSet.Ansi)>
    Private Function HidD_FreePreparsedData(ByVal preparsedData As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' The buffer holds the report ID in byte 0 and data after it, sized by
    ''' FeatureReportByteLength.
    ''' </summary>
    <DllImport("HID.dll", EntryPoint:="HidD_SetFeature", CharSet:=CharSet.Ansi)>
    Private Function HidD_SetFeature(ByVal hidDeviceObject As IntPtr, ByVal reportBuffer As Byte(), ByVal reportBufferLength As Integer) As Boolean
    End Function

    <DllImport("HID.dll", EntryPoint:="HidD_GetFeature", CharSet:=CharSet.Ansi)>
    Private Function HidD_GetFeature(ByVal hidDeviceObject As IntPtr, ByVal reportBuffer As Byte(), ByVal reportBufferLength As Integer) As Boolean
    End Function

    ''' <summary>
    ''' The returned list handle must reach SetupDiDestroyDeviceInfoList once enumeration ends.
    ''' </summary>
    <DllImport("SetupApi.dll", EntryPoint:="SetupDiGetClassDevsA", CharSet:=CharSet.Ansi)>
    Private Function SetupDiGetClassDevs(ByRef classGuid As Guid, ByVal enumerator As Integer, ByVal hwndParent As Integer, ByVal flags As Integer) As IntPtr
    End Function

    <DllImport("SetupApi.dll", EntryPoint:="SetupDiDestroyDeviceInfoList", CharSet:=CharSet.Ansi)>
    Private Function SetupDiDestroyDeviceInfoList(ByVal deviceInfoSet As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Usually called twice: first with size 0 to learn requiredSize, then with CbSize set to the
    ''' fixed header size rather than the whole structure's size.
    ''' </summary>
    <DllImport("SetupApi.dll", EntryPoint:="SetupDiGetDeviceInterfaceDetailA", CharSet:=CharSet.Ansi)>
    Private Function SetupDiGetDeviceInterfaceDetail(ByVal deviceInfoSet As IntPtr, ByRef deviceInterfaceData As DeviceInterfaceData, ByRef deviceInterfaceDetailData As DeviceInterfaceDetail, ByVal deviceInterfaceDetailDataSize As Integer, ByRef requiredSize As Integer, ByVal deviceInfoData As Integer) As Boolean
    End Function

    ''' <summary>
    ''' memberIndex counts up from 0, and Size in deviceInterfaceData must be set before each call.
    ''' </summary>
    <DllImport("SetupApi.dll", EntryPoint:="SetupDiEnumDeviceInterfaces", CharSet:=CharSet.Ansi)>
    Private Function SetupDiEnumDeviceInterfaces(ByVal deviceInfoSet As IntPtr, ByVal deviceInfoData As Integer, ByRef interfaceClassGuid As Guid, ByVal memberIndex As Integer, ByRef deviceInterfaceData As DeviceInterfaceData) As Boolean
    End Function

    ''' <summary>
    ''' Opens a device path taken from DeviceInterfaceDetail; the share flags let other processes
    ''' keep the device open, and the handle must be closed with CloseHandle.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="CreateFileA", CharSet:=CharSet.Ansi)>
    Private Function CreateFile(ByVal fileName As String, ByVal desiredAccess As Integer, ByVal shareMode As Integer, ByVal securityAttributes As Integer, ByVal creationDisposition As Integer, ByVal flagsAndAttributes As Integer, ByVal templateFile As Integer) As IntPtr
    End Function

    <DllImport("kernel32.dll", EntryPoint:="CloseHandle", CharSet:=CharSet.Ansi)>
    Private Function CloseHandle(ByVal handle As IntPtr) As Integer
    End Function

    <DllImport("kernel32.dll", EntryPoint:="GetLastError", CharSet:=CharSet.Ansi)>
    Private Function GetLastError() As Integer
    End Function

    <DllImport("kernel32.dll", EntryPoint:="lstrcpyA", CharSet:=CharSet.Ansi)>
    Private Function lstrcpy(ByVal destination As String, ByRef source As Byte) As Integer
    End Function

    ''' <summary>
    ''' A named semaphore is shared by every process opening that name, and each successful wait
    ''' must be matched by one release.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="CreateSemaphoreA", CharSet:=CharSet.Ansi)>
    Private Function CreateSemaphore(ByVal semaphoreAttributes As Integer, ByVal initialCount As Integer, ByVal maximumCount As Integer, ByVal name As String) As IntPtr
    End Function

    <DllImport("kernel32.dll", EntryPoint:="WaitForSingleObject", CharSet:=CharSet.Ansi)>
    Private Function WaitForSingleObject(ByVal handle As IntPtr, ByVal milliseconds As Integer) As Integer
    End Function

    <DllImport("kernel32.dll", EntryPoint:="ReleaseSemaphore", CharSet:=CharSet.Ansi)>
    Private Function ReleaseSemaphore(ByVal semaphore As IntPtr, ByVal releaseCount As Integer, ByRef previousCount As Integer) As Integer
    End Function

    <DllImport("kernel32.dll", EntryPoint:="lstrlenA", CharSet:=CharSet.Ansi)>
    Public Function lstrlenA(ByVal text As String) As Integer
    End Function

    Private Structure DeviceInterfaceData
        Public Size As Integer
        Public InterfaceClassGuid As Guid
        Public Flags As Integer
        Public Reserved As IntPtr
    End Structure

    Private Structure DeviceInterfaceDetail
        Public CbSize As Integer
        ''' <summary>
        ''' Fixed 255-character inline buffer holding a null-terminated path.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public DevicePath As Char()
    End Structure

    Private Structure HidCapabilities
        Public Usage As Short
        Public UsagePage As Short
        Public InputReportByteLength As Short
        Public OutputReportByteLength As Short
        ''' <summary>
        ''' Already counts the report ID byte, so it is the full buffer length for HidD_SetFeature
        ''' and HidD_GetFeature.
        ''' </summary>
        Public FeatureReportByteLength As Short
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public Reserved2 As Short()
        Public NumberLinkCollectionNodes As Short
        Public NumberInputButtonCaps As Short
        Public NumberInputValueCaps As Short
        Public NumberInputDataIndices As Short
        Public NumberOutputButtonCaps As Short
        Public NumberOutputValueCaps As Short
        Public NumberOutputDataIndices As Short
        Public NumberFeatureButtonCaps As Short
        Public NumberFeatureValueCaps As Short
        Public NumberFeatureDataIndices As Short
    End Structure

    Private Structure DeviceInfoData
        Public Size As Integer
        Public ClassGuid As Guid
        Public DevInst As Integer
        Public Reserved As Integer
    End Structure

    Private Structure HidAttributes
        Public Size As Integer
        Public VendorId As Short
        Public ProductId As Short
        Public VersionNumber As Short
    End Structure

End Module
