''' <summary>
''' Shows a flashing panel and marks which of six team labels matches LastTeam, then hands a points
''' value back through Amt when clicked. On Load, LastTeam picks one of the six pUIteam routines,
''' each of which repaints all six labels so only the chosen one is inverted. Timer1 then keeps
''' moving Panel1 in front of and behind the other controls, using the switch field to alternate. A
''' click on Panel1 or Label1 copies UIpoints.Text into Amt and closes the form.
''' </summary>
Public Class Fishsticks
    ''' <summary>
    ''' Remembers which way the last tick moved Panel1; it starts False, so the first tick sends the
    ''' panel back.
    ''' </summary>
    Dim switch As Boolean

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Amt = UIpoints.Text
        Close()
    End Sub

    ''' <summary>
    ''' Each pUIteam routine sets both colors on all six labels, not just the chosen one, so no
    ''' earlier highlight is left behind; the chosen label gets white back and blue text, and the
    ''' others get the reverse.
    ''' </summary>
    Private Sub pUIteam1()
        UIteam1.BackColor = Color.White
        ' FromArgb(0, 0, 192) is a dark blue with red 0, green 0 and blue 192, used for both the
        ' normal background and the highlighted text.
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
    End Sub
    ''' <summary>
    ''' Same pattern as pUIteam1, with UIteam6 as the inverted label.
    ''' </summary>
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
    End Sub

    ''' <summary>
    ''' Flips Panel1's z-order on every tick to make it blink, for example: tick 1 sees switch
    ''' False, sends it back and sets True; tick 2 brings it forward and sets False.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If switch = True Then
            Panel1.BringToFront()
            switch = False
        Else
            Panel1.SendToBack()
            switch = True
        End If
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        ' Amt is set before Close so that the points text is already stored when the form goes
        ' away.
        Amt = UIpoints.Text
        Close()
    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Label1 repeats Panel1's action, so clicking either control stores the points and closes
        ' the form.
        Amt = UIpoints.Text
        Close()
    End Sub

    ''' <summary>
    ''' The six checks are independent, but LastTeam can equal only one of 1 to 6, so at most one
    ''' routine runs; any other value leaves the labels with their design-time colors.
    ''' </summary>
    Private Sub Fishsticks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If LastTeam = 1 Then
            pUIteam1()
        End If
        If LastTeam = 2 Then
            pUIteam2()
        End If
        If LastTeam = 3 Then
            pUIteam3()
        End If
        If LastTeam = 4 Then
            pUIteam4()
        End If
        If LastTeam = 5 Then
            pUIteam5()
        End If
        If LastTeam = 6 Then
            pUIteam6()
        End If
    End Sub
End Class
