' Stand-in for Janus.Windows.GridEX.EditControls (MultiColumnCombo on ComboBox, EditBox on TextBox).
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Janus.Windows.GridEX.EditControls

    ''' <summary>A drop-down list of the rows of DataSource/DataMember; Value is the ValueMember field of the chosen row.</summary>
    Public Class MultiColumnCombo
        Inherits ComboBox
        Implements ISupportInitialize
        Private _source As Object
        Private _member As String = ""
        Private _pending As Object

        Public Event ValueChanged As EventHandler

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        ''' <summary>
        ''' DesignTimeLayout is stored here but never read, and the list shows one text per row,
        ''' whereas the library combo uses that layout to build a drop-down grid with several
        ''' columns.
        ''' </summary>
        Public Property DesignTimeLayout As GridEXLayout

        Public Shadows Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                Rebind()
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return _member
            End Get
            Set(value As String)
                _member = If(value, "")
                Rebind()
            End Set
        End Property

        Private Sub Rebind()
            If _source Is Nothing Then
                MyBase.DataSource = Nothing
                Return
            End If
            Try
                MyBase.DataSource = ListBindingHelper.GetList(_source, _member)
            Catch
                MyBase.DataSource = Nothing
            End Try
            ApplyPending()
        End Sub

        <Bindable(True)>
        Public Property Value As Object
            Get
                If SelectedIndex < 0 Then Return If(_pending, DBNull.Value)
                Return If(ValueMember <> "", SelectedValue, SelectedItem)
            End Get
            Set(v As Object)
                _pending = If(TypeOf v Is DBNull, Nothing, v)
                ApplyPending()
            End Set
        End Property

        Private Sub ApplyPending()
            If _pending Is Nothing Then
                If Items.Count > 0 Then SelectedIndex = -1
                Return
            End If
            If ValueMember = "" OrElse Items.Count = 0 Then Return
            Try
                SelectedValue = _pending
                If SelectedIndex >= 0 Then _pending = Nothing
            Catch
            End Try
        End Sub

        Protected Overrides Sub OnValueMemberChanged(e As EventArgs)
            MyBase.OnValueMemberChanged(e)
            ApplyPending()
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class EditBox
        Inherits TextBox
    End Class
End Namespace
