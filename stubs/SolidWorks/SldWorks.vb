' Stand-in for the SolidWorks program (a CAD system, not to be had here), doing the host's part for an
' add-in and no more: SldWorks.exe ADDIN.dll loads the assembly, creates each COM-visible class that
' implements SwAddin, calls ConnectToSW with a new SldWorks and a cookie, waits until its standard
' input ends (the user closing SolidWorks), then calls DisconnectFromSW.
Imports System.Runtime.InteropServices
Imports SolidWorks.Interop.swpublished

Module Host
    Sub Main(args As String())
        Dim addins As New List(Of SwAddin)
        For Each t As Type In Reflection.Assembly.LoadFrom(args(0)).GetTypes()
            If t.IsClass AndAlso Not t.IsAbstract AndAlso GetType(SwAddin).IsAssignableFrom(t) AndAlso IsComVisible(t) Then
                addins.Add(CType(Activator.CreateInstance(t), SwAddin))
            End If
        Next
        For cookie As Integer = 0 To addins.Count - 1
            Console.WriteLine(addins(cookie).GetType().FullName & " ConnectToSW: " & addins(cookie).ConnectToSW(New SolidWorks.Interop.sldworks.SldWorks(), cookie))
        Next
        Console.In.ReadToEnd()
        For Each addin As SwAddin In addins
            Console.WriteLine(addin.GetType().FullName & " DisconnectFromSW: " & addin.DisconnectFromSW())
        Next
    End Sub

    ''' <summary>
    ''' A public type is COM-visible unless its ComVisible attribute, or else its assembly's, says False.
    ''' </summary>
    Function IsComVisible(t As Type) As Boolean
        Dim visible As ComVisibleAttribute = If(Attribute.GetCustomAttribute(t, GetType(ComVisibleAttribute)), Attribute.GetCustomAttribute(t.Assembly, GetType(ComVisibleAttribute)))
        Return t.IsPublic AndAlso (visible Is Nothing OrElse visible.Value)
    End Function
End Module
