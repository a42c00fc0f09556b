''' <summary>
''' Base for controls that show data from a DataSet: it holds the data source, a member name and
''' several flags, and each setter calls an overridable On...Changed hook that does nothing here, so
''' subclasses react by overriding it. Most setters call their hook only when the value really
''' changes, but the dataMember setter calls it on every assignment. AddBinding and AddComboBinding
''' bind a control property to the stored DataSet, so DataSource must be set before they are called.
''' If it is not set, the control is disabled instead of bound.
''' </summary>
Public Class DataControl
    Private mDataSource As DataSet
    Private mDataMember As String
    Property DataSource() As DataSet
        Get
            Return mDataSource
        End Get
        Set(ByVal Value As DataSet)
            ' Compares references, so assigning the same DataSet again does not call
            ' OnDataSourceChanged.
            If mDataSource IsNot Value Then
                mDataSource = Value
                OnDataSourceChanged()
            End If
        End Set
    End Property

    Property dataMember() As String
        Get
            Return mDataMember
        End Get
        Set(ByVal value As String)
            mDataMember = value
            OnDataMemberChanged()
        End Set
    End Property

    Protected Overridable Sub OnDataSourceChanged()
    End Sub

    Protected Overridable Sub OnDataMemberChanged()
    End Sub

    Private mAllowEdit As Boolean = True
    Property AllowEdit() As Boolean
        Get
            Return mAllowEdit
        End Get
        Set(ByVal Value As Boolean)
            If mAllowEdit <> Value Then
                mAllowEdit = Value
                OnAllowEditChanged()
            End If
        End Set
    End Property

    Protected Overridable Sub OnAllowEditChanged()
    End Sub

    Protected Sub AddComboBinding(ByRef dsCmb As Object, ByVal display As String, ByVal value As String, ByVal control As ComboBox, ByVal propertyName As String, ByVal dataMember As String)

        control.DataSource = dsCmb
        control.DisplayMember = display
        control.ValueMember = value
        AddBinding(control, propertyName, dataMember)
        ' Mono's ComboBox matches SelectedValue with Equals: the bound value is shown as text, the type of the value column (Desvar.Tag).
        If control.DataBindings.Count > 0 Then
            AddHandler control.DataBindings(0).Format, Sub(sender As Object, e As ConvertEventArgs) e.Value = Convert.ToString(e.Value)
            ' Re-reads the source value so the binding made before the handler was attached is
            ' shown through the new string format.
            control.DataBindings(0).ReadValue()
        End If
    End Sub

    Protected Sub AddBinding(ByVal control As Control, ByVal propertyName As String, ByVal dataMember As String)
        'Bind the property to the value of dataMember in the Dataset.

        control.DataBindings.Clear()

        If IsNothing(mDataSource) Then
            ' AddBinding does not re-enable the control later.
            control.Enabled = False
        Else
            control.DataBindings.Add(propertyName, mDataSource, dataMember)
        End If
    End Sub

    Private mIsAddNew As Boolean = False
    Property IsAddNew As Boolean
        Get
            Return mIsAddNew
        End Get
        Set(ByVal Value As Boolean)
            If mIsAddNew <> Value Then
                mIsAddNew = Value
                OnIsAddNewChanged()
            End If
        End Set
    End Property

    Protected Overridable Sub OnIsAddNewChanged()
    End Sub

    Private mUseTabBackground As Boolean = False
    Property UseTabBackground As Boolean
        Get
            Return mUseTabBackground
        End Get
        Set(ByVal Value As Boolean)
            If mUseTabBackground <> Value Then
                mUseTabBackground = Value
                OnUseTabBackgroundChanged()
            End If
        End Set
    End Property

    Protected Overridable Sub OnUseTabBackgroundChanged()
    End Sub

    ''' <summary>
    ''' Subclasses can override this to report a size other than the control's own Size.
    ''' </summary>
    Overridable ReadOnly Property FullSize() As Size
        Get
            Return Me.Size
        End Get
    End Property

End Class
