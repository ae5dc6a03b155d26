<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test opens Form1 as the program does; afterwards every form left open is disposed.
Public MustInherit Class Form1Tests
    Implements IDisposable

    Protected ReadOnly form As New Widerstandsrechner2_0.Form1

    Protected Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Dispose()
        Next
    End Sub
End Class

' Works Form1's controls as a user does, finding them by name.
Module FormDriver
    Function Control(ByVal form As Form, ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    Sub ChooseTab(ByVal form As Form, ByVal tab As String)
        Control(form, "TabControl1").SelectedTab = Control(form, tab)
        Application.DoEvents()
    End Sub

    Sub Click(ByVal form As Form, ByVal ParamArray names As String())
        For Each name In names
            Control(form, name).PerformClick()
        Next
    End Sub

    Function Text(ByVal form As Form, ByVal name As String) As String
        Return Control(form, name).Text
    End Function
End Module
