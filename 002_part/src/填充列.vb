Imports System.Data.SQLite

''' <summary>
''' Holds a public BOM_窗体 reference, Object-typed values, and a SunnyUI combo box with its current
''' text.
''' </summary>
Partial Public Class 填充列
    Dim _value As Object
    Dim result As Object
    Private _comboBox As Sunny.UI.UIComboBox
    Private _currentText As String
End Class
