Imports SolidWorks.Interop.sldworks

Partial Public Class Utility
    ''' <summary>
    ''' Per-instance application and MathUtility references, Nothing until assigned.
    ''' </summary>
    Private g_SwApp As SldWorks
    Private g_MathUtils As MathUtility

End Class
