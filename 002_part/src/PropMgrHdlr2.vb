' Page handler tied to a PropMgr2 parent that tracks the active control ID and a Boolean
' m_stillIn.
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.sldconstants
Imports SolidWorks.Interop.swpublished
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swcommands

Public Class PropMgrHdlr2
    Implements PropertyManagerPage2Handler2
    Dim m_parent As PropMgr2
    Dim m_activeID As Integer
    Dim m_stillIn As Boolean
End Class
