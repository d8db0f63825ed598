''' <summary>
''' The episode, actor and quote quizzes, opened from Frmmain as a player opens them.
''' </summary>
Public Class QuizTests
    Inherits UiTest

    ''' <summary>
    ''' Checks the option with this text in the group box and returns what Verify says.
    ''' </summary>
    Private Function Answer(group As GroupBox, verify As Button, choice As String) As List(Of String)
        group.Controls.OfType(Of RadioButton).First(Function(r) r.Text = choice).Checked = True
        Return Messages(Sub() verify.PerformClick())
    End Function

    ''' <summary>
    ''' The visible form of type T: the one a combo box item has just created.
    ''' </summary>
    Private Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).Single(Function(f) f.Visible)
    End Function

    <Fact>
    Public Sub EpisodesOpenAnswerAndLeadToTheNext()
        Dim main = ShowMain(3)
        main.ComboBox2.SelectedIndex = 0
        Dim first = Shown(Of frmS1E1)()
        Assert.False(main.Visible)
        Assert.Equal("Jericho Episode 1: Pilot", first.Text)
        Assert.Equal({"Correct"}, Answer(first.GroupBox1, first.Button1, "Five years"))
        Assert.Equal({"Try Again"}, Answer(first.GroupBox1, first.Button1, "One year"))
        Assert.Equal({"No"}, Answer(first.GroupBox10, first.Button10, "Jimmy"))
        first.Button13.PerformClick()
        Assert.False(first.Visible)
        Assert.True(Forms.frmS1E2.Visible)

        ShowMain(3).ComboBox3.SelectedIndex = 3
        Dim jennings = Shown(Of frmS2E4)()
        Assert.Equal({"Correct"}, Answer(jennings.GroupBox1, jennings.Button1, "Contractor"))
        Assert.Equal({"Try Again"}, Answer(jennings.GroupBox1, jennings.Button1, "Bank"))
        jennings.Button13.PerformClick()
        Assert.True(Forms.frmS2E5.Visible)
    End Sub

    <Fact>
    Public Sub GivenEpisodesAnswerAndLeadOn()
        Dim main = ShowMain(3)
        main.ComboBox3.SelectedIndex = 4
        Dim termination = Shown(Of frmS2E5)()
        termination.RadioButton1.Checked = True
        Assert.Equal({"Correct"}, Messages(Sub() termination.Button1.PerformClick()))
        termination.RadioButton2.Checked = True
        Assert.NotEqual({"Correct"}, Messages(Sub() termination.Button1.PerformClick()))
        termination.Button13.PerformClick()
        Assert.True(Forms.frmS2E6.Visible)

        ShowMain(3).ComboBox3.SelectedIndex = 6
        Dim patriots = Shown(Of frmS2E7)()
        patriots.Button13.PerformClick()
        Assert.True(main.Visible)
    End Sub

    ''' <summary>
    ''' Question two: the first option of question one takes the focus, and so its check, when
    ''' the form is shown.
    ''' </summary>
    <Fact>
    Public Sub VerifyWithNothingChosenSaysNothing()
        ShowMain(3).Button5.PerformClick()
        Assert.Empty(Messages(Sub() Forms.frmS1E1.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub ActorsOpenAnswerAndLeadToTheNext()
        Dim main = ShowMain(4)
        main.ComboBox4.SelectedIndex = 11
        Assert.True(Shown(Of frmsweeney)().Visible)
        Shown(Of frmsweeney)().Hide()

        ShowMain(4).ComboBox4.SelectedIndex = 10
        Dim morales = Shown(Of frmmorales)()
        Assert.Equal({"Correct"}, Answer(morales.GroupBox1, morales.Button1, "Beck"))
        Assert.Equal({"No"}, Answer(morales.GroupBox1, morales.Button1, "Goetz"))
        morales.Button13.PerformClick()
        Assert.True(Forms.frmsweeney.Visible)
    End Sub

    <Fact>
    Public Sub QuotesAnswerAndLeadToTheSecondSet()
        ShowMain(2).Button4.PerformClick()
        Dim quotes = Forms.frmquote1
        Assert.True(quotes.Visible)
        Assert.Equal({"Correct"}, Answer(quotes.GroupBox2, quotes.Button2, "Mimi"))
        Assert.Equal({"Try Again"}, Answer(quotes.GroupBox2, quotes.Button2, "Emily"))
        quotes.Button13.PerformClick()
        Assert.True(Forms.frmquote2.Visible)
    End Sub

End Class
