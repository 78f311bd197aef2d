''' <summary>
''' The clue screen. It reads and updates shared state that is not declared here (LastTeam, Amt,
''' Team1 to Team6, FinalCat, FinalForm, subtract, UIsetting, time). FinalCat equal to "||USED|/"
''' marks the final round throughout.
''' </summary>
Public Class Form2

    Private Sub Form2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        UIpoints.ReadOnly = True
    End Sub
    ''' <summary>
    ''' LastTeam carries over between clues, so its highlight is restored here. In the final round
    ''' pUIteam0 runs afterwards and clears that highlight and UIpoints, and LastTeam is cleared
    ''' too, so a Correct before picking a team credits nobody.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer enables Timer1 at 10000 ms, so it is already running. Stop then Start
        ' restarts the countdown before Interval switches it to time.
        Timer1.Stop()
        Timer1.Start()
        'overrides timer with actual timer
        Timer1.Interval = time

        'LastTeam glitch fix
        If LastTeam = 1 Then pUIteam1()
        If LastTeam = 2 Then pUIteam2()
        If LastTeam = 3 Then pUIteam3()
        If LastTeam = 4 Then pUIteam4()
        If LastTeam = 5 Then pUIteam5()
        If LastTeam = 6 Then pUIteam6()

        'is in wager mode
        If Amt <> "Wager" Then UIpoints.Text = Amt

        'TurnoffUI
        If UIsetting = 2 Or UIsetting = 1 Then UIpanel.Visible = False

        'stops users from putting in more answers
        If FinalCat = "||USED|/" Then
            ' Teams whose wager box still reads "Wager" are disabled, for clicks and keys 1 to 6.
            pUIteam0()
            LastTeam = 0
            If FinalForm.Wager1.Text = "Wager" Then UIteam1.Enabled = False
            If FinalForm.Wager2.Text = "Wager" Then UIteam2.Enabled = False
            If FinalForm.Wager3.Text = "Wager" Then UIteam3.Enabled = False
            If FinalForm.Wager4.Text = "Wager" Then UIteam4.Enabled = False
            If FinalForm.Wager5.Text = "Wager" Then UIteam5.Enabled = False
            If FinalForm.Wager6.Text = "Wager" Then UIteam6.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Clears every highlight back to the designer's colours, white on (0,0,192), and blanks the
    ''' points box.
    ''' </summary>
    Private Sub pUIteam0()
        UIteam1.BackColor = Color.FromArgb(0, 0, 192)
        UIteam1.ForeColor = Color.White
        UIteam2.BackColor = Color.FromArgb(0, 0, 192)
        UIteam2.ForeColor = Color.White
        UIteam3.BackColor = Color.FromArgb(0, 0, 192)
        UIteam3.ForeColor = Color.White
        UIteam4.BackColor = Color.FromArgb(0, 0, 192)
        UIteam4.ForeColor = Color.White
        UIteam5.BackColor = Color.FromArgb(0, 0, 192)
        UIteam5.ForeColor = Color.White
        UIteam6.BackColor = Color.FromArgb(0, 0, 192)
        UIteam6.ForeColor = Color.White

        UIpoints.Text = ""

    End Sub
    ''' <summary>
    ''' pUIteam1 to pUIteam6 highlight one team by inverting its colours. In the final round each
    ''' also shows that team's wager, e.g. "T1: 500".
    ''' </summary>
    Private Sub pUIteam1()
        UIteam1.BackColor = Color.White
        UIteam1.ForeColor = Color.FromArgb(0, 0, 192)
        UIteam2.BackColor = Color.FromArgb(0, 0, 192)
        UIteam2.ForeColor = Color.White
        UIteam3.BackColor = Color.FromArgb(0, 0, 192)
        UIteam3.ForeColor = Color.White
        UIteam4.BackColor = Color.FromArgb(0, 0, 192)
        UIteam4.ForeColor = Color.White
        UIteam5.BackColor = Color.FromArgb(0, 0, 192)
        UIteam5.ForeColor = Color.White
        UIteam6.BackColor = Color.FromArgb(0, 0, 192)
        UIteam6.ForeColor = Color.White

        If FinalCat = "||USED|/" Then UIpoints.Text = "T1: " & FinalForm.Wager1.Text
    End Sub
    Private Sub pUIteam2()
        UIteam1.BackColor = Color.FromArgb(0, 0, 192)
        UIteam1.ForeColor = Color.White
        UIteam2.BackColor = Color.White
        UIteam2.ForeColor = Color.FromArgb(0, 0, 192)
        UIteam3.BackColor = Color.FromArgb(0, 0, 192)
        UIteam3.ForeColor = Color.White
        UIteam4.BackColor = Color.FromArgb(0, 0, 192)
        UIteam4.ForeColor = Color.White
        UIteam5.BackColor = Color.FromArgb(0, 0, 192)
        UIteam5.ForeColor = Color.White
        UIteam6.BackColor = Color.FromArgb(0, 0, 192)
        UIteam6.ForeColor = Color.White

        If FinalCat = "||USED|/" Then UIpoints.Text = "T2: " & FinalForm.Wager2.Text
    End Sub
    Private Sub pUIteam3()
        UIteam1.BackColor = Color.FromArgb(0, 0, 192)
        UIteam1.ForeColor = Color.White
        UIteam2.BackColor = Color.FromArgb(0, 0, 192)
        UIteam2.ForeColor = Color.White
        UIteam3.BackColor = Color.White
        UIteam3.ForeColor = Color.FromArgb(0, 0, 192)
        UIteam4.BackColor = Color.FromArgb(0, 0, 192)
        UIteam4.ForeColor = Color.White
        UIteam5.BackColor = Color.FromArgb(0, 0, 192)
        UIteam5.ForeColor = Color.White
        UIteam6.BackColor = Color.FromArgb(0, 0, 192)
        UIteam6.ForeColor = Color.White

        If FinalCat = "||USED|/" Then UIpoints.Text = "T3: " & FinalForm.Wager3.Text
    End Sub
    Private Sub pUIteam4()
        UIteam1.BackColor = Color.FromArgb(0, 0, 192)
        UIteam1.ForeColor = Color.White
        UIteam2.BackColor = Color.FromArgb(0, 0, 192)
        UIteam2.ForeColor = Color.White
        UIteam3.BackColor = Color.FromArgb(0, 0, 192)
        UIteam3.ForeColor = Color.White
        UIteam4.BackColor = Color.White
        UIteam4.ForeColor = Color.FromArgb(0, 0, 192)
        UIteam5.BackColor = Color.FromArgb(0, 0, 192)
        UIteam5.ForeColor = Color.White
        UIteam6.BackColor = Color.FromArgb(0, 0, 192)
        UIteam6.ForeColor = Color.White

        If FinalCat = "||USED|/" Then UIpoints.Text = "T4: " & FinalForm.Wager4.Text
    End Sub
    Private Sub pUIteam5()
        UIteam1.BackColor = Color.FromArgb(0, 0, 192)
        UIteam1.ForeColor = Color.White
        UIteam2.BackColor = Color.FromArgb(0, 0, 192)
        UIteam2.ForeColor = Color.White
        UIteam3.BackColor = Color.FromArgb(0, 0, 192)
        UIteam3.ForeColor = Color.White
        UIteam4.BackColor = Color.FromArgb(0, 0, 192)
        UIteam4.ForeColor = Color.White
        UIteam5.BackColor = Color.White
        UIteam5.ForeColor = Color.FromArgb(0, 0, 192)
        UIteam6.BackColor = Color.FromArgb(0, 0, 192)
        UIteam6.ForeColor = Color.White

        If FinalCat = "||USED|/" Then UIpoints.Text = "T5: " & FinalForm.Wager5.Text
    End Sub
    Private Sub pUIteam6()
        UIteam1.BackColor = Color.FromArgb(0, 0, 192)
        UIteam1.ForeColor = Color.White
        UIteam2.BackColor = Color.FromArgb(0, 0, 192)
        UIteam2.ForeColor = Color.White
        UIteam3.BackColor = Color.FromArgb(0, 0, 192)
        UIteam3.ForeColor = Color.White
        UIteam4.BackColor = Color.FromArgb(0, 0, 192)
        UIteam4.ForeColor = Color.White
        UIteam5.BackColor = Color.FromArgb(0, 0, 192)
        UIteam5.ForeColor = Color.White
        UIteam6.BackColor = Color.White
        UIteam6.ForeColor = Color.FromArgb(0, 0, 192)

        If FinalCat = "||USED|/" Then UIpoints.Text = "T6: " & FinalForm.Wager6.Text
    End Sub
    ''' <summary>
    ''' Closing a form shown with ShowDialog does not dispose it, so the instance and its state
    ''' remain. The timer is never stopped, so it keeps ticking while hidden.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub
    Private Sub UIteam1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UIteam1.Click
        LastTeam = 1
        pUIteam1()
    End Sub
    Private Sub UIteam2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UIteam2.Click
        LastTeam = 2
        pUIteam2()
    End Sub
    Private Sub UIteam3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UIteam3.Click
        LastTeam = 3
        pUIteam3()
    End Sub
    Private Sub UIteam4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UIteam4.Click
        LastTeam = 4
        pUIteam4()
    End Sub
    Private Sub UIteam5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UIteam5.Click
        LastTeam = 5
        pUIteam5()
    End Sub
    Private Sub UIteam6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UIteam6.Click
        LastTeam = 6
        pUIteam6()
    End Sub
    ''' <summary>
    ''' No answer: hides without changing any score.
    ''' </summary>
    Private Sub UInoanswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UInoanswer.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' In the final round Amt is replaced by the chosen team's wager text, so Amt afterwards holds
    ''' that wager, not the clue value. The team is then disabled and no longer chosen, so it cannot
    ''' be credited twice. If LastTeam is not 1 to 6, nothing is added, but outside the final round
    ''' the form still hides.
    ''' </summary>
    Private Sub UIcorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UIcorrect.Click
        If FinalCat = "||USED|/" Then
            If LastTeam = 1 Then Amt = FinalForm.Wager1.Text
            If LastTeam = 2 Then Amt = FinalForm.Wager2.Text
            If LastTeam = 3 Then Amt = FinalForm.Wager3.Text
            If LastTeam = 4 Then Amt = FinalForm.Wager4.Text
            If LastTeam = 5 Then Amt = FinalForm.Wager5.Text
            If LastTeam = 6 Then Amt = FinalForm.Wager6.Text

            If LastTeam = 1 Then UIteam1.Enabled = False
            If LastTeam = 2 Then UIteam2.Enabled = False
            If LastTeam = 3 Then UIteam3.Enabled = False
            If LastTeam = 4 Then UIteam4.Enabled = False
            If LastTeam = 5 Then UIteam5.Enabled = False
            If LastTeam = 6 Then UIteam6.Enabled = False
            pUIteam0()
        End If
        If LastTeam = 1 Then Team1 += Amt
        If LastTeam = 2 Then Team2 += Amt
        If LastTeam = 3 Then Team3 += Amt
        If LastTeam = 4 Then Team4 += Amt
        If LastTeam = 5 Then Team5 += Amt
        If LastTeam = 6 Then Team6 += Amt
        If FinalCat = "||USED|/" Then LastTeam = 0
        If FinalCat <> "||USED|/" Then Me.Close()
        ' Counts teams disabled at load for having no wager, so the final round closes once every
        ' wagering team has been marked.
        If UIteam1.Enabled = False And UIteam2.Enabled = False And UIteam3.Enabled = False And UIteam4.Enabled = False And UIteam5.Enabled = False And UIteam6.Enabled = False Then Me.Close()
    End Sub
    ''' <summary>
    ''' In the final round Amt is replaced by the chosen team's wager text, as Correct does, and that
    ''' wager is deducted; outside it the current Amt is. The form stays open so another team can
    ''' answer. In the final round the team is disabled and no longer chosen, so it is marked once.
    ''' </summary>
    Private Sub UIincorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UIincorrect.Click
        If FinalCat = "||USED|/" Then
            If LastTeam = 1 Then Amt = FinalForm.Wager1.Text
            If LastTeam = 2 Then Amt = FinalForm.Wager2.Text
            If LastTeam = 3 Then Amt = FinalForm.Wager3.Text
            If LastTeam = 4 Then Amt = FinalForm.Wager4.Text
            If LastTeam = 5 Then Amt = FinalForm.Wager5.Text
            If LastTeam = 6 Then Amt = FinalForm.Wager6.Text

            If LastTeam = 1 Then UIteam1.Enabled = False
            If LastTeam = 2 Then UIteam2.Enabled = False
            If LastTeam = 3 Then UIteam3.Enabled = False
            If LastTeam = 4 Then UIteam4.Enabled = False
            If LastTeam = 5 Then UIteam5.Enabled = False
            If LastTeam = 6 Then UIteam6.Enabled = False
        End If
        If subtract = True Then
            If LastTeam = 1 Then Team1 -= Amt
            If LastTeam = 2 Then Team2 -= Amt
            If LastTeam = 3 Then Team3 -= Amt
            If LastTeam = 4 Then Team4 -= Amt
            If LastTeam = 5 Then Team5 -= Amt
            If LastTeam = 6 Then Team6 -= Amt
        End If
        If FinalCat = "||USED|/" Then LastTeam = 0
        pUIteam0()
        UIpoints.Text = Amt

    End Sub

    ''' <summary>
    ''' Panel1 is transparent and covers the same spot as UIpanel (12,496, 80x62). Hovering shows
    ''' the controls unless UIsetting is 2. With UIsetting 1 they hide again on the form or Label1.
    ''' Other values leave them always visible.
    ''' </summary>
    Private Sub Panel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseEnter
        If UIsetting <> 2 Then UIpanel.Visible = True
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        If UIsetting = 1 Then UIpanel.Visible = False
    End Sub

    Private Sub Form2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        If UIsetting = 1 Then UIpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Keys arrive only while WebBrowser1 has focus, and only top-row digits match, not the keypad.
    ''' Keys 1 to 6 skip a team whose label is disabled.
    ''' </summary>
    Private Sub WebBrowser1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles WebBrowser1.PreviewKeyDown
        If e.KeyCode = Keys.D0 Then Me.Close()
        If e.KeyCode = Keys.D1 And UIteam1.Enabled Then
            LastTeam = 1
            pUIteam1()
        End If
        If e.KeyCode = Keys.D2 And UIteam2.Enabled Then
            LastTeam = 2
            pUIteam2()
        End If
        If e.KeyCode = Keys.D3 And UIteam3.Enabled Then
            LastTeam = 3
            pUIteam3()
        End If
        If e.KeyCode = Keys.D4 And UIteam4.Enabled Then
            LastTeam = 4
            pUIteam4()
        End If
        If e.KeyCode = Keys.D5 And UIteam5.Enabled Then
            LastTeam = 5
            pUIteam5()
        End If
        If e.KeyCode = Keys.D6 And UIteam6.Enabled Then
            LastTeam = 6
            pUIteam6()
        End If

        ' Y credits as C does: in the final round it disables the team and hides only once every
        ' team has been marked.
        If e.KeyCode = Keys.Y Then
            If FinalCat = "||USED|/" Then
                If LastTeam = 1 Then Amt = FinalForm.Wager1.Text
                If LastTeam = 2 Then Amt = FinalForm.Wager2.Text
                If LastTeam = 3 Then Amt = FinalForm.Wager3.Text
                If LastTeam = 4 Then Amt = FinalForm.Wager4.Text
                If LastTeam = 5 Then Amt = FinalForm.Wager5.Text
                If LastTeam = 6 Then Amt = FinalForm.Wager6.Text

                If LastTeam = 1 Then UIteam1.Enabled = False
                If LastTeam = 2 Then UIteam2.Enabled = False
                If LastTeam = 3 Then UIteam3.Enabled = False
                If LastTeam = 4 Then UIteam4.Enabled = False
                If LastTeam = 5 Then UIteam5.Enabled = False
                If LastTeam = 6 Then UIteam6.Enabled = False
                pUIteam0()
            End If
            If LastTeam = 1 Then Team1 += Amt
            If LastTeam = 2 Then Team2 += Amt
            If LastTeam = 3 Then Team3 += Amt
            If LastTeam = 4 Then Team4 += Amt
            If LastTeam = 5 Then Team5 += Amt
            If LastTeam = 6 Then Team6 += Amt
            If FinalCat = "||USED|/" Then LastTeam = 0
            If FinalCat <> "||USED|/" Then Me.Close()
            If UIteam1.Enabled = False And UIteam2.Enabled = False And UIteam3.Enabled = False And UIteam4.Enabled = False And UIteam5.Enabled = False And UIteam6.Enabled = False Then Me.Close()
        End If
        ' N deducts only. The highlight stays and the form stays open. In the final round the team
        ' is disabled and no longer chosen, as with I.
        If e.KeyCode = Keys.N Then
            If FinalCat = "||USED|/" Then
                If LastTeam = 1 Then Amt = FinalForm.Wager1.Text
                If LastTeam = 2 Then Amt = FinalForm.Wager2.Text
                If LastTeam = 3 Then Amt = FinalForm.Wager3.Text
                If LastTeam = 4 Then Amt = FinalForm.Wager4.Text
                If LastTeam = 5 Then Amt = FinalForm.Wager5.Text
                If LastTeam = 6 Then Amt = FinalForm.Wager6.Text

                If LastTeam = 1 Then UIteam1.Enabled = False
                If LastTeam = 2 Then UIteam2.Enabled = False
                If LastTeam = 3 Then UIteam3.Enabled = False
                If LastTeam = 4 Then UIteam4.Enabled = False
                If LastTeam = 5 Then UIteam5.Enabled = False
                If LastTeam = 6 Then UIteam6.Enabled = False
            End If
            If subtract = True Then
                If LastTeam = 1 Then Team1 -= Amt
                If LastTeam = 2 Then Team2 -= Amt
                If LastTeam = 3 Then Team3 -= Amt
                If LastTeam = 4 Then Team4 -= Amt
                If LastTeam = 5 Then Team5 -= Amt
                If LastTeam = 6 Then Team6 -= Amt

            End If
            If FinalCat = "||USED|/" Then LastTeam = 0
        End If
    End Sub
End Class
