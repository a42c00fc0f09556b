Imports Janus.Windows.UI.CommandBars
Public Class ContentViewControl
    Inherits System.Windows.Forms.UserControl

#Region " For UI Designer "
    Public Overridable ReadOnly Property cmdManager() As UICommandManager
        Get
            Return Nothing
        End Get
    End Property
#End Region

#Region "View"
    Private mDataProvider As DataProvider
    Private ssql As String
    Private sTableName As String
    Public ReadOnly Property sql() As String
        Get
            Return ssql
        End Get
    End Property

    Public ReadOnly Property tableName() As String
        Get
            Return sTableName
        End Get
    End Property
    ''' <summary>
    ''' This only stores the query and table name; it runs no query.
    ''' </summary>
    Public Sub view(ByVal ssql As String, ByVal tableName As String)
        ' Me. is required because the parameter ssql shadows the field; without it the assignment
        ' would only write to the parameter.
        Me.ssql = ssql
        Me.sTableName = tableName
    End Sub
#End Region

#Region " Event "
    Public Event getFocusEvent()

    ''' <summary>
    ''' A derived class cannot RaiseEvent a base-class event in VB, so subclasses must go through
    ''' this method to fire getFocusEvent.
    ''' </summary>
    Protected Sub raiseGetFocusEvent()
        RaiseEvent getFocusEvent()
    End Sub

    '''<summary>Fires when the current item changes</summary>
    Public Event CurrentItemChanged As EventHandler

    '''<summary>Override to handle after the current item changes</summary>
    Protected Overridable Sub OnCurrentItemChanged(ByVal e As EventArgs)
        ' This is the only way a subclass can raise CurrentItemChanged; with no handlers attached,
        ' nothing happens.
        RaiseEvent CurrentItemChanged(Me, e)
    End Sub

#End Region

#Region " Data Provider "

    Public Property DataProvider() As DataProvider
        Get
            Return Me.mDataProvider
        End Get
        Set(ByVal Value As DataProvider)
            ' Only a different instance triggers OnDataProviderChanged; reassigning the same
            ' provider is a no-op, while setting Nothing over a provider still fires it.
            If Not Me.mDataProvider Is Value Then

                Me.mDataProvider = Value
                Me.OnDataProviderChanged()
            End If
        End Set
    End Property

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Protected Overridable Sub OnDataProviderChanged()

    End Sub

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Public Overridable Sub SaveSettings()

    End Sub

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Public Overridable Sub LoadSettings(Optional ByVal key As String = "Default")

    End Sub

    '''<summary>Implement to return status bar information</summary>
    Public Overridable ReadOnly Property StatusBarInfo() As String
        Get
            Return ""
        End Get
    End Property

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Public Overridable Function UpdateChanges() As Boolean
        ' With nothing to save, the base reports success.
        Return True
    End Function

    '''<summary>Returns this as a class of objects from this solution</summary>
    '''<remarks>A shortcut to accessing the DataProvider.Dataset property and casting it as a Contact</remarks>
    Public ReadOnly Property DataSource() As Contact
        Get
            If Not mDataProvider Is Nothing Then
                ' CType throws if DataSet is not a Contact; a Nothing DataSet yields Nothing.
                Return CType(mDataProvider.DataSet, Contact)
            Else
                Return Nothing
            End If
        End Get
    End Property


#End Region

#Region " View Changes, based on 4 types of view "

    Public Enum ContentViewType
        DashBoard = 0
        GridView = 1
        ScheduleView = 2
        TimelineView = 3
    End Enum

    '''<summary>Allows you to take specific action when the folder view changes</summary>
    Protected Overridable Sub OnFolderViewChanged()

    End Sub

    '''<summary>Allows the parent form to check items (based on the current view type) without discriminating the content view type</summary>
    Public Overridable ReadOnly Property ItemCount() As Integer
        Get
            ' -1 can never be a real count, so callers can tell a view that does not count items
            ' from an empty one (0).
            Return -1
        End Get
    End Property

    '''<summary>Allows the parent form to see if the view is printable or not</summary>
    '''<remarks>Default to false; classes that inherit from this class can be printed. Just set this property equal to true</remarks>
    Public Overridable ReadOnly Property Printable() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Public Overridable Sub PrintPreview(ByVal ownerForm As Form)

    End Sub

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Public Overridable Sub Print()

    End Sub

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Public Overridable ReadOnly Property CurrentItem() As Object
        Get
            Return Nothing
        End Get
    End Property

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Public Overridable ReadOnly Property CanDelete() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>Implemented by classes inheriting from ContentViewControl</summary>
    Public Overridable ReadOnly Property CanEdit() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>Implemented by classes inheriting from ContentViewControl to return their predefinied views</summary>
    Public Overridable Function GetDefinedViews() As FolderView()
        Dim views(0) As FolderView
        ' The base class has no predefined views and returns Nothing, not an empty array.
        Return Nothing
    End Function

    '''<summary>Call this to set a view or theme or whatever</summary>
    Public Overridable Sub setView(ByVal folderView As FolderView)

    End Sub

    '''<summary>Handle a command pressed event from a UICommandManager</summary>
    '''<param name="e">Pass through the CommandEventArgs from the UICommandManager.CommandClick event</param>
    Public Overridable Function cmdPress(ByVal e As CommandEventArgs) As Boolean
        ' The base class handles no command and always reports False.
        Return False
    End Function

    '''<summary>Delete is called</summary>
    Public Overridable Sub Delete()

    End Sub

    '''<summary>Edit is called</summary>
    '''<remarks>Simply begin the edit. Code inheriting from this class should handle updating the list when editing is complete.</remarks>
    Public Overridable Sub Edit()

    End Sub


    ''' <summary>
    ''' The getter returns nothing explicitly, so the base reports the enum default, DashBoard (0),
    ''' until a derived class overrides it.
    ''' </summary>
    Public Overridable ReadOnly Property getContetViewType() As ContentViewType
        Get
        End Get
    End Property

#End Region


End Class
