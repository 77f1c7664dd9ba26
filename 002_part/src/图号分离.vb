''' <summary>
''' Code side of the form whose designer partial declares the separator and property-name boxes, a
''' button and a progress bar.
''' </summary>
Partial Public Class 图号分离

End Class
