''' <summary>
''' Frmmain, the scramble screens, frmconfiguration and frmabout.
''' </summary>
Public Class MainTests
    Inherits UiTest

    <Fact>
    Public Sub MainWindowOpensWithItsResources()
        ' The main window must be visible after ShowMain, and resource mc1, the first morse
        ' picture, must load as a Bitmap.
        Dim main = ShowMain()
        Assert.True(main.Visible)
        Assert.NotNull(main.TabPage1.BackgroundImage)
        Assert.IsType(Of Bitmap)(Global.jerichotvshow.My.Resources.mc1)
    End Sub

    <Fact>
    Public Sub ScrambleScreensJudgeTheGuess()
        Dim main = ShowMain(1)
        ' Each entry pairs a main-window button with a lambda for the screen it opens. The default
        ' instance is fetched only after the click has shown it.
        Dim screens As New Dictionary(Of Button, Func(Of Form)) From {
            {main.Button2, Function() Forms.frmepisodescamble1}, {main.Button3, Function() Forms.frmactorscramble},
            {main.Button9, Function() Forms.frmdirectorscramble}, {main.Button10, Function() Forms.frmwriterscramble},
            {main.Button11, Function() Forms.frmproducerscramble}, {main.Button18, Function() Forms.frmmorsecode}}
        For Each pair In screens
            ShowMain(1)
            pair.Key.PerformClick()
            Dim screen = pair.Value.Invoke()
            Assert.True(screen.Visible)
            Assert.False(main.Visible)
            Dim pick = CType(screen.Controls("btnSelect"), Button)
            Dim guess = CType(screen.Controls("btnGuess"), Button)
            ' btnSelect must run first. The right guess typed in below is the private tempword
            ' field, read after the pick.
            pick.PerformClick()
            screen.Controls("tbguess").Text = CStr(Field(screen, "tempword"))
            Assert.Equal({"Correct"}, Messages(Sub() guess.PerformClick()))
            screen.Controls("tbguess").Text = "not the word"
            Assert.Equal({"Incorrect"}, Messages(Sub() guess.PerformClick()))
            ' Button3 on each scramble screen goes back to Frmmain.
            CType(screen.Controls("Button3"), Button).PerformClick()
            Assert.True(main.Visible)
        Next
    End Sub

    <Fact>
    Public Sub ChosenColourReachesAScrambleScreen()
        Dim main = ShowMain()
        main.ConnfigurationToolStripMenuItem.PerformClick()
        Dim config = Forms.frmconfiguration
        Assert.True(config.Visible)
        ' The colours go into the dialogs before frmactorscramble is opened, because that screen
        ' reads them at its Load.
        config.BGSColor.Color = Color.Red
        config.FSColor.Color = Color.Yellow
        config.Button7.PerformClick()
        Assert.True(main.Visible)
        ShowMain(1).Button3.PerformClick()
        ' ToArgb compares only the colour value, so the named Red equals the same colour read back
        ' from the control.
        Assert.Equal(Color.Red.ToArgb, Forms.frmactorscramble.BackColor.ToArgb)
        Assert.Equal(Color.Yellow.ToArgb, Forms.frmactorscramble.lblscrambled.ForeColor.ToArgb)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutScreen()
        Dim main = ShowMain()
        main.AboutToolStripMenuItem.PerformClick()
        Assert.True(Forms.frmabout.Visible)
        ' Label1 must show the product name from the assembly's information.
        Assert.Equal(Global.jerichotvshow.My.MyProject.Application.Info.ProductName, Forms.frmabout.Label1.Text)
        Forms.frmabout.Button1.PerformClick()
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub WebsiteHandsItsUrlToXdgOpen()
        ' GetTempFileName creates the file empty, so the loop's first ReadAllText succeeds before
        ' anything is logged.
        Dim log = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Dim main = ShowMain()
        main.WebsiteToolStripMenuItem.PerformClick()
        Dim waited = Diagnostics.Stopwatch.StartNew()
        ' The URL may reach the log after the click returns. The loop therefore rereads the file
        ' every 100 ms for at most five seconds.
        While Not IO.File.ReadAllText(log).Contains("http://trivia-site.example") AndAlso waited.ElapsedMilliseconds < 5000
            Threading.Thread.Sleep(100)
        End While
        Assert.Contains("http://trivia-site.example", IO.File.ReadAllText(log))
        Assert.True(main.Visible)
    End Sub

End Class
