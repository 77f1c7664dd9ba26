Imports System.Windows.Forms
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports SolidWorks.Interop.sldworks
''' <summary>
''' Code side of the form whose designer partial declares the parts grid, three buttons and two
''' context menus.
''' </summary>
Partial Public Class 删除压缩零件

End Class
