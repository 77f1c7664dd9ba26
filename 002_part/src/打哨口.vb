Imports DSTools.Core
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst

''' <summary>
''' Keeps the SolidWorks application, model and selection manager, three Double sizes, and flags for
''' the tip window and task pane.
''' </summary>
Partial Public Class 打哨口
    ''提示窗口是否已显示
    Dim isTipShow As Boolean

    Dim isFromTaskPaneView As Boolean

    ''SolidWorks应用程序对象
    Dim swApp As SldWorks

    Dim swModel As ModelDoc2

    Dim swSelMgr As SelectionMgr

    Dim dimx As Double

    Dim dimy As Double

    Dim dimz As Double

End Class
