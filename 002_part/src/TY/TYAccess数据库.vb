' Holds one OleDb connection at module level, shared by every member of this module.
Imports System.Data.SQLite
Imports System.Data.OleDb
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports TYDrawing
Imports Microsoft.Office.Interop
Imports NPOI.SS.Formula.Functions
Imports Sunny.UI


Namespace TY
Public Module TYAccess数据库
    Private conn As OleDbConnection
End Module
End Namespace
