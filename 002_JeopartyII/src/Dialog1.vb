''' <summary>
''' Lets the user change settings by acting directly on the main form and on shared state, instead
''' of handing values back to a caller. Thirty grid buttons, lettered A to F and numbered 1 to 5,
''' each switch their own background between dark and light gray, and that color is their only
''' state. The track bar resizes the fonts of Button1 through Button6 on Form1 as it moves, after
''' Dialog1_Load sets it from Button1's current size. The three radio buttons write 0, 1 or 2 into
''' UIsetting as soon as one is checked. All of these changes take effect before OK or Cancel is
''' pressed, and neither button undoes them.
''' </summary>
Public Class Dialog1

    ''' <summary>
    ''' The caller of ShowDialog gets OK back. Nothing else needs to happen here, because every
    ''' handler below has already applied its change to Form1, UIsetting or the grid colors.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel only reports Cancel to the caller. Font sizes and UIsetting changed earlier in this
    ''' dialog stay as they are.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any BackColor other than DarkGray falls to the Else branch, so a button that starts in any
    ''' other color turns DarkGray on its first click. After that it goes LightGray, DarkGray,
    ''' LightGray, and so on. Nothing else records whether a cell has been toggled.
    ''' </summary>
    Private Sub btnA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA1.Click
        If btnA1.BackColor = Color.DarkGray Then
            btnA1.BackColor = Color.LightGray
        Else
            btnA1.BackColor = Color.DarkGray
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as btnA1_Click. Each grid button has its own handler and they share no code, so
    ''' a change to the colors or to the rule must be made in all thirty.
    ''' </summary>
    Private Sub btnA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA2.Click
        If btnA2.BackColor = Color.DarkGray Then
            btnA2.BackColor = Color.LightGray
        Else
            btnA2.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA3.Click
        If btnA3.BackColor = Color.DarkGray Then
            btnA3.BackColor = Color.LightGray
        Else
            btnA3.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA4.Click
        If btnA4.BackColor = Color.DarkGray Then
            btnA4.BackColor = Color.LightGray
        Else
            btnA4.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA5.Click
        If btnA5.BackColor = Color.DarkGray Then
            btnA5.BackColor = Color.LightGray
        Else
            btnA5.BackColor = Color.DarkGray
        End If
    End Sub

    ''' <summary>
    ''' Row B repeats the A-row toggle for its five buttons. No handler reads or changes any button
    ''' but its own.
    ''' </summary>
    Private Sub btnB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB1.Click
        If btnB1.BackColor = Color.DarkGray Then
            btnB1.BackColor = Color.LightGray
        Else
            btnB1.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB2.Click
        If btnB2.BackColor = Color.DarkGray Then
            btnB2.BackColor = Color.LightGray
        Else
            btnB2.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB3.Click
        If btnB3.BackColor = Color.DarkGray Then
            btnB3.BackColor = Color.LightGray
        Else
            btnB3.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB4.Click
        If btnB4.BackColor = Color.DarkGray Then
            btnB4.BackColor = Color.LightGray
        Else
            btnB4.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB5.Click
        If btnB5.BackColor = Color.DarkGray Then
            btnB5.BackColor = Color.LightGray
        Else
            btnB5.BackColor = Color.DarkGray
        End If
    End Sub

    ''' <summary>
    ''' Row C uses the same two colors. Comparing against DarkGray alone means LightGray and any
    ''' other color are handled alike.
    ''' </summary>
    Private Sub btnC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC1.Click
        If btnC1.BackColor = Color.DarkGray Then
            btnC1.BackColor = Color.LightGray
        Else
            btnC1.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC2.Click
        If btnC2.BackColor = Color.DarkGray Then
            btnC2.BackColor = Color.LightGray
        Else
            btnC2.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC3.Click
        If btnC3.BackColor = Color.DarkGray Then
            btnC3.BackColor = Color.LightGray
        Else
            btnC3.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnC4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC4.Click
        If btnC4.BackColor = Color.DarkGray Then
            btnC4.BackColor = Color.LightGray
        Else
            btnC4.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnC5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC5.Click
        If btnC5.BackColor = Color.DarkGray Then
            btnC5.BackColor = Color.LightGray
        Else
            btnC5.BackColor = Color.DarkGray
        End If
    End Sub

    ''' <summary>
    ''' Row D follows the same pattern, with one independent toggle per button.
    ''' </summary>
    Private Sub btnD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD1.Click
        If btnD1.BackColor = Color.DarkGray Then
            btnD1.BackColor = Color.LightGray
        Else
            btnD1.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD2.Click
        If btnD2.BackColor = Color.DarkGray Then
            btnD2.BackColor = Color.LightGray
        Else
            btnD2.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD3.Click
        If btnD3.BackColor = Color.DarkGray Then
            btnD3.BackColor = Color.LightGray
        Else
            btnD3.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnD4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD4.Click
        If btnD4.BackColor = Color.DarkGray Then
            btnD4.BackColor = Color.LightGray
        Else
            btnD4.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnD5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD5.Click
        If btnD5.BackColor = Color.DarkGray Then
            btnD5.BackColor = Color.LightGray
        Else
            btnD5.BackColor = Color.DarkGray
        End If
    End Sub

    ''' <summary>
    ''' Row E follows the same pattern, with one independent toggle per button.
    ''' </summary>
    Private Sub btnE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE1.Click
        If btnE1.BackColor = Color.DarkGray Then
            btnE1.BackColor = Color.LightGray
        Else
            btnE1.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE2.Click
        If btnE2.BackColor = Color.DarkGray Then
            btnE2.BackColor = Color.LightGray
        Else
            btnE2.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnE3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE3.Click
        If btnE3.BackColor = Color.DarkGray Then
            btnE3.BackColor = Color.LightGray
        Else
            btnE3.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnE4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE4.Click
        If btnE4.BackColor = Color.DarkGray Then
            btnE4.BackColor = Color.LightGray
        Else
            btnE4.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnE5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE5.Click
        If btnE5.BackColor = Color.DarkGray Then
            btnE5.BackColor = Color.LightGray
        Else
            btnE5.BackColor = Color.DarkGray
        End If
    End Sub

    ''' <summary>
    ''' Row F is the last row of the five-by-six grid of toggles.
    ''' </summary>
    Private Sub btnF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF1.Click
        If btnF1.BackColor = Color.DarkGray Then
            btnF1.BackColor = Color.LightGray
        Else
            btnF1.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF2.Click
        If btnF2.BackColor = Color.DarkGray Then
            btnF2.BackColor = Color.LightGray
        Else
            btnF2.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF3.Click
        If btnF3.BackColor = Color.DarkGray Then
            btnF3.BackColor = Color.LightGray
        Else
            btnF3.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub btnF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF4.Click
        If btnF4.BackColor = Color.DarkGray Then
            btnF4.BackColor = Color.LightGray
        Else
            btnF4.BackColor = Color.DarkGray
        End If
    End Sub

    ''' <summary>
    ''' Last grid handler. Like the others, its state exists only as this button's BackColor, so
    ''' anything that repaints or resets that color also resets the toggle.
    ''' </summary>
    Private Sub btnF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF5.Click
        If btnF5.BackColor = Color.DarkGray Then
            btnF5.BackColor = Color.LightGray
        Else
            btnF5.BackColor = Color.DarkGray
        End If
    End Sub


    ''' <summary>
    ''' Each of the six buttons gets a new Font with its own family and the track bar's integer
    ''' value as the size in points, always Bold. Any other style the button had, such as italic, is
    ''' dropped. For example, a slider value of 14 gives each button a 14-point bold font in its
    ''' existing family. The Font constructor throws for a size of zero or less, so the track bar's
    ''' minimum must stay above zero.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Form1.Button1.Font = New System.Drawing.Font(Form1.Button1.Font.FontFamily, TrackBar1.Value, FontStyle.Bold)
        Form1.Button2.Font = New System.Drawing.Font(Form1.Button2.Font.FontFamily, TrackBar1.Value, FontStyle.Bold)
        Form1.Button3.Font = New System.Drawing.Font(Form1.Button3.Font.FontFamily, TrackBar1.Value, FontStyle.Bold)
        Form1.Button4.Font = New System.Drawing.Font(Form1.Button4.Font.FontFamily, TrackBar1.Value, FontStyle.Bold)
        Form1.Button5.Font = New System.Drawing.Font(Form1.Button5.Font.FontFamily, TrackBar1.Value, FontStyle.Bold)
        Form1.Button6.Font = New System.Drawing.Font(Form1.Button6.Font.FontFamily, TrackBar1.Value, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' CInt rounds the point size to a whole number, with halves going to the even number, so 10.5
    ''' becomes 10 and 11.5 becomes 12. Only Button1 is read, so if the six buttons differ, the
    ''' slider shows Button1's size. Assigning Value in code does not raise Scroll, so opening the
    ''' dialog changes no font. A size outside the track bar's Minimum to Maximum range makes this
    ''' assignment throw.
    ''' </summary>
    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TrackBar1.Value = CInt(Form1.Button1.Font.SizeInPoints)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the radio being unchecked as well as for the one being checked. The
    ''' Checked test keeps only the newly selected option's value, which is 0 here.
    ''' </summary>
    Private Sub rdoUIshowalways_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUIshowalways.CheckedChanged
        If rdoUIshowalways.Checked = True Then UIsetting = 0
    End Sub

    ''' <summary>
    ''' Checking this option stores 1 in UIsetting at once, without waiting for OK.
    ''' </summary>
    Private Sub rdoUIshowonmouse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUIshowonmouse.CheckedChanged
        If rdoUIshowonmouse.Checked = True Then UIsetting = 1
    End Sub

    ''' <summary>
    ''' Stores 2. If no radio is checked while the dialog is open, UIsetting keeps the value it had
    ''' before.
    ''' </summary>
    Private Sub rdoUIdisable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUIdisable.CheckedChanged
        If rdoUIdisable.Checked = True Then UIsetting = 2
    End Sub
End Class
