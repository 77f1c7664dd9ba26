' Acts as the event handler for a SolidWorks PropertyManager page and keeps everything its
' callbacks need: the page, its groups and controls, two DataTables, a hosted UserControl2, an
' integer ID for each control, features and faces gathered from the model, measurement settings,
' and the SolidWorks application, document, assembly and selection objects. SolidWorks calls the
' handler interface's methods through COM and passes the integer ID of the control involved; the
' ControlID constants hold such IDs. Two fields are declared WithEvents so that Handles clauses
' can receive application and assembly events.
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.sldconstants
Imports SolidWorks.Interop.swpublished
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swcommands
Imports System.Data.SQLite

''' <summary>
''' SolidWorks invokes the handler through COM, so the class must be COM-visible or the page cannot
''' reach its callbacks.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
Public Class PropMgrHdlr
    Implements PropertyManagerPage2Handler6

    ''' <summary>
    ''' The page whose events this handler receives.
    ''' </summary>
    Private thePage As PropertyManagerPage2
    Private m_Group_Inside_Structure As PropertyManagerPageGroup
    Private m_Group_Define_Spring As PropertyManagerPageGroup
    Private m_Group_Cross_Section_Param As PropertyManagerPageGroup
    Private m_Group_End_Section_Param As PropertyManagerPageGroup
    Private m_Group_Spring_Option As PropertyManagerPageGroup
    Private m_select_Edgb As PropertyManagerPageSelectionbox
    Private m_parameter_Window As PropertyManagerPageControl
    Private m_select_datum_plane As PropertyManagerPageSelectionbox
    Private m_line_Angle As PropertyManagerPageLabel
    Private m_line_edge_length As PropertyManagerPageLabel
    Private m_line_Height As PropertyManagerPageLabel
    Private m_line_Pitch As PropertyManagerPageLabel
    Private m_option_line As PropertyManagerPageOption
    Private m_option_Helical_Surface As PropertyManagerPageOption
    Private m_option_Coil_quantity As PropertyManagerPageOption
    Private m_combo_Line As PropertyManagerPageCombobox
    Private m_checkbox_Reverse_direction As PropertyManagerPageCheckbox
    Private m_combo_section_custom As PropertyManagerPageCombobox
    Private m_combo_section_custom_size As PropertyManagerPageCombobox
    Private m_number_section_custom_param1 As PropertyManagerPageNumberbox
    Private m_number_section_custom_param2 As PropertyManagerPageNumberbox
    Private m_checkbox_parallelism As PropertyManagerPageCheckbox
    Private m_bitmap_create As PropertyManagerPageBitmapButton
    Private m_bitmap_number_top As PropertyManagerPageBitmapButton
    Private m_bitmap_number_bottom As PropertyManagerPageBitmapButton
    Private m_bitmap_Radian_top As PropertyManagerPageBitmapButton
    Private m_bitmap_Radian_bottom As PropertyManagerPageBitmapButton
    Private m_bitmap_Angle_top As PropertyManagerPageBitmapButton
    Private m_bitmap_Angle_bottom As PropertyManagerPageBitmapButton
    Private m_bitmap_Helix_to_taper As PropertyManagerPageBitmapButton
    Private m_checkbox_Modifying_tooth_side As PropertyManagerPageCheckbox
    Private m_number_Cycle As PropertyManagerPageNumberbox
    Private m_label_insert_item As PropertyManagerPageLabel
    ''' <summary>
    ''' Hosts a native window, given by its handle, inside the page.
    ''' </summary>
    Private m_window_bmp_approve As PropertyManagerPageWindowFromHandle
    Private m_button_approve As PropertyManagerPageButton
    Private m_button_cancel As PropertyManagerPageButton
    Private m_button_replace As PropertyManagerPageButton
    Private m_select_line_ske As PropertyManagerPageSelectionbox
    Private m_select_face_line_cir As PropertyManagerPageSelectionbox
    Private m_select_insert_point As PropertyManagerPageSelectionbox
    Private m_select_ref_plane As PropertyManagerPageSelectionbox
    Private m_select_dig_face As PropertyManagerPageSelectionbox
    Private m_select_rack_face As PropertyManagerPageSelectionbox
    Private m_select_datum_axis As PropertyManagerPageSelectionbox
    Private m_select_helix_long_back As PropertyManagerPageSelectionbox
    Private m_select_helix_long_side As PropertyManagerPageSelectionbox

    ''' <summary>
    ''' Two DataTables held for the handler's lifetime, each Nothing until assigned.
    ''' </summary>
    Private m_DataTable1 As DataTable
    Private m_DataTable2 As DataTable
    ''' <summary>
    ''' WithEvents lets Handles clauses subscribe to this user control's events; assigning a new
    ''' instance moves the subscriptions to it.
    ''' </summary>
    Friend WithEvents MyUserControl As UserControl2

    ''' <summary>
    ''' Each control on a page needs its own integer ID; these constants supply them, with no
    ''' constant holding 2, and 44 to 46 are declared between 30 and 31.
    ''' </summary>
    Private Const ControlID_1 As Integer = 1
    Private Const ControlID_3 As Integer = 3
    Private Const ControlID_4 As Integer = 4
    Private Const ControlID_5 As Integer = 5
    Private Const ControlID_6 As Integer = 6
    Private Const ControlID_7 As Integer = 7
    Private Const ControlID_8 As Integer = 8
    Private Const ControlID_9 As Integer = 9
    Private Const ControlID_10 As Integer = 10
    Private Const ControlID_11 As Integer = 11
    Private Const ControlID_12 As Integer = 12
    Private Const ControlID_13 As Integer = 13
    Private Const ControlID_14 As Integer = 14
    Private Const ControlID_15 As Integer = 15
    Private Const ControlID_16 As Integer = 16
    Private Const ControlID_17 As Integer = 17
    Private Const ControlID_18 As Integer = 18
    Private Const ControlID_19 As Integer = 19
    Private Const ControlID_20 As Integer = 20
    Private Const ControlID_21 As Integer = 21
    Private Const ControlID_22 As Integer = 22
    Private Const ControlID_23 As Integer = 23
    Private Const ControlID_24 As Integer = 24
    Private Const ControlID_25 As Integer = 25
    Private Const ControlID_26 As Integer = 26
    Private Const ControlID_27 As Integer = 27
    Private Const ControlID_28 As Integer = 28
    Private Const ControlID_29 As Integer = 29
    Private Const ControlID_30 As Integer = 30
    Private Const ControlID_44 As Integer = 44
    Private Const ControlID_45 As Integer = 45
    Private Const ControlID_46 As Integer = 46
    Private Const ControlID_31 As Integer = 31
    Private Const ControlID_32 As Integer = 32
    Private Const ControlID_33 As Integer = 33
    Private Const ControlID_34 As Integer = 34
    Private Const ControlID_35 As Integer = 35
    Private Const ControlID_35_2 As Integer = 35
    Private Const ControlID_36 As Integer = 36
    Private Const ControlID_37 As Integer = 37
    Private Const ControlID_38 As Integer = 38
    Private Const ControlID_39 As Integer = 39
    Private Const ControlID_40 As Integer = 40
    Private Const ControlID_41 As Integer = 41
    Private Const ControlID_42 As Integer = 42
    Private Const ControlID_43 As Integer = 43


    ''' <summary>
    ''' Both arrays start as Nothing until they are sized or assigned.
    ''' </summary>
    Private swFeatName() As String
    Private swFeat() As Feature
    Private sharedFeature As Feature

    ''' <summary>
    ''' Kept as fields so the counts persist from one page callback to the next.
    ''' </summary>
    Private selFaceCount As Integer
    Private selTotalFaceCount As Integer
    Private isMeshSensitivity As Boolean

    Private fromTextBoxValue As Object
    Private _coef As Double
    Private _intercept As Double
    Private ts() As Double

    ''' <summary>
    ''' MathUtility is the SolidWorks factory for math points, vectors and transforms.
    ''' </summary>
    Private swMathUtils As MathUtility
    Private swFromPartComp As Component2

    Private swFromPartDoc As ModelDoc2
    Private swParallelComp As Component2

    Private swParallelDoc As ModelDoc2
    Private parallelFace As Face2
    Private myBoxes() As Object
    Private faceIndex As Integer
    Private totalFaces As Integer
    Private measuredFromUnits As String

    Private selectedFaceNumeric As Double
    Private negateSelection As Boolean


    Private massProperties As String
    Private relativeTo As String
    Private computeMass As String

    ''' <summary>
    ''' Option flags are stored as fields so their state survives between page callbacks.
    ''' </summary>
    Private transActive As Boolean
    Private expandedActive As Boolean
    Private local As Boolean
    Private bboxActive As Boolean
    Private useMeshSens As Boolean

    ''' <summary>
    ''' One Face2 array for each section shape; each starts as Nothing and must be filled before
    ''' use.
    ''' </summary>
    Private mySection_custom_Antenna() As Face2
    Private mySection_custom_Drill_The_Neck() As Face2
    Private mySection_custom_Taiwan_Square() As Face2
    Private mySection_custom_Notch() As Face2
    Private mySection_custom_Rectangle() As Face2
    Private mySection_custom_Shi_Tsz() As Face2
    Private mySection_custom_Straight_On_It() As Face2
    Private mySection_custom_Y_Shape() As Face2
    Private mySection_custom_Jia_Tsz() As Face2

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses on it receive SolidWorks application events once
    ''' an SldWorks object is assigned.
    ''' </summary>
    Friend WithEvents swapp22222 As SldWorks

    Private swModel As ModelDoc2

    Private swAssy As AssemblyDoc

    Private swSelMgr As SelectionMgr

    ''' <summary>
    ''' Kept separate from swAssy, because only this WithEvents field lets Handles clauses receive
    ''' assembly events.
    ''' </summary>
    Friend WithEvents assy As AssemblyDoc

    Private swSelMgr2 As SelectionMgr
    ''' <summary>
    ''' SelectData carries options, such as the mark, used when selecting entities through the API.
    ''' </summary>
    Private swSelData As SelectData
    Private Spring_Type_input As String

    ''' <summary>
    ''' Members have explicit, non-consecutive values, so casting any other integer gives an unnamed
    ''' value rather than an error.
    ''' </summary>
    Public Enum 孔类型
        柱形沉头孔 = 14
        锥形沉头孔 = 44
        销孔 = 25
        螺纹孔 = 52
        长槽型柱形沉头孔 = 61
        长槽型锥形沉头孔 = 79
        长槽型销孔 = 69
    End Enum
End Class
