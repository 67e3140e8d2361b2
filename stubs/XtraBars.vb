' Stand-in for the DevExpress WinForms suite, which can't be had here: each type is the plainest
' Windows Forms control or component that does its work, with only the members the project calls.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
    End Enum

    ''' <summary>When its form loads, puts each bar into the dock control of the bar's dock style.</summary>
    Public Class BarManager
        Inherits Component
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public WriteOnly Property Form As Form
            Set(value As Form)
                AddHandler value.Load, AddressOf Arrange
            End Set
        End Property

        Public WriteOnly Property StatusBar As Bar
            Set(value As Bar)
                value.DockStyle = BarDockStyle.Bottom
            End Set
        End Property

        Public Sub SetPopupContextMenu(control As Control, menu As PopupMenu)
            control.ContextMenuStrip = menu.Strip
        End Sub

        ''' <summary>
        ''' Each bar becomes a ToolStrip only once, when the form loads, so items added to a bar
        ''' after that never appear, while a DevExpress bar shows links added at any time.
        ''' </summary>
        Private Sub Arrange(sender As Object, e As EventArgs)
            For Each bar In Bars
                Dim strip As New ToolStrip()
                strip.Items.AddRange(bar.Links.Select(Function(item) item.CreateLink()).ToArray())
                ' The dock control is matched by comparing enum names as text, so a bar's
                ' BarDockStyle lands in the panel whose Dock has the same name.
                DockControls.Find(Function(dock) dock.Dock.ToString() = bar.DockStyle.ToString()).Controls.Add(strip)
            Next
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Panel

        Public Sub New()
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
        End Sub
    End Class

    Public Class Bar
        Inherits Component
        Friend ReadOnly Links As New List(Of BarItem)
        Public Property DockStyle As BarDockStyle

        Public Sub AddItems(items As BarItem())
            Links.AddRange(items)
        End Sub
    End Class

    Public MustInherit Class BarItem
        Inherits Component
        Public Property Caption As String

        Friend Overridable Function CreateLink() As ToolStripItem
            Return New ToolStripMenuItem(Caption)
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Friend Overrides Function CreateLink() As ToolStripItem
            Return New ToolStripLabel(Caption)
        End Function
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Friend ReadOnly Links As New List(Of BarItem)

        Public Sub AddItems(items As BarItem())
            Links.AddRange(items)
        End Sub

        Friend Overrides Function CreateLink() As ToolStripItem
            Dim link As New ToolStripMenuItem(Caption)
            link.DropDownItems.AddRange(Links.Select(Function(item) item.CreateLink()).ToArray())
            Return link
        End Function
    End Class

    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As RepositoryItem

        Friend Overrides Function CreateLink() As ToolStripItem
            Return New ToolStripControlHost(Edit.CreateEditor())
        End Function
    End Class

    ''' <summary>Shows its items as a context menu, built anew each time it opens.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements IDXDropDownControl
        Friend ReadOnly Links As New List(Of BarItem)
        Friend WithEvents Strip As New ContextMenuStrip()

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub AddItems(items As BarItem())
            Links.AddRange(items)
        End Sub

        Public Sub ShowPopup(position As Point) Implements IDXDropDownControl.ShowPopup
            Strip.Show(position)
        End Sub

        Private Sub Strip_Opening(sender As Object, e As CancelEventArgs) Handles Strip.Opening
            Strip.Items.Clear()
            Strip.Items.AddRange(Links.Select(Function(item) item.CreateLink()).ToArray())
            e.Cancel = False
        End Sub
    End Class

    ''' <summary>A panel of controls that drops down below the button that opens it.</summary>
    Public Class PopupControlContainer
        Inherits Panel
        Implements IDXDropDownControl
        Private ReadOnly dropDown As New ToolStripDropDown()

        Public Sub ShowPopup(position As Point) Implements IDXDropDownControl.ShowPopup
            If dropDown.Items.Count = 0 Then dropDown.Items.Add(New ToolStripControlHost(Me))
            dropDown.Show(position)
        End Sub
    End Class
End Namespace
