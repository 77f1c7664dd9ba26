' Keeps five separate component lists, another component list and an Integer counter for work on
' SolidWorks components.
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports NPOI.POIFS.FileSystem
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports TYDrawing
Imports Sunny.UI
Imports SolidWorks.Interop.swcommands

Public Class 装配体排序
    ''' <summary>
    ''' Each list is Nothing until a New List is assigned, so adding to it first throws.
    ''' </summary>
    Private listComponentLv1 As List(Of Component2)
    Private listComponentLv2 As List(Of Component2)
    Private listComponentLv3 As List(Of Component2)
    Private listComponentLv4 As List(Of Component2)
    Private listComponentLv5 As List(Of Component2)
    Private listcompshuzu As List(Of Component2)

    Private xuhao As Integer
End Class
