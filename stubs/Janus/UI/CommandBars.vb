' Stand-in for Janus.Windows.UI.CommandBars, built on ToolStrip.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Janus.Windows.UI.CommandBars

    Public Enum CommandType
        Command
        Menu
        Separator
    End Enum

    Public Class CommandEventArgs
        Inherits EventArgs
        Private ReadOnly cmd As UICommand
        Public Sub New(command As UICommand)
            cmd = command
        End Sub
        Public ReadOnly Property Command As UICommand
            Get
                Return cmd
            End Get
        End Property
    End Class

    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly changed As Action(Of T)
        Friend Sub New(changed As Action(Of T))
            Me.changed = changed
        End Sub
        Public Sub AddRange(items As T())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If changed IsNot Nothing Then changed(item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If changed IsNot Nothing Then changed(Nothing)
        End Sub
    End Class

    Public Class UICommand
        Inherits Component
        Private ReadOnly subs As New NotifyingCollection(Of UICommand)(Nothing)
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public Property Key As String
        Public Property Name As String
        Public Property Text As String
        Public Property CommandType As CommandType
        Public Property ImageKey As String
        Public Property SelectedImageKey As String
        Public Property ImageIndex As Integer = -1
        Public Property Image As Image
        Public ReadOnly Property Commands As NotifyingCollection(Of UICommand)
            Get
                Return subs
            End Get
        End Property
    End Class

    Public Class UICommandManager
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly bars As NotifyingCollection(Of UICommandBar)
        Private ReadOnly cmds As NotifyingCollection(Of UICommand)
        Private ReadOnly merged As New List(Of UICommandManager)
        Private host As UICommandManager
        Private extraBar As UICommandBar
        Friend initCount As Integer

        Public Event CommandClick As EventHandler(Of CommandEventArgs)

        Public Sub New()
            bars = New NotifyingCollection(Of UICommandBar)(Sub(b)
                                                                 If b IsNot Nothing AndAlso b.CommandManager Is Nothing Then b.CommandManager = Me
                                                                 Changed()
                                                             End Sub)
            cmds = New NotifyingCollection(Of UICommand)(Sub(c) Changed())
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property TopRebar As UIRebar
        Public Property BottomRebar As UIRebar
        Public Property LeftRebar As UIRebar
        Public Property RightRebar As UIRebar
        Public Property ContainerControl As Control
        Public Property Id As Guid
        Public Property ImageList As ImageList
        Public ReadOnly Property CommandBars As NotifyingCollection(Of UICommandBar)
            Get
                Return bars
            End Get
        End Property
        Public ReadOnly Property Commands As NotifyingCollection(Of UICommand)
            Get
                Return cmds
            End Get
        End Property

        ''' <summary>Shows other's bars in this manager's bar; their clicks still raise other's events.</summary>
        Public Sub MergeCommandManager(other As UICommandManager)
            If other Is Nothing OrElse other Is Me OrElse merged.Contains(other) Then Return
            If other.host IsNot Nothing Then other.host.merged.Remove(other) : other.host.Changed()
            merged.Add(other)
            other.host = Me
            other.ShowOwnBars(False)
            Changed()
        End Sub

        Public Sub UnmergeCommandManager()
            For Each m In merged
                m.host = Nothing
                m.ShowOwnBars(True)
            Next
            merged.Clear()
            Changed()
        End Sub

        Private Sub ShowOwnBars(show As Boolean)
            For Each b In bars
                If Not b.IsDisposed Then b.MergedAway = Not show
            Next
        End Sub

        Friend Function FindMaster(key As String) As UICommand
            For Each c In cmds
                If String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        ''' <summary>The bars of every manager merged in, nested merges included.</summary>
        Friend Function MergedBars() As List(Of UICommandBar)
            Dim all As New List(Of UICommandBar)
            For Each m In merged
                all.AddRange(m.bars)
                all.AddRange(m.MergedBars())
            Next
            Return all
        End Function

        Friend Function MergeTarget() As UICommandBar
            For Each b In bars
                If b.AllowMerge <> InheritableBoolean.False Then Return b
            Next
            If merged.Count = 0 Then Return Nothing
            If extraBar Is Nothing Then
                Dim place As Control = If(CType(TopRebar, Control), ContainerControl)
                If place Is Nothing Then Return Nothing
                extraBar = New UICommandBar()
                place.Controls.Add(extraBar)
                extraBar.CommandManager = Me
            End If
            Return extraBar
        End Function

        Friend Sub Changed()
            If initCount > 0 Then Return
            For Each b In bars
                b.Rebuild()
            Next
            Dim target = MergeTarget()
            If target IsNot Nothing AndAlso Not bars.Contains(target) Then target.Rebuild()
            If host IsNot Nothing Then host.Changed()
        End Sub

        Friend Sub Raise(e As CommandEventArgs, done As List(Of [Delegate]))
            UICommandBar.Fire(CommandClickEvent, Me, e, done)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso host IsNot Nothing Then
                host.merged.Remove(Me)
                host.Changed()
                host = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initCount > 0 Then initCount -= 1
            Changed()
        End Sub
    End Class

    Public Class UICommandBar
        Inherits ToolStrip
        Implements ISupportInitialize
        Private ReadOnly cmds As NotifyingCollection(Of UICommand)
        Private mgr As UICommandManager
        Private away As Boolean
        Private initCount As Integer

        Public Event CommandClick As EventHandler(Of CommandEventArgs)

        Public Sub New()
            MyBase.New()
            cmds = New NotifyingCollection(Of UICommand)(Sub(c) Rebuild())
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Public Shadows Property AllowMerge As InheritableBoolean
        Public Property Key As String
        Public Property RowIndex As Integer
        Public ReadOnly Property Commands As NotifyingCollection(Of UICommand)
            Get
                Return cmds
            End Get
        End Property
        Public Property CommandManager As UICommandManager
            Get
                Return mgr
            End Get
            Set(value As UICommandManager)
                mgr = value
                Rebuild()
            End Set
        End Property

        ''' <summary>True while the bar's manager is merged into another one, whose bar shows these commands.</summary>
        Friend Property MergedAway As Boolean
            Get
                Return away
            End Get
            Set(value As Boolean)
                away = value
                Visible = Not value
            End Set
        End Property

        Friend Sub Rebuild()
            If initCount > 0 OrElse (mgr IsNot Nothing AndAlso mgr.initCount > 0) Then Return
            SuspendLayout()
            Dim old As New List(Of ToolStripItem)
            For Each it As ToolStripItem In Items
                old.Add(it)
            Next
            Items.Clear()
            For Each it In old
                it.Dispose()
            Next
            AddOwnItems(Items)
            If mgr IsNot Nothing AndAlso mgr.MergeTarget() Is Me Then
                For Each b In mgr.MergedBars()
                    If b.cmds.Count = 0 Then Continue For
                    If Items.Count > 0 Then Items.Add(New ToolStripSeparator())
                    b.AddOwnItems(Items)
                Next
            End If
            ResumeLayout()
        End Sub

        Private Sub AddOwnItems(target As ToolStripItemCollection)
            For Each c In cmds
                target.Add(MakeItem(c, False))
            Next
        End Sub

        Private Function MakeItem(c As UICommand, inMenu As Boolean) As ToolStripItem
            Dim master = If(mgr Is Nothing, Nothing, mgr.FindMaster(c.Key))
            If master Is c Then master = Nothing
            Dim type = c.CommandType
            If type = CommandType.Command AndAlso master IsNot Nothing Then type = master.CommandType
            If type = CommandType.Separator Then Return New ToolStripSeparator()
            Dim text = c.Text
            If String.IsNullOrEmpty(text) AndAlso master IsNot Nothing Then text = master.Text
            If String.IsNullOrEmpty(text) Then text = c.Key
            Dim img = If(ImageOf(c), ImageOf(master))
            If type = CommandType.Menu Then
                Dim subs = If(c.Commands.Count = 0 AndAlso master IsNot Nothing, master.Commands, c.Commands)
                Dim drop As ToolStripDropDownItem
                If inMenu Then drop = New ToolStripMenuItem(text, img) Else drop = New ToolStripDropDownButton(text, img)
                For Each s In subs
                    drop.DropDownItems.Add(MakeItem(s, True))
                Next
                Return drop
            End If
            Dim item As ToolStripItem
            If inMenu Then item = New ToolStripMenuItem(text, img) Else item = New ToolStripButton(text, img)
            Dim clicked = If(master, c)
            AddHandler item.Click, Sub(s, e) Raise(clicked)
            Return item
        End Function

        Private Function ImageOf(c As UICommand) As Image
            If c Is Nothing Then Return Nothing
            If c.Image IsNot Nothing Then Return c.Image
            Dim list = If(mgr Is Nothing, Nothing, mgr.ImageList)
            If list Is Nothing Then Return Nothing
            If Not String.IsNullOrEmpty(c.ImageKey) AndAlso list.Images.ContainsKey(c.ImageKey) Then Return list.Images(c.ImageKey)
            If c.ImageIndex >= 0 AndAlso c.ImageIndex < list.Images.Count Then Return list.Images(c.ImageIndex)
            Return Nothing
        End Function

        ''' <summary>Raises this bar's and its manager's CommandClick; a handler on both runs once.</summary>
        Private Sub Raise(cmd As UICommand)
            Dim e As New CommandEventArgs(cmd)
            Dim done As New List(Of [Delegate])
            Fire(CommandClickEvent, Me, e, done)
            If mgr IsNot Nothing Then mgr.Raise(e, done)
        End Sub

        Friend Shared Sub Fire(handlers As EventHandler(Of CommandEventArgs), sender As Object, e As CommandEventArgs, done As List(Of [Delegate]))
            If handlers Is Nothing Then Return
            For Each h As EventHandler(Of CommandEventArgs) In handlers.GetInvocationList()
                If done.Contains(h) Then Continue For
                done.Add(h)
                h(sender, e)
            Next
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Rebuild()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initCount > 0 Then initCount -= 1
            Rebuild()
        End Sub
    End Class

    Public Class UIRebar
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly bars As NotifyingCollection(Of UICommandBar)

        Public Sub New()
            bars = New NotifyingCollection(Of UICommandBar)(Sub(b)
                                                                 If b IsNot Nothing Then Controls.Add(b)
                                                             End Sub)
        End Sub
        Public Property CommandManager As UICommandManager
        Public ReadOnly Property CommandBars As NotifyingCollection(Of UICommandBar)
            Get
                Return bars
            End Get
        End Property

        ''' <summary>Fits the strip to the bars it shows: no bars, no space.</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim vertical = Dock = DockStyle.Left OrElse Dock = DockStyle.Right
            Dim total = 0
            For Each c As Control In Controls
                Dim b = TryCast(c, UICommandBar)
                If b IsNot Nothing AndAlso b.MergedAway Then Continue For
                total += If(vertical, c.Width, c.Height)
            Next
            If vertical Then Width = total Else Height = total
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
