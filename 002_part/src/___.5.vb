''' <summary>
''' Code half of the 打哨口 form; its controls are declared in the Designer partial.
''' </summary>
Public Class 打哨口

    Private 标记1 As Boolean
    Private 标记2 As Boolean
    Private swApp As SolidWorks.Interop.sldworks.SldWorks
    Private swModel As SolidWorks.Interop.sldworks.ModelDoc2
    Private swSelMgr As SolidWorks.Interop.sldworks.SelectionMgr
    Private 尺寸1 As Double
    Private 尺寸2 As Double
    Private 尺寸3 As Double

End Class
