' Stand-in for regasm (Windows' assembly registration tool; Mono's RegistrationServices.RegisterAssembly
' is not implemented): RegAsm.exe ADDIN.dll calls, for each type, its <ComRegisterFunction> methods
' with the type, as regasm does; RegAsm.exe ADDIN.dll /u calls the <ComUnregisterFunction> ones.
Imports System.Reflection
Imports System.Runtime.InteropServices

Module RegAsm
    Sub Main(args As String())
        Dim marker As Type = If(args.Contains("/u"), GetType(ComUnregisterFunctionAttribute), GetType(ComRegisterFunctionAttribute))
        For Each t As Type In Assembly.LoadFrom(args.First(Function(a) a <> "/u")).GetTypes()
            For Each m As MethodInfo In t.GetMethods(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                If m.IsDefined(marker, False) Then
                    m.Invoke(Nothing, {t})
                    Console.WriteLine("called " & t.FullName & "." & m.Name)
                End If
            Next
        Next
    End Sub
End Module
