Imports Jeoparty_II_Editor

''' <summary>
''' The editor's jobs, each through its main window as the program starts it: Form1, the default
''' instance.
''' </summary>
Public Class EditorTests

    ''' <summary>
    ''' Returns the editor's default instance, shown without a modal loop so the test can keep
    ''' driving it; Run gives each test a new thread, so each test starts from a fresh form.
    ''' </summary>
    Private Shared Function StartEditor() As Form1
        Dim editor As Form1 = Global.Jeoparty_II_Editor.My.MyProject.Forms.Form1
        editor.Show()
        Return editor
    End Function

    ''' <summary>
    ''' Finds a text box by name anywhere in the editor's control tree, so loops can build names
    ''' such as "txtAs" &amp; 3 for txtAs3; a name with no match leaves Find's array empty, and the
    ''' (0) index throws.
    ''' </summary>
    Private Shared Function Box(ByVal editor As Form1, ByVal name As String) As TextBox
        Return CType(editor.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>
    ''' A clean board: a title, category 1 filled (its points keep the designer's 200 to 1000), the
    ''' other categories empty, and a final round.
    ''' </summary>
    Private Shared Function FilledEditor() As Form1
        Dim editor As Form1 = StartEditor()
        editor.txtTitle.Text = "Quiz"
        editor.txtAcat.Text = "Alpha"
        ' Fills the clue and answer of rows 1 to 5 of category 1 through their built names; the
        ' points boxes are left alone, which is why saved lines start at 200 and the game shows
        ' 1000 on a5.
        For i As Integer = 1 To 5
            Box(editor, "txtAs" & i).Text = "Clue A" & i
            Box(editor, "txtAa" & i).Text = "Answer A" & i
        Next
        editor.txtGcat.Text = "Capitals"
        editor.txtGs.Text = "Capital of France"
        editor.txtGa.Text = "Paris"
        Return editor
    End Function

    ''' <summary>
    ''' The file-dialog answer is queued before the click because the click blocks in the dialog's
    ''' modal loop until OnShown's timer types the path; the save is done when Click returns, so the
    ''' file can be read at once. Splitting on LF keeps the empty piece after the trailing newline,
    ''' so a 39-line file gives 40 elements.
    ''' </summary>
    Private Shared Function Save(ByVal editor As Form1, ByVal button As Button) As String()
        Dim file As String = Path.Combine(TempFolder(), "quiz.jp2")
        OnFileDialog(file)
        Click(button)
        Return IO.File.ReadAllText(file).Split(CChar(vbLf))
    End Function

    <Fact>
    Public Sub StartsWithOpenEnabled()
        Run(Sub()
                Dim editor As Form1 = StartEditor()
                ' btn1 opens a file, and btn3 saves, which stays locked until a check passes.
                Assert.True(editor.btn1.Enabled)
                Assert.False(editor.btn3.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpensAPresentationIntoTheFields()
        Run(Sub()
                Dim editor As Form1 = StartEditor()
                Dim file As String = Path.Combine(TempFolder(), "board.jp2")
                ' The Incomplete header marks a board saved with faults; opening it shows one
                ' notice titled Note: and still loads every field.
                IO.File.WriteAllText(file, Presentation("[Jeoparty II 2.8.0 (Incomplete)]"))
                Dim titles As New List(Of String)
                OnFileDialog(file)
                ' Only one message handler is queued, so a second box here would stay open and Run
                ' would fail on its 60-second timeout.
                OnMessage("OK", titles)
                Click(editor.btn1)
                Assert.Equal({"Note:"}, titles)
                Assert.Equal("Sample", editor.txtTitle.Text)
                Assert.Equal("Beta", editor.txtBcat.Text)
                Assert.Equal("Clue B2", editor.txtBs2.Text)
                ' B2's clue line carries the DD prefix, which loads as the ticked daily-double box
                ' and not as clue text.
                Assert.True(editor.chkBdd2.Checked)
                Assert.Equal("Answer E5", editor.txtEa5.Text)
                ' Points come from the text before the first bar: "500| Clue F5|| Answer F5" gives
                ' 500 even though the sixth category's title line is empty.
                Assert.Equal("500", editor.txtFpoints5.Text)
                Assert.Equal("Capitals", editor.txtGcat.Text)
                Assert.Equal("Paris", editor.txtGa.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpgradesOlderPresentations()
        ' The clue lines of the 2.8.0 board, with their answers.
        Dim clues As List(Of String) = New List(Of String)(Presentation().Split(CChar(vbLf))).GetRange(8, 30)
        Dim categories As String() = {"Alpha", "Beta", "Gamma", "Delta", "Epsilon", "Zeta"}
        ' 2.3.0: a header, the title, the categories, and clues with answers but no final round.
        Run(Sub()
                Dim editor As Form1 = StartEditor()
                Dim file As String = Path.Combine(TempFolder(), "old.jp2")
                ' The file holds a header, a title, six categories and 30 clues, 38 lines, with no
                ' final line after them.
                Dim lines As New List(Of String) From {"[Jeoparty II 2.3.0]", "Old"}
                lines.AddRange(categories)
                lines.AddRange(clues)
                IO.File.WriteAllText(file, String.Join(vbLf, lines) & vbLf)
                Dim titles As New List(Of String)
                OnFileDialog(file)
                OnMessage("OK", titles)
                Click(editor.btn1)
                ' An older file imports with a single success message instead of the Note: shown
                ' for an incomplete 2.8.0 board.
                Assert.Equal({"Import was Successful"}, titles)
                Assert.Equal("Old", editor.txtTitle.Text)
                Assert.Equal("Clue B2", editor.txtBs2.Text)
                Assert.True(editor.chkBdd2.Checked)
                Assert.Equal("Answer F5", editor.txtFa5.Text)
            End Sub)
        ' 2.2.0 and earlier: no header or title, and clues without answers.
        Run(Sub()
                Dim editor As Form1 = StartEditor()
                Dim file As String = Path.Combine(TempFolder(), "older.jp2")
                Dim lines As New List(Of String)(categories)
                ' Cuts each clue at the double bar, so "100| Clue A1|| Answer A1" becomes "100|
                ' Clue A1"; the file is only six category lines and 30 such lines.
                lines.AddRange(clues.ConvertAll(Function(clue) clue.Substring(0, clue.IndexOf("||"))))
                IO.File.WriteAllText(file, String.Join(vbLf, lines) & vbLf)
                Dim titles As New List(Of String)
                OnFileDialog(file)
                ' Two handlers are queued for the two boxes this import shows, and the handled
                ' list keeps them from answering the same box.
                OnMessage("OK", titles)
                OnMessage("OK", titles)
                Click(editor.btn1)
                Assert.Equal({"Sorry", "Import was Successful"}, titles)
                Assert.Equal("Zeta", editor.txtFcat.Text)
                ' Points are still read from each line: row 3 of the third category was written as
                ' 300.
                Assert.Equal("300", editor.txtCpoints3.Text)
                Assert.Equal("Clue B2", editor.txtBs2.Text)
                Assert.True(editor.chkBdd2.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub CheckMarksFaultsAndUnlocksSaveOnACleanBoard()
        Run(Sub()
                Dim editor As Form1 = FilledEditor()
                editor.txtAs3.Text = ""
                ' Each edit is one fault: a blank clue in a filled category, a script tag, a
                ' less-than sign in a title, points that are not a number, and a clue in category
                ' 3 whose title is empty, which marks txtCcat.
                editor.txtAs4.Text = "<Script>x</Script>"
                editor.txtBcat.Text = "A<B"
                editor.txtCpoints1.Text = "abc"
                editor.txtCs1.Text = "Clue C1"
                editor.txtGa.Text = ""
                Dim asked As Boolean = False
                ' Dialog1 lists the faults; No closes it without saving, and asked proves that it
                ' opened.
                OnShown(Of Dialog1)(Sub(errors)
                                        asked = True
                                        Click(errors.No_Button)
                                    End Sub)
                Click(editor.btn2)
                Assert.True(asked)
                Assert.Equal(Drawing.Color.Salmon, editor.txtAs3.BackColor)
                Assert.Equal(Drawing.Color.Salmon, editor.txtAs4.BackColor)
                Assert.Equal(Drawing.Color.Salmon, editor.txtBcat.BackColor)
                Assert.Equal(Drawing.Color.Salmon, editor.txtCpoints1.BackColor)
                Assert.Equal(Drawing.Color.Salmon, editor.txtCcat.BackColor)
                ' A tab with a fault gets an asterisk inside its padded caption, while unmarked
                ' boxes such as txtAs1 stay white.
                Assert.Equal("  Category 1*  ", editor.TabPage1.Text)
                Assert.Equal("  Category 2*  ", editor.TabPage2.Text)
                Assert.Equal(Drawing.Color.Salmon, editor.txtGa.BackColor)
                Assert.Equal("  Final Prompt*  ", editor.TabPage7.Text)
                Assert.Equal(Drawing.Color.White, editor.txtAs1.BackColor)
                Assert.False(editor.btn3.Enabled)

                editor.txtAs3.Text = "Clue A3"
                editor.txtAs4.Text = "Clue A4"
                ' Emptying category 2's title and category 3's only clue leaves both categories
                ' wholly blank, which the check accepts.
                editor.txtBcat.Text = ""
                editor.txtCs1.Text = ""
                editor.txtGa.Text = "Paris"
                ' No Dialog1 handler is queued now, so the check must find no fault; had the
                ' dialog opened, nothing would close it and Run would time out.
                Click(editor.btn2)
                Assert.Equal("  Category 1  ", editor.TabPage1.Text)
                Assert.Equal("  Final Prompt  ", editor.TabPage7.Text)
                Assert.Equal(Drawing.Color.White, editor.txtGa.BackColor)
                Assert.True(editor.btn3.Enabled)
                Assert.True(editor.btn4.Enabled)
                ' An edit anywhere, Category 3's title too, asks for a new check.
                editor.txtCcat.Text = "Gamma"
                Assert.False(editor.btn3.Enabled)
                Assert.True(editor.btn2.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SavesTheBoardIn39Lines()
        Run(Sub()
                Dim editor As Form1 = FilledEditor()
                ' A ticked daily-double box puts "DD " before the clue text in the saved line, as
                ' the A2 element shows.
                editor.chkAdd2.Checked = True
                Click(editor.btn2)
                Dim lines As String() = Save(editor, editor.btn3)
                ' The 39 lines are the header, the title, six categories, 30 clues and the final
                ' line; the trailing newline adds the empty 40th element.
                Assert.Equal(40, lines.Length)
                Assert.Equal("", lines(39))
                Assert.Equal("[Jeoparty II 2.8.0]", lines(0))
                Assert.Equal("Quiz", lines(1))
                Assert.Equal("Alpha", lines(2))
                Assert.Equal("", lines(3))
                Assert.Equal("200| Clue A1|| Answer A1", lines(8))
                Assert.Equal("400| DD Clue A2|| Answer A2", lines(9))
                ' Element 13 is 8 + 5, the first clue of category 2: its clue and answer are blank
                ' around the separators, but the designer's 200 is kept.
                Assert.Equal("200| || ", lines(13))
                Assert.Equal("Capitals| Capital of France|| Paris", lines(38))
                Assert.True(editor.btn4.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SavesAFaultyBoardAsIncompleteOnYes()
        Run(Sub()
                Dim editor As Form1 = FilledEditor()
                ' A blank answer for A2 is a fault; Yes on the fault list saves anyway from btn2,
                ' so Save is called with btn2.
                editor.txtAa2.Text = ""
                OnShown(Of Dialog1)(Sub(errors) Click(errors.Yes_Button))
                Dim lines As String() = Save(editor, editor.btn2)
                ' A board saved past its faults gets the Incomplete header, which the game
                ' refuses, and the empty answer is written as it is.
                Assert.Equal("[Jeoparty II 2.8.0 (Incomplete)]", lines(0))
                Assert.Equal("400| Clue A2|| ", lines(9))
                Assert.False(editor.btn3.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintsTheAnswerSheetInThePreview()
        Run(Sub()
                Dim editor As Form1 = FilledEditor()
                ' A passing check unlocks btn4, which opens the print preview.
                Click(editor.btn2)
                Dim caption As String = Nothing
                OnShown(Of Form2)(Sub(preview)
                                      caption = preview.Text
                                      ' Closing the preview from its own menu lets the test go on;
                                      ' the caption is the board title plus " - Print Preview".
                                      preview.CloseToolStripMenuItem.PerformClick()
                                  End Sub)
                Click(editor.btn4)
                Assert.Equal("Quiz - Print Preview", caption)
                Dim page As String = CachePage("jp2_print.htm")
                Assert.Contains("<title>Quiz</title>", page)
                Assert.Contains("Clue A5", page)
                Assert.Contains("Answer A5", page)
                Assert.Contains("Paris", page)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearPutsEveryFieldBackAfterYes()
        Run(Sub()
                Dim editor As Form1 = FilledEditor()
                ' Changed points and a ticked daily double show that Clear restores the designer
                ' values, 200 and unticked, and does not only blank them.
                editor.txtApoints1.Text = "50"
                editor.chkAdd1.Checked = True
                Dim titles As New List(Of String)
                OnMessage("Yes", titles)
                Click(editor.btnClear)
                Assert.Equal({"Are You Sure?"}, titles)
                Assert.Equal("", editor.txtTitle.Text)
                Assert.Equal("", editor.txtAcat.Text)
                Assert.Equal("", editor.txtAs1.Text)
                Assert.Equal("", editor.txtAa5.Text)
                Assert.Equal("200", editor.txtApoints1.Text)
                Assert.False(editor.chkAdd1.Checked)
                Assert.Equal("", editor.txtGs.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RichTextDialogRewritesTheHtmlOnOkAndKeepsTheBoxOnCancel()
        Run(Sub()
                Dim editor As Form1 = FilledEditor()
                OnShown(Of HTMLDialog)(Sub(dialog)
                                           ' The dialog opens with the box's current text as its
                                           ' HTML.
                                           Assert.Equal("Clue A1", dialog.HtmlEditorControl1.InnerHtml)
                                           ' On OK the centred paragraph becomes <CENTER>, STRONG
                                           ' becomes <B> and EM becomes <I>, and every paragraph
                                           ' but the last ends in <BR> before its line break.
                                           dialog.HtmlEditorControl1.Text = "<P align=center><STRONG>Big</STRONG></P>" & vbCrLf & "<P><EM>Two</EM></P>"
                                           Click(dialog.OK_Button)
                                       End Sub)
                Click(editor.rtfAs1)
                Assert.Equal("<CENTER><B>Big</B></CENTER><BR>" & vbCrLf & "<I>Two</I>", editor.txtAs1.Text)
                ' Each of two paragraphs with the same alignment is closed.
                OnShown(Of HTMLDialog)(Sub(dialog)
                                           ' Right, none, right: the unaligned middle paragraph
                                           ' keeps its text and gains a <BR>, and the third
                                           ' paragraph opens its own <RIGHT>.
                                           dialog.HtmlEditorControl1.Text = "<P align=right>One</P>" & vbCrLf & "<P>Two</P>" & vbCrLf & "<P align=right>Three</P>"
                                           Click(dialog.OK_Button)
                                       End Sub)
                Click(editor.rtfAs2)
                Assert.Equal("<RIGHT>One</RIGHT><BR>" & vbCrLf & "Two<BR>" & vbCrLf & "<RIGHT>Three</RIGHT>", editor.txtAs2.Text)
                OnShown(Of HTMLDialog)(Sub(dialog)
                                           dialog.HtmlEditorControl1.Text = "<B>Other</B>"
                                           Click(dialog.Cancel_Button)
                                       End Sub)
                ' Cancel leaves the answer box as FilledEditor set it and drops the edited HTML.
                Click(editor.rtfAa1)
                Assert.Equal("Answer A1", editor.txtAa1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NotePictureAndLinkOpenTheHtmlHelp()
        Run(Sub()
                Dim editor As Form1 = StartEditor()
                Dim help As New List(Of String)
                ' One handler per help dialog: the picture click and the link click each open one,
                ' and the handled list gives each handler a different dialog.
                For i As Integer = 1 To 2
                    OnShown(Of Dialog2)(Sub(dialog)
                                            help.Add(dialog.Label1.Text)
                                            Click(dialog.OK_Button)
                                        End Sub)
                Next
                Click(editor.PictureBox1)
                ' The protected OnLinkClicked is invoked with the label's first link, as a click
                ' on that link would raise it.
                Raise(editor.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(editor.LinkLabel2.Links(0)))
                Assert.Equal(2, help.Count)
                Assert.Contains("<script", help(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub SavedBoardPlaysInTheGame()
        Dim board As String = Nothing
        Run(Sub()
                Dim editor As Form1 = FilledEditor()
                Click(editor.btn2)
                ' Joining the split elements with LF rebuilds the file text, and the empty last
                ' element restores the trailing newline.
                board = String.Join(vbLf, Save(editor, editor.btn3))
            End Sub)
        Run(Sub()
                ' The second Run gives the game its own thread, after the first Run has disposed
                ' the editor's forms.
                Dim game As Jeoparty_II.Form1 = GameTests.StartGame(board)
                Assert.Equal("Quiz - Jeoparty!", game.Text)
                Assert.Equal("Alpha", game.Button1.Text)
                ' a5 shows 1000 because FilledEditor kept the editor's default points; b1 is off
                ' because category 2 was saved blank; Button7 shows because the final line has a
                ' category.
                Assert.Equal("1000", game.a5.Text)
                Assert.False(game.b1.Enabled)
                Assert.True(game.Button7.Visible)
            End Sub)
    End Sub
End Class
