' Stands in for the Janus WinForms command bars (Janus.Windows.UI.CommandBars), written from this
' program's calls. Commands placed in a bar or context menu are built as tool strip items at EndInit,
' taking what they leave unset (text, image, shortcut, sub-commands) from the manager's command of the
' same Key; a click raises CommandClick on the bar or context menu holding the item, then on the manager.
Imports System.ComponentModel

Namespace Janus.Windows.UI.CommandBars

    Public Class UICommandManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _built As New List(Of KeyValuePair(Of UICommand, ToolStripItem))
        Public ReadOnly Property Commands As New UICommand.CommandCollection
        Public ReadOnly Property CommandBars As New List(Of UICommandBar)
        Public ReadOnly Property ContextMenus As New List(Of UIContextMenu)
        Public ReadOnly Property EditContextMenu As New UIContextMenu
        Public Property ImageList As ImageList
        ''' <summary>
        ''' Stored only, and no keys are handled on this control. A command's Shortcut fires only
        ''' through a context menu given to SetContextMenu, while the control holding it has focus.
        ''' Janus's manager, by contrast, acts on command shortcuts in the form it serves.
        ''' </summary>
        Public Property ContainerControl As Control
        Public Event CommandClick As EventHandler(Of CommandEventArgs)
        ' Settings the designer makes that change nothing here.
        Public Property TopRebar As UIRebar
        Public Property BottomRebar As UIRebar
        Public Property LeftRebar As UIRebar
        Public Property RightRebar As UIRebar
        Public Property BuiltInTextsData As String
        Public Property Id As Guid
        Public Property ShowAddRemoveButton As InheritableBoolean
        Public Property ShowCustomizeButton As InheritableBoolean
        Public Property VisualStyle As VisualStyle

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each c In Commands
                c.Manager = Me
            Next
        End Sub

        ' The menu opens on right-click; its commands' shortcut keys act while the control has focus.
        Public Sub SetContextMenu(control As Control, menu As UIContextMenu)
            control.ContextMenuStrip = menu
            AddHandler control.KeyDown, AddressOf menu.OwnerKeyDown
        End Sub

        Private Function Master(c As UICommand) As UICommand
            Return If(Commands(c.Key), c)
        End Function

        ' Both the placed command and the manager's must not say False.
        Private Function IsSet(c As UICommand, f As Func(Of UICommand, InheritableBoolean)) As Boolean
            Return f(c) <> InheritableBoolean.False AndAlso f(Master(c)) <> InheritableBoolean.False
        End Function

        Private Function KeysOf(c As UICommand) As Keys
            Return CType(If(c.Shortcut <> Shortcut.None, c.Shortcut, Master(c).Shortcut), Keys)
        End Function

        Private Sub Apply(c As UICommand, item As ToolStripItem)
            item.Enabled = IsSet(c, Function(x) x.Enabled)
            item.Available = IsSet(c, Function(x) x.Visible)
        End Sub

        Friend Sub Update(key As String)
            For Each p In _built
                If p.Key.Key = key Then Apply(p.Key, p.Value)
            Next
        End Sub

        Private Sub Fire(c As UICommand, raise As Action(Of CommandEventArgs))
            Dim e As New CommandEventArgs(c)
            raise(e)
            RaiseEvent CommandClick(Me, e)
        End Sub

        ' A command with sub-commands becomes a drop-down; the others raise the owner's CommandClick.
        Friend Function Build(c As UICommand, menu As Boolean, raise As Action(Of CommandEventArgs)) As ToolStripItem
            If c.CommandType = CommandType.Separator Then Return New ToolStripSeparator()
            c.Manager = Me
            Dim m = Master(c)
            Dim subs = If(c.Commands.Count > 0, c.Commands, m.Commands)
            Dim item As ToolStripItem
            If menu Then
                item = New ToolStripMenuItem()
                ' On a menu item the shortcut is only shown as text. Pressing it on a menu bar or
                ' toolbar raises nothing here.
                If KeysOf(c) <> Keys.None Then CType(item, ToolStripMenuItem).ShortcutKeyDisplayString = New KeysConverter().ConvertToString(KeysOf(c))
            ElseIf subs.Count > 0 Then
                item = New ToolStripDropDownButton()
            Else
                item = New ToolStripButton()
            End If
            item.Text = If(c.Text <> "", c.Text, m.Text)
            item.ToolTipText = If(c.ToolTipText <> "", c.ToolTipText, m.ToolTipText)
            Dim img = If(c.ImageIndex >= 0, c.ImageIndex, m.ImageIndex)
            If ImageList IsNot Nothing AndAlso img >= 0 AndAlso img < ImageList.Images.Count Then item.Image = ImageList.Images(img)
            If subs.Count > 0 Then
                For Each s In subs
                    CType(item, ToolStripDropDownItem).DropDownItems.Add(Build(s, True, raise))
                Next
            Else
                AddHandler item.Click, Sub() Fire(c, raise)
            End If
            _built.Add(New KeyValuePair(Of UICommand, ToolStripItem)(c, item))
            Apply(c, item)
            Return item
        End Function

        Friend Sub Press(cmds As List(Of UICommand), e As KeyEventArgs, raise As Action(Of CommandEventArgs))
            For Each c In cmds
                If c.CommandType <> CommandType.Separator AndAlso KeysOf(c) <> Keys.None AndAlso KeysOf(c) = e.KeyData AndAlso
                   IsSet(c, Function(x) x.Enabled) AndAlso IsSet(c, Function(x) x.Visible) Then
                    e.Handled = True
                    Fire(c, raise)
                    Return
                End If
            Next
        End Sub
    End Class

    Public Class UICommand
        Inherits Component

        Private _enabled, _visible As InheritableBoolean
        Friend Manager As UICommandManager
        Public Property Key As String = ""
        Public Property Name As String
        Public Property Text As String = ""
        Public Property ToolTipText As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property CommandType As CommandType
        Public Property Shortcut As Shortcut
        Public ReadOnly Property Commands As New CommandCollection

        Public Sub New()
        End Sub

        Public Sub New(key As String)
            Me.Key = key
        End Sub

        ' Takes InheritableBoolean or the plain 1 (True) / 2 (False); shown at once on every item built from it.
        Public Property Enabled As InheritableBoolean
            Get
                Return _enabled
            End Get
            Set(value As InheritableBoolean)
                _enabled = value
                If Manager IsNot Nothing Then Manager.Update(Key)
            End Set
        End Property

        Public Property Visible As InheritableBoolean
            Get
                Return _visible
            End Get
            Set(value As InheritableBoolean)
                _visible = value
                If Manager IsNot Nothing Then Manager.Update(Key)
            End Set
        End Property

        Public Class CommandCollection
            Inherits List(Of UICommand)

            Default Public Overloads ReadOnly Property Item(key As String) As UICommand
                Get
                    Return Find(Function(c) c.Key = key)
                End Get
            End Property
        End Class
    End Class

    Public Class UICommandBar
        Inherits ToolStrip
        Implements ISupportInitialize

        Public ReadOnly Property Commands As New UICommand.CommandCollection
        Public Property CommandManager As UICommandManager
        Public Property CommandBarType As CommandBarType
        Public Property RowIndex As Integer          ' stacking order in the rebar, 0 on top
        Public Property Key As String
        Public Event CommandClick As EventHandler(Of CommandEventArgs)
        ' Settings the designer makes that change nothing here.
        Public Property FullRow As Boolean
        Public Property LockCommandBar As InheritableBoolean
        Public Property AllowClose As InheritableBoolean
        Public Property ShowCustomizeButton As InheritableBoolean
        Public Property ShowToolTips As InheritableBoolean
        Public Property Animation As DropDownAnimation
        Public Property CommandsStyle As CommandStyle
        Public Property VisualStyle As VisualStyle

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Items.Clear()
            For Each c In Commands
                Items.Add(CommandManager.Build(c, CommandBarType = CommandBarType.MenuBar, Sub(e) RaiseEvent CommandClick(Me, e)))
            Next
        End Sub
    End Class

    Public Class UIContextMenu
        Inherits ContextMenuStrip
        Implements ISupportInitialize

        Public ReadOnly Property Commands As New UICommand.CommandCollection
        Public Property CommandManager As UICommandManager
        Public Property Key As String
        Public Event CommandClick As EventHandler(Of CommandEventArgs)
        ' Settings the designer makes that change nothing here.
        Public Property View As View
        Public Property VisualStyle As VisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Items.Clear()
            For Each c In Commands
                Items.Add(CommandManager.Build(c, True, Sub(e) RaiseEvent CommandClick(Me, e)))
            Next
        End Sub

        Friend Sub OwnerKeyDown(sender As Object, e As KeyEventArgs)
            If CommandManager IsNot Nothing Then CommandManager.Press(Commands, e, Sub(a) RaiseEvent CommandClick(Me, a))
        End Sub
    End Class

    ' Stacks its bars by RowIndex.
    Public Class UIRebar
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property CommandBars As New List(Of UICommandBar)
        Public Property CommandManager As UICommandManager
        Public Property VisualStyle As VisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' Docking starts from the last child, so the bar sent to the back last (row 0) ends up on top.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each b In CommandBars.OrderByDescending(Function(x) x.RowIndex)
                b.Dock = DockStyle.Top
                b.SendToBack()
            Next
        End Sub
    End Class

    Public Class CommandEventArgs
        Inherits EventArgs
        Public ReadOnly Property Command As UICommand

        Public Sub New(command As UICommand)
            Me.Command = command
        End Sub
    End Class

    Public Enum CommandType
        Command
        Separator
        MultipleCommand
    End Enum

    Public Enum CommandStyle
        [Default]
        ImageAndText
    End Enum

    Public Enum CommandBarType
        ToolBar
        MenuBar
    End Enum

    Public Enum View
        [Default]
        RadioButtonGroup
    End Enum

End Namespace
