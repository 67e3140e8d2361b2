' Stand-in for the DevExpress WinForms suite, which can't be had here: each type is the plainest
' Windows Forms control or component that does its work, with only the members the project calls.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    ''' <summary>Shows the columns of its main view when it is created.</summary>
    Public Class GridControl
        Inherits DataGridView
        Public Property MainView As GridView
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Columns.Clear()
            For Each column In MainView.Columns
                Columns.Add(New DataGridViewTextBoxColumn())
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits Component
        Public ReadOnly Property Columns As New List(Of GridColumn)
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Inherits Component
    End Class
End Namespace
