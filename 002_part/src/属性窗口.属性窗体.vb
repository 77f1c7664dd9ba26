' Holds private state: a Form1 reference, four Boolean flags, an untyped object, a string list and
' a string.
Imports System.Data.OleDb

Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst

Partial Public Class 属性窗口

    Private 属性窗体 As Form1

    Private dic_按键 As Boolean

    Private 箱体 As Boolean
    Private 折弯 As Boolean
    Private 零件 As Boolean
    Private rc As Object
    Private lst_大类与下一级 As List(Of String)
    Private 大类 As String


End Class
