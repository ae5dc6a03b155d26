' Opens Form1 as the program does and works its controls as a user does.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module FormDriver
    Function OpenForm1() As Widerstandsrechner2_0.Form1
        Dim form As New Widerstandsrechner2_0.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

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
