''' <summary>
''' Holds one named folder view: its content view type, layout name, selection flag and reading pane
''' location, each settable after construction.
''' </summary>
Public Class FolderView
	Private mViewName As String
	Private mContentViewType As ContentViewType
	Private mLayoutName As String
    Private bSelected As Boolean
	''' <summary>
	''' The constructor takes no location, so the pane stays Off until a caller sets
	''' ReadingPaneLocation.
	''' </summary>
	Private mReadingPaneLocation As ReadingPaneLocation = ReadingPaneLocation.Off
	Public Sub New(viewName As String, contentViewType As ContentViewType, layoutName As String)
		Me.mViewName = viewName
		Me.mContentViewType = contentViewType
		Me.mLayoutName = layoutName
	End Sub
    Public Property Selected() As Boolean
        Get
            Return bSelected
        End Get
        Set(ByVal value As Boolean)
            bSelected = value
        End Set
    End Property
	Public Property ViewName() As String
		Get
			Return mViewName
		End Get
		Set(value As String)
			mViewName = value
		End Set
	End Property
	Public Property ContentViewType() As ContentViewType
		Get
			Return mContentViewType
		End Get
		Set(value As ContentViewType)
			mContentViewType = value
		End Set
	End Property
	Public Property LayoutName() As String
		Get
			Return mLayoutName
		End Get
		Set(value As String)
			mLayoutName = value
		End Set
	End Property
	Public Property ReadingPaneLocation() As ReadingPaneLocation
		Get
			Return mReadingPaneLocation
		End Get
		Set(value As ReadingPaneLocation)
			mReadingPaneLocation = value
		End Set
	End Property
End Class

''' <summary>
''' Keeps FolderView items in insertion order with zero-based indexes.
''' </summary>
Public Class FolderViewCollection
	Inherits System.Collections.CollectionBase
	''' <summary>
	''' List.Add goes through CollectionBase, which rejects Nothing with ArgumentNullException;
	''' adding the same view twice stores it twice.
	''' </summary>
	Public Sub Add(view As FolderView)
		List.Add(view)
	End Sub
	Default Public ReadOnly Property Item(index As Integer) As FolderView
		Get
			' An index outside 0 to Count-1 throws ArgumentOutOfRangeException.
			Return CType(List(index), FolderView)
		End Get
	End Property
	Public Function Contains(view As FolderView) As Boolean
		' FolderView does not override Equals, so only the same instance matches, not a view with
		' equal values.
		Return List.Contains(view)
	End Function
End Class
