Imports System.Data.SQLite
Imports SolidWorks.Interop.sldworks
Partial Public Class BOM设置

End Class
