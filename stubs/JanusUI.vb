' Stands in for the Janus WinForms tab, status bar, ribbon status bar, form adorner and super tip
' components (Janus.Windows.UI.Tab, .UI.StatusBar, .Ribbon, .Common), written from this program's
' calls, over plain WinForms controls. Visual styles and the adorner are stored and ignored.
Imports System.ComponentModel

Namespace Janus.Windows.UI.Tab

    Public Class TabEventArgs
        Inherits EventArgs
    End Class

    ' Pages are found by Key (looked up on use: keys are set after AddRange) or by index.
    ' SelectedTabChanged follows every change of the selected page once initialisation is over.
    Public Class UITab
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly _pages As PageCollection
        Private _initialising As Boolean
        Private _last As Integer = -1

        Public Event SelectedTabChanged As EventHandler(Of TabEventArgs)
        Public Property FirstTabOffset As Integer
        Public Property VisualStyle As TabVisualStyle

        Public Sub New()
            _pages = New PageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As PageCollection
            Get
                Return _pages
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initialising = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initialising = False
            _last = SelectedIndex
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            If e.TabPage IsNot Nothing AndAlso Not e.TabPage.Enabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Notify()
        End Sub

        Friend Sub Notify()
            If _initialising OrElse SelectedIndex = _last Then Return
            _last = SelectedIndex
            RaiseEvent SelectedTabChanged(Me, New TabEventArgs())
        End Sub

        Public Class PageCollection
            Private ReadOnly _list As TabControl.TabPageCollection

            Friend Sub New(owner As TabControl)
                _list = owner.TabPages
            End Sub

            Public Sub AddRange(pages As UITabPage())
                _list.AddRange(pages)
            End Sub

            Public ReadOnly Property Count As Integer
                Get
                    Return _list.Count
                End Get
            End Property

            Default Public ReadOnly Property Item(index As Integer) As UITabPage
                Get
                    Return CType(_list(index), UITabPage)
                End Get
            End Property

            Default Public ReadOnly Property Item(key As String) As UITabPage
                Get
                    For Each p As UITabPage In _list
                        If String.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase) Then Return p
                    Next
                    Return Nothing
                End Get
            End Property
        End Class
    End Class

    Public Class UITabPage
        Inherits TabPage

        Public Property Key As String = ""

        Public Property Selected As Boolean
            Get
                Dim tab As UITab = TryCast(Parent, UITab)
                Return tab IsNot Nothing AndAlso tab.SelectedTab Is Me
            End Get
            Set(v As Boolean)
                Dim tab As UITab = TryCast(Parent, UITab)
                If v AndAlso tab IsNot Nothing Then
                    tab.SelectedTab = Me
                    tab.Notify()
                End If
            End Set
        End Property
    End Class
End Namespace

Namespace Janus.Windows.UI.StatusBar

    Public Class UIStatusBar
        Inherits StatusStrip

        Private ReadOnly _panels As New List(Of UIStatusBarPanel)
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public ReadOnly Property Panels As PanelCollection
            Get
                Return New PanelCollection(Me)
            End Get
        End Property

        Public Class PanelCollection
            Private ReadOnly _bar As UIStatusBar

            Friend Sub New(bar As UIStatusBar)
                _bar = bar
            End Sub

            Public Sub AddRange(panels As UIStatusBarPanel())
                For Each p As UIStatusBarPanel In panels
                    _bar._panels.Add(p)
                    _bar.Items.Add(p.Item)
                Next
            End Sub

            Default Public ReadOnly Property Item(index As Integer) As UIStatusBarPanel
                Get
                    Return _bar._panels(index)
                End Get
            End Property
        End Class
    End Class

    ' A text panel or a progress bar (PanelType, set before the panel is added); changes repaint at once.
    Public Class UIStatusBarPanel
        Private ReadOnly _label As New ToolStripStatusLabel()
        Private ReadOnly _progress As New ToolStripProgressBar()

        Public Property PanelType As StatusBarPanelType
        Public Property Key As String = ""
        Public Property BorderColor As Color
        ''' <summary>
        ''' BorderColor and Width are kept but never passed to the label or the progress bar, so in
        ''' this stub neither changes how the panel is drawn or sized, unlike the Janus panel, which
        ''' uses them.
        ''' </summary>
        Public Property Width As Integer

        Friend ReadOnly Property Item As ToolStripItem
            Get
                Return If(PanelType = StatusBarPanelType.ProgressBar, CType(_progress, ToolStripItem), _label)
            End Get
        End Property

        Public Property AutoSize As StatusBarPanelAutoSize
            Get
                Return If(_label.Spring, StatusBarPanelAutoSize.Spring, StatusBarPanelAutoSize.None)
            End Get
            Set(v As StatusBarPanelAutoSize)
                _label.Spring = (v = StatusBarPanelAutoSize.Spring)
            End Set
        End Property

        Public Property Text As String
            Get
                Return _label.Text
            End Get
            Set(v As String)
                _label.Text = v
                Repaint()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(v As Boolean)
                _visible = v
                _label.Visible = v
                _progress.Visible = v
                Repaint()
            End Set
        End Property
        Private _visible As Boolean = True

        Public Property ProgressBarMinValue As Integer
            Get
                Return _progress.Minimum
            End Get
            Set(v As Integer)
                _progress.Minimum = v
            End Set
        End Property

        Public Property ProgressBarMaxValue As Integer
            Get
                Return _progress.Maximum
            End Get
            Set(v As Integer)
                _progress.Maximum = v
            End Set
        End Property

        Public Property ProgressBarValue As Integer
            Get
                Return _progress.Value
            End Get
            Set(v As Integer)
                _progress.Value = Math.Max(_progress.Minimum, Math.Min(_progress.Maximum, v))
                Repaint()
            End Set
        End Property

        Private Sub Repaint()
            If Item.Owner IsNot Nothing Then Item.Owner.Refresh()
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.Ribbon

    Public Class OfficeFormAdorner
        Inherits Component
        Implements ISupportInitialize

        Public Property Form As Form
        Public Property VisualStyle As VisualStyle

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A status bar item; the commands are added to the bar before their properties are set.
    Public MustInherit Class CommandBase
        Inherits Component

        Public Property Key As String = ""
        Public Property Name As String = ""
        Friend MustOverride ReadOnly Property Item As ToolStripItem
    End Class

    Public Class LabelCommand
        Inherits CommandBase

        Private ReadOnly _label As New ToolStripStatusLabel()

        Friend Overrides ReadOnly Property Item As ToolStripItem
            Get
                Return _label
            End Get
        End Property

        Public Property Text As String
            Get
                Return _label.Text
            End Get
            Set(v As String)
                _label.Text = v
            End Set
        End Property

        Public Property ImageKey As String
            Get
                Return _label.ImageKey
            End Get
            Set(v As String)
                _label.ImageKey = v
            End Set
        End Property
    End Class

    ' Hosts Control (e.g. a ProgressBar) in the status bar, inside a panel so it can be set late.
    Public Class ContainerControlCommand
        Inherits CommandBase

        Private ReadOnly _host As New ToolStripControlHost(New Panel())
        Private _control As Control
        Private _visible As Boolean = True

        Friend Overrides ReadOnly Property Item As ToolStripItem
            Get
                Return _host
            End Get
        End Property

        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(v As Control)
                _control = v
                _host.Control.Controls.Clear()
                If v IsNot Nothing Then
                    v.Dock = DockStyle.Fill
                    _host.Control.Controls.Add(v)
                End If
            End Set
        End Property

        Public Property ControlWidth As Integer
            Get
                Return _host.Width
            End Get
            Set(v As Integer)
                _host.AutoSize = False
                _host.Width = v
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(v As Boolean)
                _visible = v
                _host.Visible = v
            End Set
        End Property
    End Class

    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public ReadOnly Property LeftPanelCommands As CommandCollection
        Public ReadOnly Property RightPanelCommands As CommandCollection
        Public ReadOnly Property SuperTipComponent As New Janus.Windows.Common.JanusSuperTip()
        Public Property UseCompatibleTextRendering As Boolean

        Public Sub New()
            LeftPanelCommands = New CommandCollection(Me, ToolStripItemAlignment.Left)
            RightPanelCommands = New CommandCollection(Me, ToolStripItemAlignment.Right)
        End Sub

        Public Property ShowToolTips As Boolean
            Get
                Return ShowItemToolTips
            End Get
            Set(v As Boolean)
                ShowItemToolTips = v
            End Set
        End Property

        Public Class CommandCollection
            Private ReadOnly _bar As ToolStrip
            Private ReadOnly _align As ToolStripItemAlignment

            Friend Sub New(bar As ToolStrip, align As ToolStripItemAlignment)
                _bar = bar
                _align = align
            End Sub

            Public Sub AddRange(commands As CommandBase())
                For Each c As CommandBase In commands
                    c.Item.Alignment = _align
                    _bar.Items.Add(c.Item)
                Next
            End Sub
        End Class
    End Class
End Namespace

Namespace Janus.Windows.Common

    ' Shows a control's super tip (header and text) as an ordinary tooltip.
    Public Class JanusSuperTip
        Inherits Component

        Private ReadOnly _tip As New ToolTip()
        ''' <summary>
        ''' In this stub ImageList, HeaderImage and ImageListProvider are stored but never read, so
        ''' every tip is plain text with no picture, unlike the Janus super tip, which can show a
        ''' header image.
        ''' </summary>
        Public Property ImageList As ImageList

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(v As Integer)
                _tip.AutoPopDelay = v
            End Set
        End Property

        Public Sub SetSuperTip(control As Control, settings As SuperTipSettings)
            _tip.SetToolTip(control, (settings.HeaderText & vbCrLf & settings.Text).Trim())
        End Sub
    End Class

    Public Class SuperTipSettings
        Public Property HeaderImage As Image
        Public Property HeaderText As String
        Public Property ImageListProvider As Object
        Public Property Text As String
    End Class
End Namespace
