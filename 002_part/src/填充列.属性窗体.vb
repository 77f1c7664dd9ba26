' Holds fields only: a BOM_窗体 reference, two Object-typed holders, a UIComboBox and a tag string.
Imports System.Data.OleDb
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports NPOI.OpenXmlFormats.Dml
Imports NPOI.SS.Formula.Functions
Imports Sunny.UI
Partial Public Class 填充列

    Public 属性窗体A As BOM_窗体

    Private 存储行 As Object

    Private 属性窗体树 As Object

    Private cBox_树 As UIComboBox

    Private item_tag As String

End Class
