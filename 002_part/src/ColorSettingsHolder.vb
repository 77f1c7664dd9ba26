''' <summary>
''' Pairs a color with its settings source and an untyped tag object.
''' </summary>
Friend Class ColorSettingsHolder
    Private _source As ColorSettingsSource
    Private _color As Color
    Private _tag As Object
End Class
