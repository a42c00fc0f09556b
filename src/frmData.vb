' A base data-entry dialog that binds one member of a DataProvider's DataSet through the form's
' CurrencyManager, then either adds a new row or edits an existing one. showFormData must run
' first: it stores the provider and member, picks insert or edit mode and shows the form modally.
' Confirm validates, ends the pending edit and asks the provider to update the row. Cancel and
' closing discard any pending edit, and delete passes the current row to the provider. The empty
' overridable members are hooks for derived forms.
Imports System.Windows.Forms
Imports System.Data

Public Class frmData
    Inherits System.Windows.Forms.Form

    Public insert As Boolean
    Public vsm As Janus.Windows.Common.VisualStyleManager
    ''' <summary>
    ''' When False, showFormData prepares the binding and mode but does not show the form.
    ''' </summary>
    Protected displayDialog As Boolean = True


#Region " Events "

    Public Event CurrentItemChanged As EventHandler
    Protected Overridable Sub OnCurrentItemChanged(ByVal e As EventArgs)
        RaiseEvent CurrentItemChanged(Me, e)
    End Sub

#End Region '//Events

#Region " Object Models "

    Private mDataProvider As DataProvider
    Private mDataMember As String
#End Region '//Object

#Region " Properties "

    ''' <summary>
    ''' Provider and member are stored before CurrencyManager is touched, because CurrencyManager
    ''' looks up the binding from DataSet and mDataMember. The field is set directly, so
    ''' OnDataProviderChanged is not raised here.
    ''' </summary>
    Public Overridable Sub showFormData(position As Integer, ByRef DP As DataProvider, dataMember As String, addNew As Boolean, ByRef vsm As Janus.Windows.Common.VisualStyleManager)

        Me.vsm = vsm
        Me.vsm.AddControl(Me, True)
        mDataMember = dataMember
        mDataProvider = DP
        insert = addNew
        If insert Then
            ' AddNew appends an uncommitted row and moves to it. Delete is hidden because that row
            ' is not yet saved.
            CurrencyManager.AddNew()
            btnElimina.Visible = False
        Else
            ' position is the index in the bound list, such as 0 for the first row.
            CurrencyManager.Position = position
            btnElimina.Visible = True
        End If
        ' ShowDialog blocks until the form closes.
        If displayDialog Then ShowDialog()
    End Sub

#Region " DataProvider "
    Public Property DataProvider() As DataProvider
        Get
            Return mDataProvider
        End Get
        Set(ByVal value As DataProvider)
            ' Raises the hook only when a different instance is assigned. Reassigning the same
            ' provider does nothing.
            If Not mDataProvider Is value Then
                mDataProvider = value
                OnDataProviderChanged()
            End If
        End Set
    End Property

#End Region '//End Data Provider

#Region " DataMember "

    Public Property DataMember() As String
        Get
            Return mDataMember
        End Get
        Set(ByVal Value As String)
            ' The new member is used at the next CurrencyManager access. Nothing is rebound here.
            mDataMember = Value
        End Set
    End Property
#End Region '//End DataMember


#Region " DataSet "
    Public ReadOnly Property DataSet() As DataSet
        Get
            ' Fails when no provider is set, unlike DataSource, which returns Nothing.
            Return mDataProvider.DataSet
        End Get
    End Property
#End Region '//End DataSet


#End Region '//Properties

#Region " Virtual Methods "

#Region " Form Settings "

    Protected Overridable Sub OnDataProviderChanged()

    End Sub

    Public Overridable Sub SaveSettings()

    End Sub

    Public Overridable Sub LoadSettings()

    End Sub

    Public ReadOnly Property DataSource() As DataSet
        Get
            If Not mDataProvider Is Nothing Then Return mDataProvider.DataSet Else Return Nothing
        End Get
    End Property

#End Region ' //Settings

#Region " IPrintable "

    Public Overridable Sub PrintPreview(ByVal ownerForm As Form)

    End Sub
    Public Overridable Sub Print()

    End Sub

#End Region ' //IPrintable

#Region " ICommandController "

    Public Overridable ReadOnly Property CurrentItem() As Object
        Get
            Return Nothing
        End Get
    End Property

    Public Overridable ReadOnly Property CanDelete() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overridable ReadOnly Property CanEdit() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overridable Sub Delete()

    End Sub

    Public Overridable Sub Edit()

    End Sub

#End Region '//ICommandController

#End Region '//Virtual Methods

#Region " Properties "

    Protected ReadOnly Property CurrencyManager() As CurrencyManager
        Get
            ' BindingContext returns the same manager for the same DataSet and member pair, so
            ' every access shares one position and pending edit.
            Return CType(Me.BindingContext.Item(DataSet, mDataMember), CurrencyManager)
        End Get
    End Property

    Public ReadOnly Property DataRow() As DataRow
        Get
            Dim objItem As Object = CurrencyManager.Current
            If TypeOf objItem Is DataRowView Then
                Return objItem.Row
            Else
                Return Nothing
            End If
        End Get
    End Property

    Public ReadOnly Property DataRowView() As DataRowView
        Get
            Dim objItem As Object = CurrencyManager.Current
            If TypeOf objItem Is DataRowView Then
                Return DirectCast(objItem, DataRowView)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region '//Properties

#Region " Virtual Methods "

    Protected Overridable Function ValidateData() As Boolean
        Return True
    End Function
#End Region '//Virtual Methods

#Region " Public Methods "

    Public Overridable Function UpdateChanges() As Boolean


        ' On failed validation the pending edit stays and the form remains open.
        If Not ValidateData() Then Return False
        Try
            ' Pushes the bound controls' values into the row. Without this, the provider would
            ' receive the row without the user's changes.
            CurrencyManager.EndCurrentEdit()
            Return mDataProvider.UpdateDataRow(DirectCast(CurrencyManager.Current, DataRowView).Row)
        Catch ex As Exception
            ' Any exception is shown and reported as False, so the confirm handler keeps the
            ' dialog open.
            MessageBox.Show(ex.Message, "Non riesco a fare l'update della riga!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

#End Region '//Public Methods

#Region "Button Conferma"
    Private Sub btnConferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConferma.Click
        If UpdateChanges() Then
            Me.Close()
        End If
    End Sub
#End Region

#Region "Button Annulla"
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        ' For a row created by AddNew, cancelling the edit removes it again.
        CurrencyManager.CancelCurrentEdit()
        Me.Close()
    End Sub
#End Region
#Region "Button Elimina"
    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        ' The form closes only when the provider reports success.
        If Me.DataProvider.DeleteDataRow(DirectCast(CurrencyManager.Current, DataRowView).Row) Then
            Me.Close()
        End If
    End Sub
#End Region
    Private Sub frmData_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Without a provider, CurrencyManager could not resolve DataSet. After a confirmed save
        ' the edit has already ended, so this cancel has nothing to undo.
        If Not Me.DataProvider Is Nothing Then
            CurrencyManager.CancelCurrentEdit()

        End If

    End Sub

End Class
