' Holds the SolidWorks application, model, extension, view and mouse handles and a connection
' string as shared class state.
Imports System.Data.SQLite
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.sldworks
Public Class 标准件数据库
    Dim strConnectionString As String
    ''' <summary>
    ''' Declared WithEvents so members can handle this Mouse's events through Handles clauses;
    ''' swMouse below has no WithEvents, so it cannot.
    ''' </summary>
    Private WithEvents msMouse As Mouse
    Private swModel As ModelDoc2
    Private swModelDocExt As ModelDocExtension
    Private swView As ModelView
    Private swMouse As Mouse
    Private swApp As SldWorks

End Class
