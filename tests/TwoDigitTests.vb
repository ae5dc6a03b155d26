''' <summary>
''' Checks the two-digit tab: two digit buttons, a multiplier and a tolerance ring on TabPage1, then
''' Button2, with the result read from the same labels as the three-digit tab. Percent values use a
''' comma here, while one test switches to a point culture.
''' </summary>
Public Class TwoDigitTests
    Inherits Form1Tests

    <Fact>
    Public Sub RotRotRotGoldGives22KOhm()
        ChooseTab(form, "TabPage1")
        ' 22 times 100 is 2200, shown as 2,2 K Ohm; Gold sets 5% in Label3 and leaves Label4 at
        ' Kein Wert.
        Click(form, "RadioButton5", "RadioButton18", "RadioButton31", "RadioButton41", "Button2")
        Assert.Equal("2,2", Text(form, "Label5"))
        Assert.Equal(" K Ohm", Text(form, "Label6"))
        Assert.Equal(" + - 5% ", Text(form, "Label3"))
        Assert.Equal(" Kein Wert ", Text(form, "Label4"))
    End Sub

    ''' <summary>
    ''' With the digits 4 and 7 fixed, only the multiplier varies: one row scales the value into M
    ''' Ohm, the other yields 0 with the text kein Wert.
    ''' </summary>
    <Theory>
    <InlineData("RadioButton35", "47", " M Ohm")>
    <InlineData("RadioButton39", "0", "kein Wert")>
    Public Sub UnitFollowsTheProduct(ByVal multiplier As String, ByVal value As String, ByVal unit As String)
        ChooseTab(form, "TabPage1")
        Click(form, "RadioButton7", "RadioButton23", multiplier, "Button2")
        Assert.Equal(value, Text(form, "Label5"))
        Assert.Equal(unit, Text(form, "Label6"))
    End Sub

    <Fact>
    Public Sub SchwarzRingShowsTemperatureCoefficientWithoutPercent()
        ChooseTab(form, "TabPage1")
        ' No calculate click follows, so the ring alone must update Label3 and Label4 when it is
        ' clicked.
        Click(form, "RadioButton42")
        Assert.Equal(" Kein Wert ", Text(form, "Label3"))
        Assert.Equal(" + - 250 ", Text(form, "Label4"))
    End Sub

    <Fact>
    Public Sub SilberMultiplierIsAHundredthWhereThePointIsTheDecimalMark()
        Dim german = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is changed so the point becomes the decimal mark: 47 times 0.01 must read
        ' 0.47.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            ChooseTab(form, "TabPage1")
            Click(form, "RadioButton7", "RadioButton23", "RadioButton27", "Button2")
            Assert.Equal("0.47", Text(form, "Label5"))
            Assert.Equal(" Ohm", Text(form, "Label6"))
        Finally
            ' Restored in Finally so a failed assert cannot leave later tests in the wrong
            ' culture.
            Threading.Thread.CurrentThread.CurrentCulture = german
        End Try
    End Sub
End Class
