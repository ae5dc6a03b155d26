Public Class TwoDigitTests
    Inherits Form1Tests

    <Fact>
    Public Sub RotRotRotGoldGives22KOhm()
        ChooseTab(form, "TabPage1")
        Click(form, "RadioButton5", "RadioButton18", "RadioButton31", "RadioButton41", "Button2")
        Assert.Equal("2,2", Text(form, "Label5"))
        Assert.Equal(" K Ohm", Text(form, "Label6"))
        Assert.Equal(" + - 5% ", Text(form, "Label3"))
        Assert.Equal(" Kein Wert ", Text(form, "Label4"))
    End Sub

    <Theory>
    <InlineData("RadioButton35", "47", " M Ohm")>
    <InlineData("RadioButton39", "0", "kein Wert")>
    Public Sub UnitFollowsTheProduct(ByVal multiplier As String, ByVal value As String, ByVal unit As String)
        ChooseTab(form, "TabPage1")
        Click(form, "RadioButton7", "RadioButton23", multiplier, "Button2")
        Assert.Equal(value, Text(form, "Label5"))
        Assert.Equal(unit, Text(form, "Label6"))
    End Sub
End Class
