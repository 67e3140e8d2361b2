Imports System.Reflection
Imports CALNEZA
Imports Xunit

Public Class MalzemebarkodformTests
    <Fact>
    Public Sub OpensWithEveryPartMadeAndPlaced()
        Using form As New malzemebarkodform()
            ' Friend WithEvents members of a VB form appear as non-public properties, so this list
            ' holds the form's declared parts, and the count of 189 fails as soon as one is added
            ' or removed.
            Dim fields = GetType(malzemebarkodform).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            Assert.Equal(189, fields.Length)
            For Each field In fields
                Dim part = field.GetValue(form)
                Assert.True(part IsNot Nothing, field.Name & " is not created")
                Dim top = TryCast(part, Control)
                ' Climbs to the outermost parent, so a control nested at any depth is judged by
                ' the container it finally sits in.
                Do While top IsNot Nothing AndAlso top.Parent IsNot Nothing
                    top = top.Parent
                Loop
                ' Parts that are not controls give Nothing and pass, and popupControlContainer2
                ' may stand alone because it is only shown inside a drop-down.
                Assert.True(top Is Nothing OrElse top Is form OrElse top Is form.popupControlContainer2, field.Name & " is not placed")
            Next
            Assert.Equal(21, form.GridView1.Columns.Count)
            Assert.Equal(50, form.GridView2.Columns.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DisposeReleasesTheComponents()
        Dim form As New malzemebarkodform()
        Dim released As New List(Of Object)
        ' These six are the form's components that are not controls; each one raises Disposed only
        ' if disposing the form reaches it.
        For Each part As ComponentModel.IComponent In {form.yukletimer, form.BarManager1, form.ımageCollection1, form.ımageCollection2, form.PopupMenu1, form.PopupMenu2}
            AddHandler part.Disposed, Sub(sender, e) released.Add(sender)
        Next
        form.Dispose()
        Assert.Equal(6, released.Count)
    End Sub
End Class
