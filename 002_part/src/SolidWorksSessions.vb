Imports SolidWorks.Interop.sldworks

''' <summary>
''' Keeps four private SldWorks application references, each a single module-wide copy.
''' </summary>
Friend Module SolidWorksSessions
    Private _swApp1 As SldWorks
    Private _swApp2 As SldWorks
    Private _swApp3 As SldWorks
    Private _swApp4 As SldWorks
End Module
