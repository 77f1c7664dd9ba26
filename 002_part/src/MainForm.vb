''' <summary>
''' Adds no members; its controls are declared in the designer-generated Partial Class MainForm.
''' </summary>
Friend Class MainForm

End Class
