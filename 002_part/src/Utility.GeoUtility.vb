' Gives Utility private fields for the SolidWorks application and its math utility.
Imports System.Security.Cryptography
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst

Partial Public Class Utility
    Private swApp As SldWorks
    Private geoUtility As MathUtility


End Class
