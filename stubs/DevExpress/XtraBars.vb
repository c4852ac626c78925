' Stands in for the DevExpress.XtraBars bar manager, bars and bar buttons of the DevExpress WinForms suite (shown as a ToolStrip).

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarLinkUserDefines
        None
        PaintStyle
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    ''' <summary>A bar command; its ToolStripButton shows Caption, image and Enabled, and a click raises ItemClick.</summary>
    Public Class BarItem
        Inherits Component

        Friend ReadOnly Button As New ToolStripButton

        Public Event ItemClick As EventHandler(Of ItemClickEventArgs)

        Public Sub New()
            AddHandler Button.Click, Sub() PerformClick()
        End Sub

        Public Property Id As Integer
        Public Property ItemShortcut As BarShortcut
        Public ReadOnly Property ImageOptions As New Utils.ImageOptions

        Public Property Name As String
            Get
                Return Button.Name
            End Get
            Set(value As String)
                Button.Name = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return Button.Text
            End Get
            Set(value As String)
                Button.Text = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return Button.Enabled
            End Get
            Set(value As Boolean)
                Button.Enabled = value
            End Set
        End Property

        ''' <summary>Raises ItemClick as a click on the item does; nothing happens while the item is disabled.</summary>
        Public Sub PerformClick()
            If Enabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.PaintStyle = paintStyle
        End Sub

        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, keyTip As String, visible As Boolean, beginGroup As Boolean,
                       mostRecentlyUsed As Boolean, width As Integer, glyph As Object, paintStyle As BarItemPaintStyle)
            ' Only visible is kept besides item and paintStyle. beginGroup is dropped, so no
            ' separator is put ahead of a link that begins a group, whereas DevExpress draws one
            ' there.
            Me.New(userDefines, item, paintStyle)
            Me.Visible = visible
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property PaintStyle As BarItemPaintStyle
        Public ReadOnly Property Visible As Boolean = True
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawBorder As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property Text As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New BarOptions
    End Class

    Public Class BarDockControl
        Inherits Panel

        Public Property Manager As BarManager
    End Class

    ''' <summary>On EndInit puts each bar's links, in order, as a ToolStrip into the dock control on the bar's side.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private _form As Control

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property MainMenu As Bar
        Public Property MaxItemId As Integer

        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                Dim xtraForm = TryCast(value, XtraEditors.XtraForm)
                If xtraForm IsNot Nothing Then xtraForm.BarManagers.Add(Me)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each bar In Bars
                ' The grip is hidden and OptionsBar is never read, so settings such as
                ' DrawDragBorder or MultiLine have no effect here, unlike DevExpress bars, which
                ' are drawn by them.
                Dim strip As New ToolStrip With {.Text = bar.Text, .GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Fill}
                For Each link In bar.LinksPersistInfo.Where(Function(l) l.Visible)
                    ' PaintStyle is not applied: every button shows its caption and image
                    ' together, whatever paint style the link asks for.
                    link.Item.Button.Image = link.Item.ImageOptions.Image
                    strip.Items.Add(link.Item.Button)
                Next
                Dim dock = DockControls.FirstOrDefault(Function(d) d.Dock.ToString() = bar.DockStyle.ToString())
                If dock Is Nothing Then
                    strip.Dock = DockStyle.Top
                    _form.Controls.Add(strip)
                Else
                    dock.Controls.Add(strip)
                    dock.Height = strip.PreferredSize.Height
                End If
            Next
        End Sub

        ''' <summary>Clicks the enabled item whose ItemShortcut is the key; False when none.</summary>
        Friend Function ProcessShortcut(keyData As Keys) As Boolean
            Dim item = Items.FirstOrDefault(Function(i) i.ItemShortcut IsNot Nothing AndAlso i.ItemShortcut.Key = keyData AndAlso i.Enabled)
            If item Is Nothing Then Return False
            item.PerformClick()
            Return True
        End Function
    End Class

End Namespace
