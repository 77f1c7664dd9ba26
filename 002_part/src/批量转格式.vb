' Declares a Windows Forms class holding four SolidWorks application references, two file-name
' arrays, a macro path, two Long fields, a Sunny.UI page and a progress form.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.swpublished

Public Class 批量转格式
    Inherits System.Windows.Forms.Form
    Private 文件() As String
    Private Macropath As String
    Private UDT As Long

    Private swApp As SldWorks
    Private swApp1 As SldWorks
    Private swApp2 As SldWorks
    Private swApp3 As SldWorks
    Private 文件组 As String()

    Private 标题错误 As Long
    Private UIPage进度条 As Sunny.UI.UIPage

    Public ProgressForm As 进度条
End Class
