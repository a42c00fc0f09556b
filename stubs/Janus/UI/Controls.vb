' Stand-in for Janus.Windows.UI, .Tab, .EditControls, .CalendarCombo and .Common, built on TabControl, Button, GroupBox and DateTimePicker.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Janus.Windows.UI
    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum VisualStyle
        Office2007
    End Enum
End Namespace

Namespace Janus.Windows.UI.Tab
    Public Enum TabVisualStyle
        Office2003
    End Enum

    Public Class UITab
        Inherits TabControl
        Implements ISupportInitialize
        Private offset As Integer

        Public Property VisualStyle As TabVisualStyle

        ''' <summary>Space before the first tab.</summary>
        Public Property FirstTabOffset As Integer
            Get
                Return offset
            End Get
            Set(value As Integer)
                offset = value
                ' TabControl.Padding sets the margin around the text of every tab, not only the
                ' space before the first one, so a nonzero offset widens each tab here; the 6 is
                ' the WinForms default horizontal padding, which an offset of zero leaves in
                ' place.
                Padding = New System.Drawing.Point(6 + value, Padding.Y)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UITabPage
        Inherits TabPage
    End Class
End Namespace

Namespace Janus.Windows.EditControls
    Public Enum BackgroundStyle
        Custom
        ControlContainer
    End Enum

    Public Enum FrameStyle
        NoTopBorder
    End Enum

    Public Class UIButton
        Inherits Button
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Public Property BackgroundStyle As BackgroundStyle
        Public Property FrameStyle As FrameStyle
        Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.CalendarCombo
    ''' <summary>A date picker whose bindable Value also takes DBNull (shown unchecked).</summary>
    Public Class CalendarCombo
        Inherits DateTimePicker

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        <Bindable(True)>
        Public Shadows Property Value As Object
            Get
                If ShowCheckBox AndAlso Not Checked Then Return DBNull.Value
                Return MyBase.Value
            End Get
            Set(v As Object)
                If v Is Nothing OrElse IsDBNull(v) Then
                    ShowCheckBox = True
                    Checked = False
                    Return
                End If
                Dim d = CDate(v)
                If d < MinDate Then d = MinDate
                If d > MaxDate Then d = MaxDate
                MyBase.Value = d
                If ShowCheckBox Then Checked = True
            End Set
        End Property
    End Class
End Namespace

Namespace Janus.Windows.Common
    Public Enum VisualStyle
        Office2003
    End Enum

    ''' <summary>Keeps the controls given a common look; the stand-in leaves their look as it is.</summary>
    Public Class VisualStyleManager
        Inherits Component
        Private ReadOnly list As New Dictionary(Of Control, Boolean)

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub AddControl(control As Control, includeChildren As Boolean)
            If control Is Nothing OrElse list.ContainsKey(control) Then Return
            list(control) = includeChildren
            AddHandler control.Disposed, Sub(s, e) list.Remove(control)
        End Sub
    End Class
End Namespace
