' Declares the Form2 window class, which imports Word interop and System.Media types.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports System.Media
Public Class Form2


End Class
