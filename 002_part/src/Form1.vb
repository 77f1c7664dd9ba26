' Declares the Form1 window class with two private fields, 步骤 as an Integer and 移动路径 as a String;
' the imports bring in Office interop, NPOI document types, SQLite and SolidWorks types for this
' class.
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports System.Media
Imports System.CodeDom.Compiler.CodeDomProvider
Imports System.Web

Imports DevExpress.XtraEditors
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop
Imports Microsoft.Win32.Registry
Imports NPOI.HSSF.UserModel
Imports NPOI.OpenXmlFormats.Vml
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel
Imports NPOI.XWPF.UserModel
Imports Sunny.UI
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Runtime.CompilerServices
Imports Microsoft.Win32
Imports SolidWorks.Interop.sldworks
Imports NPOI.OpenXmlFormats.Dml
Imports System.Data.SQLite
Public Class Form1

    Dim 步骤 As Integer
    Dim 移动路径 As String
End Class
