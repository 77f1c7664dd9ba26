' Keeps a SolidWorks reference, integer counters for rows, columns, pages, totals and progress,
' and several arrays declared without types.
Imports System.Drawing.Drawing2D
Imports SolidWorks.Interop.sldworks

Public Class 整理设计数
    Dim swApp As SldWorks
    Public RowCount, ColumnCount, PageCount, TotalCount, Progress As Integer
    Dim Nei_Str(), Wai_str()
    Dim 台式_str(), 倒装_str(), 密封_str()
    Dim 防噪_str(), 耳盖密封_str(), 窗口_str(), 密封件_str()
    Dim 其他_str()
End Class
