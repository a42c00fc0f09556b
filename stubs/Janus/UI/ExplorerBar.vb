' Stand-in for Janus.Windows.ExplorerBar, built on a Panel of flat buttons.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Janus.Windows.ExplorerBar

    Public Class ExplorerBarItem
        Public Property Text As String
        Public Property Image As Image
    End Class

    Public Class ItemEventArgs
        Inherits EventArgs
        Private ReadOnly it As ExplorerBarItem
        Public Sub New(item As ExplorerBarItem)
            it = item
        End Sub
        Public ReadOnly Property Item As ExplorerBarItem
            Get
                Return it
            End Get
        End Property
    End Class

    Public Class ExplorerBarItemCollection
        Inherits Collection(Of ExplorerBarItem)
        Friend Group As ExplorerBarGroup
        Protected Overrides Sub InsertItem(index As Integer, item As ExplorerBarItem)
            MyBase.InsertItem(index, item)
            Group.Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Group.Changed()
        End Sub
    End Class

    Public Class ExplorerBarGroup
        Private ReadOnly list As New ExplorerBarItemCollection With {.Group = Me}
        Friend Bar As ExplorerBar
        Public Property Text As String
        Public Property Image As Image
        Public ReadOnly Property Items As ExplorerBarItemCollection
            Get
                Return list
            End Get
        End Property
        Friend Sub Changed()
            If Bar IsNot Nothing Then Bar.Rebuild()
        End Sub
    End Class

    Public Class ExplorerBarGroupCollection
        Inherits Collection(Of ExplorerBarGroup)
        Friend Bar As ExplorerBar
        Protected Overrides Sub InsertItem(index As Integer, item As ExplorerBarGroup)
            MyBase.InsertItem(index, item)
            item.Bar = Bar
            Bar.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Bar = Nothing
            MyBase.RemoveItem(index)
            Bar.Rebuild()
        End Sub
    End Class

    ''' <summary>Groups stacked top to bottom, each a header over its items; clicking an item raises ItemClick.</summary>
    Public Class ExplorerBar
        Inherits Panel
        Private ReadOnly list As New ExplorerBarGroupCollection With {.Bar = Me}

        Public Event ItemClick As EventHandler(Of ItemEventArgs)

        Public Sub New()
            AutoScroll = True
            BackColor = SystemColors.Window
        End Sub

        Public ReadOnly Property Groups As ExplorerBarGroupCollection
            Get
                Return list
            End Get
        End Property

        Friend Sub Rebuild()
            SuspendLayout()
            While Controls.Count > 0
                Controls(0).Dispose()
            End While
            Dim y = 0
            For Each g In list
                ' The group header is a plain button with no click handler, so clicking it neither
                ' collapses the group nor raises an event, unlike the Janus explorer bar, whose
                ' groups expand and collapse.
                Dim head = NewButton(g.Text, g.Image, y)
                head.Font = New Font(Font, FontStyle.Bold)
                head.BackColor = SystemColors.ActiveCaption
                head.ForeColor = SystemColors.ActiveCaptionText
                y += head.Height
                For Each it In g.Items
                    Dim b = NewButton(it.Text, it.Image, y)
                    b.Padding = New Padding(12, 0, 0, 0)
                    Dim clicked = it
                    AddHandler b.Click, Sub(s, e) RaiseEvent ItemClick(Me, New ItemEventArgs(clicked))
                    y += b.Height
                Next
                y += 6
            Next
            ResumeLayout()
        End Sub

        Private Function NewButton(text As String, image As Image, y As Integer) As Button
            Dim b As New Button With {.Text = text, .Image = image, .FlatStyle = FlatStyle.Flat,
                .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft,
                .TextImageRelation = TextImageRelation.ImageBeforeText, .Location = New Point(0, y),
                .Width = ClientSize.Width, .Height = If(image Is Nothing, 24, Math.Max(24, image.Height + 6)),
                .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
            b.FlatAppearance.BorderSize = 0
            Controls.Add(b)
            Return b
        End Function
    End Class
End Namespace
