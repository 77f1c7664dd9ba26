''' <summary>
''' Code side of the form whose designer partial declares the rows of text boxes, buttons and radio
''' options.
''' </summary>
Public Class 公差设置2

End Class
