' Stand-in for the DevExpress WinForms suite, which can't be had here: each type is the plainest
' Windows Forms control or component that does its work, with only the members the project calls.
Imports DevExpress.Utils.Menu

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class DropDownButton
        Inherits SimpleButton
        Public Property DropDownControl As IDXDropDownControl

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If DropDownControl IsNot Nothing Then DropDownControl.ShowPopup(PointToScreen(New Point(0, Height)))
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox
    End Class

    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
    End Class

    Public Class CheckEdit
        Inherits CheckBox
    End Class

    Public Class LabelControl
        Inherits Label
    End Class

    Public Class SplitContainerControl
        Inherits SplitContainer
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component

        ''' <summary>
        ''' Every repository item here except the progress bar gives a plain text box, where
        ''' DevExpress gives an editor of the item's own kind, such as a check box for
        ''' RepositoryItemCheckEdit.
        ''' </summary>
        Public Overridable Function CreateEditor() As Control
            Return New TextEdit()
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Public Overrides Function CreateEditor() As Control
            Return New ProgressBar()
        End Function
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class ImageCollection
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Menu
    ''' <summary>What a DropDownButton opens: a PopupMenu or a PopupControlContainer.</summary>
    Public Interface IDXDropDownControl
        Sub ShowPopup(position As Point)
    End Interface
End Namespace
