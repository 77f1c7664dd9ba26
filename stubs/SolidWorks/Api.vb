' Stand-in for the SolidWorks API (SolidWorks is a CAD system that is not served here): the types
' that 自制工具 declares, without members, and the two members that the host calls on an add-in.
Namespace SolidWorks.Interop.sldworks
    Public Class SldWorks
    End Class
    Public Interface ModelDoc2
    End Interface
    Public Interface AssemblyDoc
    End Interface
    Public Interface PartDoc
    End Interface
    Public Interface DrawingDoc
    End Interface
    Public Interface Face2
    End Interface
    Public Interface Feature
    End Interface
    Public Interface Component2
    End Interface
    Public Interface Body2
    End Interface
    Public Interface MathUtility
    End Interface
    Public Interface MathPoint
    End Interface
    Public Interface MathTransform
    End Interface
    Public Interface SelectionMgr
    End Interface
    Public Interface SelectData
    End Interface
    Public Interface Mouse
    End Interface
    Public Interface Sheet
    End Interface
    Public Interface SketchLine
    End Interface
    Public Interface SketchPoint
    End Interface
    Public Interface FeatureFolder
    End Interface
    Public Interface ModelView
    End Interface
    Public Interface ModelDocExtension
    End Interface
    Public Interface MacroFeatureData
    End Interface
    Public Interface DisplayDimension
    End Interface
    Public Interface Callout
    End Interface
    Public Interface BomTableAnnotation
    End Interface
    Public Interface IFrame
    End Interface
    Public Interface ICommandManager
    End Interface
    Public Interface PropertyManagerPage2
    End Interface
    Public Interface PropertyManagerPageControl
    End Interface
    Public Interface PropertyManagerPageGroup
    End Interface
    Public Interface PropertyManagerPageLabel
    End Interface
    Public Interface PropertyManagerPageCombobox
    End Interface
    Public Interface PropertyManagerPageNumberbox
    End Interface
    Public Interface PropertyManagerPageCheckbox
    End Interface
    Public Interface PropertyManagerPageSelectionbox
    End Interface
    Public Interface PropertyManagerPageOption
    End Interface
    Public Interface PropertyManagerPageButton
    End Interface
    Public Interface PropertyManagerPageBitmapButton
    End Interface
    Public Interface PropertyManagerPageWindowFromHandle
    End Interface
End Namespace

Namespace SolidWorks.Interop.swpublished
    Public Interface SwAddin
        Function ConnectToSW(ThisSW As Object, Cookie As Integer) As Boolean
        Function DisconnectFromSW() As Boolean
    End Interface
    ''' <summary>
    ''' This interface declares no members here, while the SolidWorks interface declares the page
    ''' callbacks a handler must implement, so a class implementing it compiles here without them.
    ''' </summary>
    Public Interface PropertyManagerPage2Handler6
    End Interface
    Public Interface PropertyManagerPage2Handler2
    End Interface
End Namespace

Namespace SolidWorksTools
    Public Class BitmapHandler
    End Class
End Namespace
