' IComparer holding a sort key (name, extension or creation time) and an order.
Partial Public Class SortFile
    Implements IComparer

    Private mSortOption As SortOption
    Private mOrderOption As OrderOption
End Class

Public Enum SortOption
    FileName = 0
    Extension = 1
    CreationTime = 2
End Enum
