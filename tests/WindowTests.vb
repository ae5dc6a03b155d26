''' <summary>
''' Tests Form1's window buttons and links. Beenden blocks while its question box is open, so a
''' timer started beforehand answers the box from inside its modal loop. The link tests raise the
''' click through reflection and wait for the address to appear in a log file.
''' </summary>
Public Class WindowTests
    Inherits Form1Tests

    ''' <summary>
    ''' Set by the timer once it has found the box, proving the question was really shown.
    ''' </summary>
    Private questionAnswered As Boolean

    ' Answers the question box of Beenden with the button of that text, once it is open.
    Private Sub AnswerQuestionWith(ByVal answer As String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ' Polls every 200 ms until a modal form exists, so the timer may be armed before
                ' the box opens.
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If box Is Nothing Then Return
                ' Stopped before clicking, so no further tick looks for a second box.
                timer.Stop()
                questionAnswered = True
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
            End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub BeendenAnsweredCancelKeepsForm1Open()
        ' Armed first, because clicking Button3 does not return until the box is answered.
        AnswerQuestionWith("Cancel")
        Click(form, "Button3")
        Assert.True(questionAnswered)
        Assert.True(form.Visible)
        Assert.Contains(form, Application.OpenForms.Cast(Of Form)())
    End Sub

    <Fact>
    Public Sub BeendenAnsweredOkClosesTheOpenForms()
        ' Opens the help window first, so the test shows OK closes every open form, not just
        ' Form1.
        Click(form, "Button4")
        AnswerQuestionWith("OK")
        Click(form, "Button3")
        Application.DoEvents()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub HilfeOpensTheHelpWindowBesideForm1()
        Click(form, "Button4")
        Application.DoEvents()
        Assert.True(Application.OpenForms.OfType(Of Widerstandsrechner2_0.hilfe)().Single().Visible)
        Assert.True(form.Visible)
    End Sub

    <Theory>
    <InlineData("LinkLabel1", "http://www.autor-homepage.example")>
    <InlineData("LinkLabel2", "http://www.gemeinde-seite.example")>
    Public Sub LinkReachesTheBrowserWithItsAddress(ByVal link As String, ByVal address As String)
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        Dim label As LinkLabel = Control(form, link)
        ' OnLinkClicked is protected, so reflection raises LinkClicked as a user click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))})
        Dim deadline = DateTime.Now.AddSeconds(10)
        ' Waits up to ten seconds in 100 ms steps, since the log may be filled after the click
        ' returns.
        While File.ReadAllText(log).Trim() = "" AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Assert.Equal(address, File.ReadAllText(log).Trim())
    End Sub
End Class
