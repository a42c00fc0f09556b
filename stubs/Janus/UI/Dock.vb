' Stand-in for Janus.Windows.UI.Dock, built on Panel.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Janus.Windows.UI.Dock

    Public Enum PanelDockStyle
        Left = 0
        Right = 1
        Top = 2
        Bottom = 3
        Fill = 4
    End Enum

    Public Enum PanelGroupStyle
        HorizontalTiles = 0
    End Enum

    Public Enum PanelInnerAreaStyle
        UseFormatStyle
        GroupBoxInactive
    End Enum

    Public Enum PanelVisualStyle
        Office2003
    End Enum

    Public Enum ScrollMode
        Automatic
    End Enum

    ''' <summary>Panels of a manager or a group; adding a panel twice keeps one.</summary>
    Public Class UIPanelCollection
        Inherits Collection(Of UIPanelBase)
        Private ReadOnly owner As UIPanelGroup
        Friend Sub New(owner As UIPanelGroup)
            Me.owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UIPanelBase)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If owner IsNot Nothing Then
                item.Dock = DockStyle.None
                owner.Controls.Add(item)
                owner.PerformLayout()
            End If
        End Sub
        Friend Function Find(id As Guid) As UIPanelBase
            For Each p In Me
                If p.Id = id Then Return p
                Dim g = TryCast(p, UIPanelGroup)
                If g IsNot Nothing Then
                    Dim c = g.Panels.Find(id)
                    If c IsNot Nothing Then Return c
                End If
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>A captioned panel: the caption bar shows Text.</summary>
    Public MustInherit Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize
        Protected ReadOnly Caption As New Label()
        Private capVisible As InheritableBoolean

        Public Sub New()
            Caption.Dock = DockStyle.Top
            Caption.Height = 20
            Caption.TextAlign = ContentAlignment.MiddleLeft
            Caption.BackColor = SystemColors.ActiveCaption
            Caption.ForeColor = SystemColors.ActiveCaptionText
            Caption.Font = New Font(Font, FontStyle.Bold)
            Controls.Add(Caption)
        End Sub

        Public Property Id As Guid
        ''' <summary>Share of the group's height, set by the manager's panel info.</summary>
        Friend Property TileSize As Integer

        Public Property CaptionVisible As InheritableBoolean
            Get
                Return capVisible
            End Get
            Set(value As InheritableBoolean)
                capVisible = value
                Caption.Visible = value <> InheritableBoolean.False
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Caption.Text = value
            End Set
        End Property

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Dock = DockStyle.Fill AndAlso Parent IsNot Nothing Then BringToFront()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UIPanel
        Inherits UIPanelBase
        Private inner As UIPanelInnerContainer
        Private area As PanelInnerAreaStyle

        Public Property AllowResize As InheritableBoolean

        Public Property InnerAreaStyle As PanelInnerAreaStyle
            Get
                Return area
            End Get
            Set(value As PanelInnerAreaStyle)
                area = value
                BorderStyle = If(value = PanelInnerAreaStyle.GroupBoxInactive, BorderStyle.FixedSingle, BorderStyle.None)
            End Set
        End Property

        ''' <summary>The container fills the panel below the caption.</summary>
        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return inner
            End Get
            Set(value As UIPanelInnerContainer)
                If inner IsNot Nothing AndAlso inner IsNot value Then Controls.Remove(inner)
                inner = value
                If value Is Nothing Then Return
                value.Dock = DockStyle.Fill
                Controls.Add(value)
                value.BringToFront()
            End Set
        End Property
    End Class

    ''' <summary>Holds panels and tiles them top to bottom.</summary>
    Public Class UIPanelGroup
        Inherits UIPanelBase
        Private ReadOnly children As UIPanelCollection

        Public Sub New()
            children = New UIPanelCollection(Me)
        End Sub

        Public Property StaticGroup As Boolean
        Friend Property GroupStyle As PanelGroupStyle
        Public ReadOnly Property Panels As UIPanelCollection
            Get
                Return children
            End Get
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If children Is Nothing OrElse children.Count = 0 Then Return
            Dim r = DisplayRectangle
            If Caption.Visible Then r = New Rectangle(r.X, r.Y + Caption.Height, r.Width, Math.Max(0, r.Height - Caption.Height))
            Dim shown As New List(Of UIPanelBase)
            Dim total = 0
            For Each p In children
                If p.Parent Is Me Then shown.Add(p) : total += Math.Max(1, If(p.TileSize > 0, p.TileSize, p.Height))
            Next
            Dim y = r.Y
            For i = 0 To shown.Count - 1
                Dim p = shown(i)
                Dim h = If(i = shown.Count - 1, r.Bottom - y, CInt(r.Height * Math.Max(1, If(p.TileSize > 0, p.TileSize, p.Height)) / total))
                p.SetBounds(r.X, y, r.Width, Math.Max(0, h))
                y += h
            Next
        End Sub
    End Class

    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

    ''' <summary>Docks its panels into ContainerControl as the last panel-info block says.</summary>
    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly list As New UIPanelCollection(Nothing)
        Private ReadOnly pending As New List(Of Action)

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ContainerControl As Control
        Public ReadOnly Property Panels As UIPanelCollection
            Get
                Return list
            End Get
        End Property

        Public Sub BeginPanelInfo()
            pending.Clear()
        End Sub

        Public Sub AddDockPanelInfo(id As Guid, dock As PanelDockStyle, size As Size, visible As Boolean)
            pending.Add(Sub() DockPanel(list.Find(id), dock, size, visible))
        End Sub

        Public Sub AddDockPanelInfo(id As Guid, groupStyle As PanelGroupStyle, dock As PanelDockStyle, staticGroup As Boolean, size As Size, visible As Boolean)
            pending.Add(Sub()
                            Dim g = TryCast(list.Find(id), UIPanelGroup)
                            If g Is Nothing Then Return
                            g.GroupStyle = groupStyle
                            g.StaticGroup = staticGroup
                            DockPanel(g, dock, size, visible)
                        End Sub)
        End Sub

        Public Sub AddDockPanelInfo(id As Guid, parentId As Guid, size As Integer, visible As Boolean)
            pending.Add(Sub()
                            Dim p = list.Find(id)
                            If p Is Nothing Then Return
                            p.TileSize = size
                            p.Visible = visible
                            If p.Parent IsNot Nothing Then p.Parent.PerformLayout()
                        End Sub)
        End Sub

        ''' <summary>
        ''' Both floating overloads ignore their arguments, so a panel described only as floating
        ''' keeps whatever dock, size and visibility it already had, while the Janus manager shows
        ''' such panels in floating windows.
        ''' </summary>
        Public Sub AddFloatingPanelInfo(id As Guid, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub AddFloatingPanelInfo(id As Guid, groupStyle As PanelGroupStyle, staticGroup As Boolean, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub EndPanelInfo()
            For Each a In pending
                a()
            Next
            pending.Clear()
        End Sub

        Private Shared Sub DockPanel(p As UIPanelBase, dock As PanelDockStyle, size As Size, visible As Boolean)
            If p Is Nothing Then Return
            Select Case dock
                Case PanelDockStyle.Left : p.Dock = DockStyle.Left
                Case PanelDockStyle.Right : p.Dock = DockStyle.Right
                Case PanelDockStyle.Top : p.Dock = DockStyle.Top
                Case PanelDockStyle.Bottom : p.Dock = DockStyle.Bottom
                Case Else : p.Dock = DockStyle.Fill
            End Select
            p.Size = size
            p.Visible = visible
            If p.Dock = DockStyle.Fill AndAlso p.Parent IsNot Nothing Then p.BringToFront()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
