Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst


''' <summary>
''' Keeps the SolidWorks application, model, drawing and sheet for the chain-dimension form's corner
''' options.
''' </summary>
Partial Public Class 尺寸链标注

    Dim iSwApp As SldWorks

    Dim swModel As ModelDoc2

    Dim swDraw As DrawingDoc

    Dim swSheet As Sheet

    Dim pid As Object

End Class
