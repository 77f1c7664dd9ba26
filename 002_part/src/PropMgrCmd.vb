' Holds the inputs and SolidWorks context for a command: the application, document, feature, macro
' feature data and component; sizes and cone values as Doubles; type and option flags as Longs;
' and selection arrays. The Public fields are the ones other classes may set directly.
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.sldconstants
Imports SolidWorks.Interop.swpublished
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swcommands


Public Class PropMgrCmd

    Private m_swApp As SldWorks
    Private m_ModelDoc As ModelDoc2
    Private m_Feature As Feature
    Private m_FeatureData As MacroFeatureData
    Private m_Component As Component2
    Private m_AddinContext As SwAddin
    Private m_InstName As String
    Public m_SpringType As Long
    Public m_DefineType As Long
    Public m_ProfileType As Long
    Private m_Height As Double
    Private m_Pitch As Double
    Private m_Revolution As Double
    Private m_sectionSize1 As Double
    Private m_sectionSize2 As Double
    Private m_sectionSize3 As Double
    Private m_StartConeLength As Double
    Private m_StartConePitch As Double
    Private m_StartConeRevolutions As Double
    Private m_EndConeLength As Double
    Private m_EndConePitch As Double
    Private m_EndConeRevolutions As Double
    Private m_TaperAngle As Double
    Private m_ExtraParam As Double
    ''' <summary>
    ''' The fields from m_TaperOutward through m_ShowTempBody are 64-bit Long flags, distinct from
    ''' the Boolean EnableShowTempBody.
    ''' </summary>
    Public m_TaperOutward As Long
    Public m_Direction As Long
    Public m_RightHand As Long
    Public m_Ground As Long
    Public m_ShowTempBody As Long
    Public m_EndTypeS As Long
    Public m_EndTypeE As Long
    Public m_sketchSel As Object
    ''' <summary>
    ''' These arrays have no bounds yet and stay Nothing until they are ReDim'd or assigned.
    ''' </summary>
    Private m_selection() As Object
    Private m_swReference() As Feature
    Private m_swReferVar() As Long
    Public m_SelTypes As Object
    Public m_SelItems_num As Long
    Public m_EditDefinition As Long
    Dim mySpring As Spring
    Dim myUtils As Utility
    Private m_Root() As Body2

    Public EnableShowTempBody As Boolean


End Class
