' Keeps SolidWorks application, drawing-document and sheet references, plus one untyped object, as
' class-level fields.
Imports System.Data.OleDb
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports System.Data.SqlClient


Partial Public Class 尺寸链标注

    Dim swApp As SldWorks
    Dim Draw As DrawingDoc
    Dim Sheet As Sheet
    Dim swaaa As Object
End Class
