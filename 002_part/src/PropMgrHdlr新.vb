' Holds the state of a SolidWorks PropertyManager page handler: the page, its groups and controls,
' the numeric control IDs, and the documents, components and selection data the page works on. The
' class is COM-visible because SolidWorks calls the handler through COM, as the
' PropertyManagerPage2Handler6 interface. Handler callbacks are separate calls, so anything one
' callback sets for another to read has to live in these fields. A hole-type enumeration gives
' each kind of hole a fixed numeric code.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports SolidWorksTools
Imports SolidWorksTools.File
Imports SolidWorks.Interop.swpublished
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

<ComVisible(True)>
Partial Public Class PropMgrHdlr新
    Implements PropertyManagerPage2Handler6
#Region "  SolidWorks global variables "
    ''' <summary>
    ''' Members have explicit, non-consecutive codes, so a member's value cannot be worked out from
    ''' its position. Converting an integer that matches none of them still succeeds, but gives an
    ''' unnamed value.
    ''' </summary>
    Public Enum 孔类型
        柱形沉头孔 = 14
        锥形沉头孔 = 44
        销孔 = 25
        螺纹孔 = 52
        长槽型柱形沉头孔 = 61        '<><>新增需要添加到数据表
        长槽型锥形沉头孔 = 79        '<><>新增需要添加到数据表
        长槽型销孔 = 69
    End Enum

    ''' <summary>
    ''' These fields are Shared, so every handler instance sees the same assembly reference and
    ''' bitmap handler, and setting them once serves all pages.
    ''' </summary>
    Public Shared thisAssembly As System.Reflection.Assembly
    Public Shared iBmp As BitmapHandler

    ''' <summary>
    ''' Win32 FindWindowA import, which looks up a top-level window handle by class name and title;
    ''' passing Nothing for either argument matches any value, and zero comes back when no window
    ''' matches.
    ''' </summary>
    Public Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Long
#End Region
#Region "Property Manager User Control Variables"
    ''' <summary>
    ''' The PropertyManager page that the group and control fields below belong to.
    ''' </summary>
    Private pagehandler As PropertyManagerPage2
    Private group10 As PropertyManagerPageGroup
    Private group11 As PropertyManagerPageGroup
    Private group12 As PropertyManagerPageGroup
    Private group18 As PropertyManagerPageGroup
    Private group19 As PropertyManagerPageGroup
    ''' <summary>
    ''' depth is a selection box for picking geometry, separate from the number box 深度, which holds
    ''' a typed value.
    ''' </summary>
    Private depth As PropertyManagerPageSelectionbox
    Private combo1 As PropertyManagerPageControl
    Private 孔径 As PropertyManagerPageSelectionbox
    Private label2 As PropertyManagerPageLabel
    Private label3 As PropertyManagerPageLabel
    Private label5 As PropertyManagerPageLabel
    Private label6 As PropertyManagerPageLabel
    Private option20 As PropertyManagerPageOption
    Private option21 As PropertyManagerPageOption
    Private option22 As PropertyManagerPageOption
    Private double5 As PropertyManagerPageCombobox
    Private check5 As PropertyManagerPageCheckbox
    Private text10 As PropertyManagerPageCombobox
    Private 类型 As PropertyManagerPageCombobox
    Private 深度 As PropertyManagerPageNumberbox
    Private 开孔直径 As PropertyManagerPageNumberbox
    Private check13 As PropertyManagerPageCheckbox
    Private bitmapButton4 As PropertyManagerPageBitmapButton
    Private bitmapButton13 As PropertyManagerPageBitmapButton
    Private bitmapButton14 As PropertyManagerPageBitmapButton
    Private bitmapButton15 As PropertyManagerPageBitmapButton
    Private bitmapButton16 As PropertyManagerPageBitmapButton
    Private bitmapButton17 As PropertyManagerPageBitmapButton
    Private bitmapButton18 As PropertyManagerPageBitmapButton
    Private combo4 As PropertyManagerPageNumberbox
    Private label1 As PropertyManagerPageLabel

    ''' <summary>
    ''' Each constant equals the number in its name; SolidWorks names a control to the handler
    ''' callbacks by this ID, so the IDs must stay unique on the page.
    ''' </summary>
    Private Const ControlID1 As Integer = 1
    Private Const ControlID3 As Integer = 3
    Private Const ControlID4 As Integer = 4
    Private Const ControlID5 As Integer = 5
    Private Const ControlID6 As Integer = 6
    Private Const ControlID7 As Integer = 7
    Private Const ControlID8 As Integer = 8
    Private Const ControlID9 As Integer = 9
    Private Const ControlID10 As Integer = 10
    Private Const ControlID11 As Integer = 11
    Private Const ControlID12 As Integer = 12
    Private Const ControlID13 As Integer = 13
    Private Const ControlID14 As Integer = 14
    Private Const ControlID15 As Integer = 15
    Private Const ControlID16 As Integer = 16
    Private Const ControlID17 As Integer = 17
    Private Const ControlID18 As Integer = 18
    Private Const ControlID19 As Integer = 19
    Private Const ControlID20 As Integer = 20
    Private Const ControlID21 As Integer = 21
    Private Const ControlID22 As Integer = 22
    Private Const ControlID23 As Integer = 23
    Private Const ControlID24 As Integer = 24
    Private Const ControlID25 As Integer = 25
    Private Const ControlID26 As Integer = 26
    Private Const ControlID27 As Integer = 27
    Private Const ControlID28 As Integer = 28
    Private Const ControlID29 As Integer = 29
    Private Const ControlID30 As Integer = 30
    Private Const ControlID31 As Integer = 31
    Private Const ControlID32 As Integer = 32

    Private textArray As String()
    Private featureArray As Feature()
    Private swFeature As Feature
    ''' <summary>
    ''' WithEvents lets methods handle this application's events through Handles clauses; those
    ''' handlers run only while the field refers to an application.
    ''' </summary>
    Friend WithEvents swapp22222 As SolidWorks.Interop.sldworks.SldWorks
    Private m_Model As ModelDoc2
    Private m_assy As AssemblyDoc
    Private m_swSelMgr As SelectionMgr
    ''' <summary>
    ''' Also WithEvents, so assembly-document events reach this class only while assy holds a
    ''' document.
    ''' </summary>
    Friend WithEvents assy As AssemblyDoc
    Private kValue As Integer
    Private hValue As Integer
    Private PMPFlag As Boolean  '不要让它自己打开病调用用户控件,即首次打开的时候置为0   1表示用户取消  0表示确定
    ''' <summary>
    ''' Typed Object, so it can take a boxed number or a COM variant, whichever is assigned.
    ''' </summary>
    Private dDepth As Object
    Private dX As Double
    Private dY As Double
    Private dRlvPt As Double()

    ''' <summary>
    ''' At class level, Dim makes these fields private, the same as the Private declarations above;
    ''' the numbered component and model-document pairs keep two components side by side.
    ''' </summary>
    Dim mathUtil As MathUtility
    Dim m_Comp1 As Component2
    Dim m_partmodel1 As ModelDoc2
    Dim m_Comp2 As Component2
    Dim m_partmodel2 As ModelDoc2
    Private swFace As Face2
    Private selectedObject As Object
    Private mStepValArr() As Object

    Private gedaoShu As Integer '孔到边距离
    Private kongshu As Integer

    Dim mm As String
    Dim dValue As Double
    Dim bonusselect As Double()
    Dim gengxinzhongliang As Boolean
    Dim textValue1 As String
    Dim textValue2 As String
    Dim textValue3 As String

    ''' <summary>
    ''' Five option flags; as Boolean fields they start False until something sets them.
    ''' </summary>
    Dim w外形尺寸 As Boolean
    Dim w更新重量 As Boolean
    Dim w转格式 As Boolean
    Dim w厚度 As Boolean
    Dim wExtra As Boolean
#End Region
End Class
