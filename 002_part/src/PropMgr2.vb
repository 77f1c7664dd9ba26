' Holds the state of a SolidWorks PropertyManager page: the application, model document and
' feature it works on, the page itself, its PropMgrCmd and PropMgrHdlr2 partners, and the groups,
' labels, combo boxes, number boxes and check boxes on it. Every combo, number and check box is
' Public so other classes can read and set it. The selection box, the main, section and cone-angle
' groups and two labels are Private.
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.sldconstants
Imports SolidWorks.Interop.swpublished
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swcommands

Public Class PropMgr2
    Private m_swApp As SldWorks
    Private m_ModelDoc As ModelDoc2
    Private m_Feature As Feature
    Private m_Pane As PropertyManagerPage2
    Private m_Cmd As PropMgrCmd
    Private m_AddinContext As SwAddin
    ''' <summary>
    ''' PropMgrHdlr2 keeps a PropMgr2 in its m_parent field, so the page and the handler can refer
    ''' to each other.
    ''' </summary>
    Private m_Handler As PropMgrHdlr2
    Private m_Group_Main As PropertyManagerPageGroup
    Private m_select_datumFace As PropertyManagerPageSelectionbox
    Private m_label_Basic_Type As PropertyManagerPageLabel
    Public m_Combo_Basic_Type As PropertyManagerPageCombobox
    Private m_label_Define_Method As PropertyManagerPageLabel
    Public m_Combo_Define_Method As PropertyManagerPageCombobox
    Public m_Height_ctrl As PropertyManagerPageNumberbox
    Public m_Pitch_ctrl As PropertyManagerPageNumberbox
    Public m_Revolution_ctrl As PropertyManagerPageNumberbox
    Private m_group_section As PropertyManagerPageGroup
    Public m_Combo_Section_Profile As PropertyManagerPageCombobox
    Public m_secparam1_ctrl As PropertyManagerPageNumberbox
    Public m_secparam2_ctrl As PropertyManagerPageNumberbox
    Public m_secparam3_ctrl As PropertyManagerPageNumberbox
    Public m_Group_End_Specification As PropertyManagerPageGroup
    Public m_Label_Start_Section As PropertyManagerPageLabel
    ''' <summary>
    ''' The start and end sections each have the same set of controls: an end-type combo box plus
    ''' pitch, revolution and length number boxes.
    ''' </summary>
    Public m_Combo_Start_EndType As PropertyManagerPageCombobox
    Public m_Start_Pitch_ctrl As PropertyManagerPageNumberbox
    Public m_Start_Revolution_ctrl As PropertyManagerPageNumberbox
    Public m_Start_Length_ctrl As PropertyManagerPageNumberbox
    Public m_Label_End_Section As PropertyManagerPageLabel
    Public m_Combo_End_EndType As PropertyManagerPageCombobox
    Public m_End_Pitch_ctrl As PropertyManagerPageNumberbox
    Public m_End_Revolution_ctrl As PropertyManagerPageNumberbox
    Public m_End_Length_ctrl As PropertyManagerPageNumberbox
    Private m_Group_ConeAngle As PropertyManagerPageGroup
    Public m_Angle_ctrl As PropertyManagerPageNumberbox
    Public m_Check_Taper_Outward As PropertyManagerPageCheckbox
    Public m_Check_Direction As PropertyManagerPageCheckbox
    Public m_Check_Right_Spin As PropertyManagerPageCheckbox
    Public m_Check_Ground As PropertyManagerPageCheckbox
    Public m_Check_DisplayTempBody As PropertyManagerPageCheckbox
End Class
