''' <summary>
''' Checks the three-digit tab: each test picks TabPage2, clicks radio buttons for three digits, a
''' multiplier and, optionally, a fifth ring, then clicks Button1. It reads the result from Label5
''' (value) and Label6 (unit), and, where checked, Label3 (percent tolerance) and Label4
''' (temperature coefficient). Form1Tests supplies a freshly shown Form1 to every test.
''' </summary>
Public Class ThreeDigitTests
    Inherits Form1Tests

    <Fact>
    Public Sub GelbViolettSchwarzRotBraunGives47KOhm()
        ChooseTab(form, "TabPage2")
        ' Gelb, Violett and Schwarz give 470, and the Rot multiplier makes it 47 000, shown as 47
        ' K Ohm; the Braun ring is expected to give 1% and 100.
        Click(form, "RadioButton59", "RadioButton75", "RadioButton81", "RadioButton96", "RadioButton108", "Button1")
        Assert.Equal("47", Text(form, "Label5"))
        Assert.Equal(" K Ohm", Text(form, "Label6"))
        Assert.Equal(" + - 1% ", Text(form, "Label3"))
        Assert.Equal(" + - 100 ", Text(form, "Label4"))
    End Sub

    ''' <summary>
    ''' Each row gives three digits, a multiplier, then the expected value and unit; the unit
    ''' follows the size of the product, and 47,1 shows the comma is expected as the decimal mark.
    ''' </summary>
    <Theory>
    <InlineData("RadioButton64", "RadioButton77", "RadioButton90", "RadioButton103", "999", " G Ohm")>
    <InlineData("RadioButton59", "RadioButton75", "RadioButton81", "RadioButton100", "470", " M Ohm")>
    <InlineData("RadioButton56", "RadioButton68", "RadioButton81", "RadioButton94", "100", " Ohm")>
    <InlineData("RadioButton59", "RadioButton75", "RadioButton82", "RadioButton93", "47,1", " Ohm")>
    <InlineData("RadioButton59", "RadioButton75", "RadioButton81", "RadioButton104", "0", "kein Wert")>
    Public Sub UnitFollowsTheProduct(ByVal first As String, ByVal second As String, ByVal third As String, ByVal multiplier As String, ByVal value As String, ByVal unit As String)
        ChooseTab(form, "TabPage2")
        Click(form, first, second, third, multiplier, "Button1")
        Assert.Equal(value, Text(form, "Label5"))
        Assert.Equal(unit, Text(form, "Label6"))
    End Sub

    <Fact>
    Public Sub BerechnenBeforeAnyColourShowsKeinWert()
        ' Nothing but Button1 is clicked, so only the unit label's fallback text is checked.
        ChooseTab(form, "TabPage2")
        Click(form, "Button1")
        Assert.Equal("kein Wert", Text(form, "Label6"))
    End Sub
End Class
