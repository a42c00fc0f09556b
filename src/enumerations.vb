''' <summary>
''' Describes the type of views
''' </summary>
''' <remarks></remarks>
Public Enum ContentViewType
    DashBoard
    GridView
    ScheduleView
    TimelineView
End Enum

''' <summary>
''' Reading pan location
''' </summary>
''' <remarks></remarks>
Public Enum ReadingPaneLocation
    Off
    Bottom
    Right
End Enum
''' <summary>
''' Enumeration of all available features.
'''
''' </summary>
''' <remarks></remarks>
Public Enum FolderFeatures
    ''' <summary>
    ''' Bit flags that combine with Or; All = 7 is NewItem 4 + ReadingPane 2 + MultipleViews 1.
    ''' </summary>
    None = 0
    MultipleViews = 1
    ReadingPane = 2
    NewItem = 4
    All = 7
End Enum

''' <summary>
''' describes when load records.
''' </summary>
''' <remarks></remarks>
Public Enum FolderLoadMode
    Never
    CurrentFolder
    Always
End Enum
