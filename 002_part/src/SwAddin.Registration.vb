' Registers the add-in class for COM under the current user's CLSID key, and answers SolidWorks'
' load and unload calls. The registration routines receive the class type; connecting stores the
' application and cookie, and disconnecting clears both application references and the connected
' flag.
Imports SolidWorks.Interop.sldworks
Imports System.Runtime.InteropServices
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.swpublished
Imports SolidWorksTools
Imports SolidWorksTools.File
Imports System.Data.OleDb


Imports System.Data.SQLite

Imports System.Text.RegularExpressions '命名空间
Imports Ookii.Dialogs
Imports System.Reflection

Imports iTextSharp.text.pdf
Imports iTextSharp.text

Imports System.Threading.Thread
Imports SolidWorks.Interop.sldpublished
Imports Microsoft.Win32
Partial Public Class SwAddin
    Implements SolidWorks.Interop.swpublished.SwAddin

#Region "   COM Registration "

    ''' <summary>
    ''' Format "B" puts the GUID in braces, so the key becomes CLSID\{guid}\Programmable under
    ''' HKEY_CURRENT_USER.
    ''' </summary>
    <ComRegisterFunction(), ComVisible(False)>
    Private Shared Sub RegisterFunction(ByVal t As Type)

        Dim hkcu As RegistryKey = Registry.CurrentUser
        Dim stKeyname As String

        stKeyname = "CLSID\" & t.GUID.ToString("B") & "\Programmable"

        ' CreateSubKey opens the key if it already exists and creates it otherwise; the tree is
        ' then deleted and made again, so values or subkeys left from earlier runs are removed and
        ' the key ends up empty.
        Dim addinkey As RegistryKey = hkcu.CreateSubKey(stKeyname)
        If Not addinkey Is Nothing Then
            addinkey.Close()
            hkcu.DeleteSubKeyTree(stKeyname)
        Else

        End If
        addinkey = hkcu.CreateSubKey(stKeyname)
        addinkey.Close()

        hkcu.Close()

    End Sub

    <ComUnregisterFunction(), ComVisible(False)>
    Private Shared Sub UnregisterFunction(ByVal t As Type)
        Dim hkcu As RegistryKey = Registry.CurrentUser
        Dim stKeyname As String

        stKeyname = "CLSID\" & t.GUID.ToString("B") & _
        "\Programmable"

        ' DeleteSubKeyTree throws when the key is absent, so unregistering a type that was never
        ' registered raises an exception.
        hkcu.DeleteSubKeyTree(stKeyname)
        hkcu.Close()

    End Sub

#End Region

#Region "   SolidWorks Registration & Event Connection"

    ''' <summary>
    ''' Shared, so the add-in keeps one handler no matter which instance sets it.
    ''' </summary>
    Public Shared PropertyHandler As PropMgrHdlr
    Dim cmdIndex As Integer
    Dim Listt As Hashtable
    Dim Listt2 As Hashtable
    Dim swApp As SldWorks
    Dim swAssy As AssemblyDoc
    Dim stateCode As Integer
    Dim isBusy As Boolean

    Private swFrame As IFrame

    ''' <summary>
    ''' SolidWorks calls this when it loads the add-in: keeps the application and the add-in's cookie.
    ''' </summary>
    Public Function ConnectToSW(ByVal ThisSW As Object, ByVal Cookie As Integer) As Boolean Implements SolidWorks.Interop.swpublished.SwAddin.ConnectToSW
        iSwApp = ThisSW
        ' Both fields take the object SolidWorks passed in; DisconnectFromSW sets both back to
        ' Nothing.
        swapp2 = iSwApp
        ' The cookie SolidWorks assigned to this add-in, kept until unload.
        addinID = Cookie
        isConnected = True
        ' Returning True reports a successful load to SolidWorks.
        Return True
    End Function

    ''' <summary>
    ''' SolidWorks calls this when it unloads the add-in or closes.
    ''' </summary>
    Public Function DisconnectFromSW() As Boolean Implements SolidWorks.Interop.swpublished.SwAddin.DisconnectFromSW
        iSwApp = Nothing
        swapp2 = Nothing
        isConnected = False
        Return True
    End Function
#End Region

#Region "   CommandManager "

    Public ModeCode As Integer

#End Region

    Private strArray As String()
    Private currentPath As String

End Class
