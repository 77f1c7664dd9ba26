' Adds to 出图 a stored screen point and a sketch-linking routine whose locals cover a part, its
' body, two sketch lines, two sketch points, a feature folder and a selection manager.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swdocumentmgr
Imports SolidWorks.Interop.swconst

Partial Public Class 出图
    Private mPoint As System.Drawing.Point

    Public Sub 画图链接链接() '选中俩个 轮廓点  俩个 直线 然后重合 中点重合
        Dim m_part As PartDoc
        Dim m_body As Body2
        Dim m_skLine1 As SketchLine   '直线
        Dim m_skLine2 As SketchLine
        Dim m_FeaFolder As FeatureFolder

        Dim m_selmgr As SelectionMgr
        Dim m_sk1 As SketchPoint
        Dim m_sk2 As SketchPoint  '选中要重合的俩个点
    End Sub
End Class
