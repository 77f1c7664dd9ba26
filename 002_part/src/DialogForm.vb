''' <summary>
''' Declares no members here; the form's colour dialog and disposal come from its designer part.
''' </summary>
Friend Class DialogForm

End Class
