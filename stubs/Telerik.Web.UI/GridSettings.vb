' Stand-in for Telerik's grid settings, written for the auditing page: the settings objects that
' its markup fills. Those that only tune client script are kept as plain values.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' Like GridPagerMode and AnimationType below, this enum keeps only a few of the members
    ''' Telerik defines; Telerik's GridKnownFunction also has others, such as StartsWith and
    ''' EqualTo.
    ''' </summary>
    Public Enum GridKnownFunction
        NoFilter
        Contains
    End Enum

    Public Enum GridPagerMode
        NextPrev
        NumericPages
        NextPrevAndNumeric
    End Enum

    Public Enum AnimationType
        None
        Linear
        OutQuint
    End Enum

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean = True
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowResizeToFit As Boolean
        Public Property AllowColumnResize As Boolean
        Public Property AllowRowResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
        Public Property ClipCellContentOnResize As Boolean
        Public Property EnableRealTimeResize As Boolean
    End Class

    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Swap
            Reorder
        End Enum

        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public Property EnableRowHoverStyle As Boolean
        Public ReadOnly Property Selecting As New GridSelecting
        Public ReadOnly Property Resizing As New GridResizing
    End Class

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
    End Class

    Public Class GridExportSettings
        Public Property IgnorePaging As Boolean
        Public Property FileName As String = "RadGridExport"
    End Class

End Namespace
