Imports Jeoparty_II

''' <summary>
''' The game's jobs, each through its board as the program starts it: Form1, the default
''' instance, reading default.jp2 from the working folder.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Writes the board as default.jp2 in a fresh folder and makes that the working folder, where
    ''' the game reads it. Module1's scores, last team, subtract flag and time are set to known
    ''' values before the board shows, so score assertions start from zero; time is in milliseconds,
    ''' as 3 seconds in the options become 3000.
    ''' </summary>
    Friend Shared Function StartGame(ByVal content As String) As Form1
        Dim dir As String = TempFolder()
        File.WriteAllText(Path.Combine(dir, "default.jp2"), content)
        Environment.CurrentDirectory = dir
        Module1.Team1 = 0 : Module1.Team2 = 0 : Module1.Team3 = 0 : Module1.Team4 = 0
        Module1.LastTeam = 0 : Module1.subtract = False : Module1.time = 10000
        Dim board As Form1 = Global.Jeoparty_II.My.MyProject.Forms.Form1
        board.Show()
        Return board
    End Function

    <Fact>
    Public Sub LoadsTheBoardFromDefaultJp2()
        Run(Sub()
                Dim board As Form1 = StartGame(Presentation())
                ' The caption is the title line plus " - Jeoparty!", and e5 shows 500, the points
                ' of that category's fifth clue line.
                Assert.Equal("Sample - Jeoparty!", board.Text)
                Assert.Equal("Alpha", board.Button1.Text)
                Assert.Equal("500", board.e5.Text)
                Assert.True(board.a1.Enabled)
                ' The sixth category is empty, so its column is off.
                Assert.False(board.f1.Enabled)
                Assert.True(board.Button7.Visible)
            End Sub)
        ' A final line with an empty category hides the final-round button.
        Run(Sub() Assert.False(StartGame(Presentation(finalLine:="| || ")).Button7.Visible))
    End Sub

    <Theory>
    <InlineData("[Jeoparty II 2.8.0 (Incomplete)]")>
    <InlineData("[Jeoparty II 2.3.0]")>
    Public Sub RefusesAnIncompleteOrOlderFileWithAMessage(ByVal header As String)
        Dim dir As String = TempFolder()
        File.WriteAllText(Path.Combine(dir, "default.jp2"), Presentation(header))
        ' The built game runs as its own process under mono, with the board's folder as its
        ' working folder, because dismissing the refusal ends that process, which WaitForExit then
        ' observes; the exe path is resolved from the test output folder.
        Dim game As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../002_JeopartyII/src/bin/Debug/net48/JeopartyII.exe")) & """") With {.WorkingDirectory = dir, .UseShellExecute = False})
        Try
            ' search --sync waits until a window named exactly Sorry exists, with ^ and $
            ' anchoring the name, and prints its window id; empty output means the 20-second
            ' timeout ran out first.
            Dim message As String = Xdotool("search --sync --name ^Sorry$").Trim()
            Assert.NotEqual("", message)
            ' Focuses that window and presses Return to dismiss the message.
            Xdotool("windowfocus --sync " & message & " key Return")
            ' Dismissing the message ends the game before the board shows.
            Assert.True(game.WaitForExit(20000))
        Finally
            ' Kills the game if it is still running, so a failed assertion leaves no process
            ' behind.
            If Not game.HasExited Then game.Kill()
        End Try
    End Sub

    Private Shared Function Xdotool(ByVal args As String) As String
        ' Each xdotool call runs under timeout with 20 seconds, so a window that never appears
        ' ends the call instead of hanging the test.
        Dim run As Process = Process.Start(New ProcessStartInfo("timeout", "20 xdotool " & args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Standard output is read to the end before waiting, so a full pipe cannot stall the child
        ' process.
        Dim output As String = run.StandardOutput.ReadToEnd()
        run.WaitForExit()
        Return output
    End Function

    <Fact>
    Public Sub TileShowsItsClueUntilTheTimeRunsOut()
        Run(Sub()
                Dim board As Form1 = StartGame(Presentation())
                ' Shortens the clue time to 300 ms after StartGame has reset it; the handler does
                ' nothing, so the clue must close itself when the time runs out, which the elapsed
                ' range checks.
                Module1.time = 300
                Dim shown As Boolean = False
                OnShown(Of Form2)(Sub(clue) shown = True)
                Dim watch As Stopwatch = Stopwatch.StartNew()
                Click(board.c3)
                Assert.True(shown)
                Assert.InRange(watch.ElapsedMilliseconds, 300, 5000)
                ' An opened tile is turned off, and its clue is written to jp2_view.htm.
                Assert.False(board.c3.Enabled)
                Assert.EndsWith("<center>Clue C3", CachePage("jp2_view.htm"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CorrectAddsAndIncorrectSubtractsThePoints()
        Run(Sub()
                Dim board As Form1 = StartGame(Presentation())
                ' Clue a2 is worth 200: D2 picks team 2, and Incorrect takes 200 from it with
                ' subtraction on; then team 1 is picked, and Correct adds 200.
                Module1.subtract = True
                OnShown(Of Form2)(Sub(clue)
                                      Key(clue, Keys.D2)
                                      Click(clue.UIincorrect)
                                      Click(clue.UIteam1)
                                      Click(clue.UIcorrect)
                                  End Sub)
                Click(board.a2)
                ' With subtraction off, Incorrect leaves the score; NA closes the clue.
                Module1.subtract = False
                OnShown(Of Form2)(Sub(clue)
                                      Click(clue.UIteam2)
                                      Click(clue.UIincorrect)
                                      Click(clue.UInoanswer)
                                  End Sub)
                Click(board.a3)
                ' a3 changes no score, so the totals are those from a2: team 1 at 200, team 2 at
                ' -200.
                Assert.Equal("200", board.t1.Text)
                Assert.Equal("-200", board.t2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DailyDoubleTakesTheTypedWager()
        Run(Sub()
                Dim board As Form1 = StartGame(Presentation())
                ' Clicking B2 first shows the daily-double banner; the wager typed into it, 300,
                ' replaces the tile's 200, so team 3 gets 300.
                OnShown(Of Fishsticks)(Sub(banner)
                                           banner.UIpoints.Text = "300"
                                           Click(banner.Label1)
                                       End Sub)
                OnShown(Of Form2)(Sub(clue)
                                      Assert.Equal("300", clue.UIpoints.Text)
                                      Click(clue.UIteam3)
                                      Click(clue.UIcorrect)
                                  End Sub)
                Click(board.b2)
                Assert.Equal(300, Module1.Team3)
                Assert.EndsWith("<center>Clue B2", CachePage("jp2_view.htm"))
            End Sub)
    End Sub

    <Fact>
    Public Sub OptionsChangeTheBoardAndTheRules()
        Run(Sub()
                Dim board As Form1 = StartGame(Presentation())
                OnShown(Of Dialog1)(Sub(options)
                                        Click(options.btnA1)
                                        options.t4.Text = "250"
                                        options.time.Text = "3"
                                        options.rdoSubtract.Checked = True
                                        options.rdoUIshowonmouse.Checked = True
                                        ' Setting Value in code does not raise Scroll, so OnScroll
                                        ' is raised by hand for the button font to follow.
                                        options.TrackBar1.Value = 16
                                        Raise(options.TrackBar1, "OnScroll", EventArgs.Empty)
                                        Click(options.OK_Button)
                                    End Sub)
                ' Panel1 opens the options: btnA1 turns tile a1 off, t4 sets team 4's score, a
                ' time of 3 becomes 3000 ms, and show-on-mouse gives UIsetting 1.
                Click(board.Panel1)
                ' Cancel keeps the points as they were.
                OnShown(Of Dialog1)(Sub(options)
                                        options.t4.Text = "77"
                                        ' Cancel discards the 77, so team 4 keeps 250.
                                        Click(options.Cancel_Button)
                                    End Sub)
                Click(board.Panel1)
                Assert.False(board.a1.Enabled)
                Assert.True(board.a2.Enabled)
                Assert.Equal("250", board.t4.Text)
                Assert.Equal(3000, Module1.time)
                Assert.True(Module1.subtract)
                Assert.Equal(1, Module1.UIsetting)
                Assert.Equal(16, board.Button6.Font.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub FinalRoundCreditsTheWager()
        Run(Sub()
                Dim board As Form1 = StartGame(Presentation())
                Dim category As String = Nothing
                ' The final screen shows the category and takes each team's wager; Wager5 is left
                ' blank, so team 5 has none, and clicking Label1 goes on to the prompt.
                OnShown(Of Final)(Sub(final)
                                      category = final.Label1.Text
                                      final.Wager1.Text = "500"
                                      final.Wager2.Text = "200"
                                      final.Wager3.Text = "300"
                                      final.Wager4.Text = "100"
                                      final.Wager6.Text = "600"
                                      Click(final.Label1)
                                  End Sub)
                Module1.subtract = True
                ' Team 1 answered the last clue.
                Module1.LastTeam = 1
                ' Each team is marked once: a repeated Correct or Incorrect for the same pick
                ' changes nothing, as the -200 and 500 below show.
                OnShown(Of Form2)(Sub(clue)
                                      ' Teams without a wager can't be picked.
                                      Assert.False(clue.UIteam5.Enabled)
                                      ' Correct before a team is picked credits nobody.
                                      Click(clue.UIcorrect)
                                      Assert.Equal(0, Module1.Team1)
                                      ' Incorrect and N deduct the team's own wager once, first or
                                      ' after another team's Correct.
                                      Click(clue.UIteam2)
                                      Click(clue.UIincorrect)
                                      Click(clue.UIincorrect)
                                      Assert.Equal(-200, Module1.Team2)
                                      Click(clue.UIteam1)
                                      ' Picking a team shows its wager in the points label.
                                      Assert.Equal("T1: 500", clue.UIpoints.Text)
                                      Click(clue.UIcorrect)
                                      Click(clue.UIcorrect)
                                      Assert.Equal(500, Module1.Team1)
                                      Key(clue, Keys.D4)
                                      Key(clue, Keys.N)
                                      ' D4 and then N deduct team 4's wager of 100.
                                      Assert.Equal(-100, Module1.Team4)
                                      ' Y credits too, and leaves the screen open for the rest.
                                      Key(clue, Keys.D3)
                                      Key(clue, Keys.Y)
                                      Assert.True(clue.Visible)
                                      ' Keys skip a team without a wager; the screen closes once
                                      ' every team is marked.
                                      Key(clue, Keys.D5)
                                      Click(clue.UIcorrect)
                                      Click(clue.UIteam6)
                                      Click(clue.UIcorrect)
                                      Assert.False(clue.Visible)
                                  End Sub)
                Click(board.Button7)
                Assert.Equal("Capitals", category)
                Assert.Equal(500, Module1.Team1)
                Assert.Equal(-200, Module1.Team2)
                Assert.Equal(300, Module1.Team3)
                ' Team 5 had no wager, so its score stays 0.
                Assert.Equal(0, Module1.Team5)
                ' Button7 opens the final round and is turned off once the round is played.
                Assert.False(board.Button7.Enabled)
                Assert.EndsWith("<center>Capital of France", CachePage("jp2_view.htm"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Sends a key to the clue screen by raising PreviewKeyDown on its WebBrowser1, the route these
    ''' tests use for team numbers and Y or N.
    ''' </summary>
    Private Shared Sub Key(ByVal clue As Form2, ByVal key As Keys)
        Raise(clue.WebBrowser1, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(key))
    End Sub
End Class
