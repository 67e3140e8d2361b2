' Holds this form's shared state, built by the designer-generated constructor and released on
' disposal.
Partial Public Class malzemebarkodform
    Inherits DevExpress.XtraEditors.XtraForm

    Dim data1 As New DataTable
    Dim data2 As New DataTable
    ''' <summary>
    ''' In VB the bound 500 is the top index, so the array has 501 slots, numbered 0 to 500.
    ''' </summary>
    Dim dovizsembol(500) As String
    Dim barkodyok As Integer = 0
    Dim fiyatidegisen As Integer = 0
    Dim arananbarkodmalzemeref As String = ""

    Dim progressmax As Integer = 0
    Dim progressvalue As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is freed only on an explicit dispose, and only when the
        ' designer created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
