Partial Public Class Form1
    Inherits Form

#Region "Upgrade Manager"
    'Rev. 2.3 to 2.5
    Private Sub Upgrade230()
        ' The first text line must equal the 2.3.0 header exactly, character for character.
        ' Anything else, even an extra trailing space, takes the fallback path before any text box
        ' is written, so this reader never fills a board halfway from text in another layout.
        If Not rtbLoad.Lines(0) = "[Jeoparty II 2.3.0]" Then
            ' The message appears before the fallback runs, so the user sees it even when the
            ' older reader then loads the file without trouble.
            MsgBox("Could not detect version 2.3.0 formatting.  Upgrade manager will try to detect earlier version.", MsgBoxStyle.Information, "Sorry")
            ' Control passes to Upgrade220 with rtbLoad unchanged. The Exit Sub after it keeps the
            ' parsing below from running on text whose lines sit in other places.
            Upgrade220()
            Exit Sub
        End If
        ' In the 2.3.0 layout, Lines(1) is the board title and Lines(2) through Lines(7) are the
        ' six category names, A to F in order. Each is copied whole, without trimming, so spaces
        ' around a name survive the import.
        txtTitle.Text = rtbLoad.Lines(1)
        txtAcat.Text = rtbLoad.Lines(2)
        txtBcat.Text = rtbLoad.Lines(3)
        txtCcat.Text = rtbLoad.Lines(4)
        txtDcat.Text = rtbLoad.Lines(5)
        txtEcat.Text = rtbLoad.Lines(6)
        ' The question lines follow at once, five per category. Category k (A = 0) row r is at
        ' Lines(8 + 5k + r - 1). For example, C3 is Lines(8 + 10 + 2) = Lines(20), and F5 is
        ' Lines(37).
        txtFcat.Text = rtbLoad.Lines(7)


        ' Each question line is "points|" then one skipped character, an optional "DD" bonus
        ' marker, the question, "||", one skipped character, and the answer. IndexOf is
        ' 0-based but Mid is 1-based, which is why the offsets below are shifted by one more
        ' than they appear.
        Dim mid1 As Integer = rtbLoad.Lines(8).IndexOf("|")
        ' The first "||" is taken as the question/answer split. If the line has no single "|"
        ' before it, mid1 and mid2 are the same position and the lengths below go wrong.
        Dim mid2 As Integer = rtbLoad.Lines(8).IndexOf("||")
        ' Mid(line, 1, mid1) takes exactly the characters before the first "|". For "200| Q
        ' text || A", mid1 is 3, so the points are "200". If "|" is missing, mid1 is -1 and
        ' Mid throws on the negative length.
        txtApoints1.Text = Mid(rtbLoad.Lines(8), 1, mid1)
        ' 1-based position mid1 + 3 is the second character after "|". For a line that begins
        ' "200| DD", that reads "DD". A question whose own text starts with "DD" in that spot
        ' is also read as a bonus question.
        If Mid(rtbLoad.Lines(8), mid1 + 3, 2) = "DD" Then
            ' Both branches set the check box explicitly, so a bonus flag left over from a board
            ' loaded earlier in the session is overwritten and never carried into this one.
            chkAdd1.Checked = True
            ' The question starts right after "DD", at 0-based index mid1 + 4, and stops just
            ' before "||". For "200| DD Q || A", mid1 is 3 and mid2 is 10, giving Mid(line, 8,
            ' 3) = " Q ". The leading space is removed by the loops further down. The trailing
            ' space is kept.
            txtAs1.Text = Mid(rtbLoad.Lines(8), mid1 + 5, mid2 - mid1 - 4)
            ' 1-based mid2 + 4 skips "||" and one more character. In the example above that is
            ' Mid(line, 14) = "A". The answer is not trimmed afterwards.
            txtAa1.Text = Mid(rtbLoad.Lines(8), mid2 + 4)
        Else
            ' The plain branch starts the question two characters earlier than the bonus branch,
            ' and its length is two larger. Those two characters are the "DD" marker, which is the
            ' whole difference between the branches.
            chkAdd1.Checked = False
            ' Without the marker, the question runs from 0-based mid1 + 2 up to just before
            ' "||". For "200| Q text || A", mid1 is 3 and mid2 is 12, so Mid(line, 6, 7) = "Q
            ' text ".
            txtAs1.Text = Mid(rtbLoad.Lines(8), mid1 + 3, mid2 - mid1 - 2)
            ' The answer offset depends only on mid2, so both branches read it the same way.
            ' Everything from the second character after "||" to the end of the line goes into the
            ' box, trailing spaces included.
            txtAa1.Text = Mid(rtbLoad.Lines(8), mid2 + 4)
        End If

        ' mid1 and mid2 are recomputed from each question line, so a position found on one line
        ' never leaks into the next. From here the same parse repeats for A2 at Lines(9).
        mid1 = rtbLoad.Lines(9).IndexOf("|")
        mid2 = rtbLoad.Lines(9).IndexOf("||")
        ' The points stay as text, and whatever comes before the first "|" is copied without a
        ' numeric check. For "abc| Q || A" the box receives "abc".
        txtApoints2.Text = Mid(rtbLoad.Lines(9), 1, mid1)
        ' The marker is read at a fixed offset, so "DD" counts only when exactly one character
        ' separates it from "|". For "200|DD Q || A" the two characters read are "D " and not
        ' "DD", so the plain branch runs and the question becomes "D Q ".
        If Mid(rtbLoad.Lines(9), mid1 + 3, 2) = "DD" Then
            chkAdd2.Checked = True
            ' Worked bonus case: for "500| DD Big one || Yes", mid1 is 3 and mid2 is 16, so
            ' Mid(line, 8, 9) gives " Big one ". The strip loops later turn that into "Big one ",
            ' and the trailing space stays.
            txtAs2.Text = Mid(rtbLoad.Lines(9), mid1 + 5, mid2 - mid1 - 4)
            txtAa2.Text = Mid(rtbLoad.Lines(9), mid2 + 4)
        Else
            ' Cleared here for the same reason as in the first question: no flag from a previous
            ' board may remain.
            chkAdd2.Checked = False
            ' Worked plain case: for "100| Sky || Blue", mid1 is 3 and mid2 is 9, so Mid(line, 6,
            ' 4) gives "Sky ". No leading space is left for the loops to remove.
            txtAs2.Text = Mid(rtbLoad.Lines(9), mid1 + 3, mid2 - mid1 - 2)
            ' In the same example, Mid(line, 13) starts at the "B" after "|| " and yields "Blue".
            txtAa2.Text = Mid(rtbLoad.Lines(9), mid2 + 4)
        End If

        ' A3 comes from Lines(10). Every question row uses the identical offsets, so a change to
        ' the format has to be made in all thirty blocks.
        mid1 = rtbLoad.Lines(10).IndexOf("|")
        mid2 = rtbLoad.Lines(10).IndexOf("||")
        txtApoints3.Text = Mid(rtbLoad.Lines(10), 1, mid1)
        If Mid(rtbLoad.Lines(10), mid1 + 3, 2) = "DD" Then
            chkAdd3.Checked = True
            txtAs3.Text = Mid(rtbLoad.Lines(10), mid1 + 5, mid2 - mid1 - 4)
            ' When nothing follows "|| ", the start position is past the end of the line and Mid
            ' returns an empty string, so the answer box is simply cleared.
            txtAa3.Text = Mid(rtbLoad.Lines(10), mid2 + 4)
        Else
            chkAdd3.Checked = False
            txtAs3.Text = Mid(rtbLoad.Lines(10), mid1 + 3, mid2 - mid1 - 2)
            txtAa3.Text = Mid(rtbLoad.Lines(10), mid2 + 4)
        End If

        ' A4 comes from Lines(11).
        mid1 = rtbLoad.Lines(11).IndexOf("|")
        mid2 = rtbLoad.Lines(11).IndexOf("||")
        txtApoints4.Text = Mid(rtbLoad.Lines(11), 1, mid1)
        If Mid(rtbLoad.Lines(11), mid1 + 3, 2) = "DD" Then
            chkAdd4.Checked = True
            txtAs4.Text = Mid(rtbLoad.Lines(11), mid1 + 5, mid2 - mid1 - 4)
            txtAa4.Text = Mid(rtbLoad.Lines(11), mid2 + 4)
        Else
            chkAdd4.Checked = False
            txtAs4.Text = Mid(rtbLoad.Lines(11), mid1 + 3, mid2 - mid1 - 2)
            txtAa4.Text = Mid(rtbLoad.Lines(11), mid2 + 4)
        End If

        ' A5 comes from Lines(12) and is the last question of category A.
        mid1 = rtbLoad.Lines(12).IndexOf("|")
        mid2 = rtbLoad.Lines(12).IndexOf("||")
        txtApoints5.Text = Mid(rtbLoad.Lines(12), 1, mid1)
        If Mid(rtbLoad.Lines(12), mid1 + 3, 2) = "DD" Then
            chkAdd5.Checked = True
            txtAs5.Text = Mid(rtbLoad.Lines(12), mid1 + 5, mid2 - mid1 - 4)
            txtAa5.Text = Mid(rtbLoad.Lines(12), mid2 + 4)
        Else
            chkAdd5.Checked = False
            txtAs5.Text = Mid(rtbLoad.Lines(12), mid1 + 3, mid2 - mid1 - 2)
            txtAa5.Text = Mid(rtbLoad.Lines(12), mid2 + 4)
        End If

        ' Category B begins at Lines(13), five lines after category A began. From here the check
        ' boxes follow the chkBdd naming instead of chkAdd.
        mid1 = rtbLoad.Lines(13).IndexOf("|")
        mid2 = rtbLoad.Lines(13).IndexOf("||")
        txtBpoints1.Text = Mid(rtbLoad.Lines(13), 1, mid1)
        If Mid(rtbLoad.Lines(13), mid1 + 3, 2) = "DD" Then
            chkBdd1.Checked = True
            txtBs1.Text = Mid(rtbLoad.Lines(13), mid1 + 5, mid2 - mid1 - 4)
            txtBa1.Text = Mid(rtbLoad.Lines(13), mid2 + 4)
        Else
            chkBdd1.Checked = False
            txtBs1.Text = Mid(rtbLoad.Lines(13), mid1 + 3, mid2 - mid1 - 2)
            txtBa1.Text = Mid(rtbLoad.Lines(13), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(14).IndexOf("|")
        mid2 = rtbLoad.Lines(14).IndexOf("||")
        txtBpoints2.Text = Mid(rtbLoad.Lines(14), 1, mid1)
        If Mid(rtbLoad.Lines(14), mid1 + 3, 2) = "DD" Then
            chkBdd2.Checked = True
            txtBs2.Text = Mid(rtbLoad.Lines(14), mid1 + 5, mid2 - mid1 - 4)
            txtBa2.Text = Mid(rtbLoad.Lines(14), mid2 + 4)
        Else
            chkBdd2.Checked = False
            txtBs2.Text = Mid(rtbLoad.Lines(14), mid1 + 3, mid2 - mid1 - 2)
            txtBa2.Text = Mid(rtbLoad.Lines(14), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(15).IndexOf("|")
        mid2 = rtbLoad.Lines(15).IndexOf("||")
        ' B3 comes from Lines(15). As in every block, the question box gets an unstripped value
        ' here, which the loops further down clean up.
        txtBpoints3.Text = Mid(rtbLoad.Lines(15), 1, mid1)
        If Mid(rtbLoad.Lines(15), mid1 + 3, 2) = "DD" Then
            chkBdd3.Checked = True
            txtBs3.Text = Mid(rtbLoad.Lines(15), mid1 + 5, mid2 - mid1 - 4)
            txtBa3.Text = Mid(rtbLoad.Lines(15), mid2 + 4)
        Else
            chkBdd3.Checked = False
            txtBs3.Text = Mid(rtbLoad.Lines(15), mid1 + 3, mid2 - mid1 - 2)
            txtBa3.Text = Mid(rtbLoad.Lines(15), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(16).IndexOf("|")
        mid2 = rtbLoad.Lines(16).IndexOf("||")
        txtBpoints4.Text = Mid(rtbLoad.Lines(16), 1, mid1)
        If Mid(rtbLoad.Lines(16), mid1 + 3, 2) = "DD" Then
            chkBdd4.Checked = True
            txtBs4.Text = Mid(rtbLoad.Lines(16), mid1 + 5, mid2 - mid1 - 4)
            txtBa4.Text = Mid(rtbLoad.Lines(16), mid2 + 4)
        Else
            chkBdd4.Checked = False
            txtBs4.Text = Mid(rtbLoad.Lines(16), mid1 + 3, mid2 - mid1 - 2)
            txtBa4.Text = Mid(rtbLoad.Lines(16), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(17).IndexOf("|")
        mid2 = rtbLoad.Lines(17).IndexOf("||")
        ' B5 comes from Lines(17) and closes category B.
        txtBpoints5.Text = Mid(rtbLoad.Lines(17), 1, mid1)
        If Mid(rtbLoad.Lines(17), mid1 + 3, 2) = "DD" Then
            chkBdd5.Checked = True
            txtBs5.Text = Mid(rtbLoad.Lines(17), mid1 + 5, mid2 - mid1 - 4)
            txtBa5.Text = Mid(rtbLoad.Lines(17), mid2 + 4)
        Else
            chkBdd5.Checked = False
            txtBs5.Text = Mid(rtbLoad.Lines(17), mid1 + 3, mid2 - mid1 - 2)
            txtBa5.Text = Mid(rtbLoad.Lines(17), mid2 + 4)
        End If

        ' Category C begins at Lines(18) and fills txtCpoints1 to txtCpoints5 with their question
        ' and answer boxes.
        mid1 = rtbLoad.Lines(18).IndexOf("|")
        mid2 = rtbLoad.Lines(18).IndexOf("||")
        txtCpoints1.Text = Mid(rtbLoad.Lines(18), 1, mid1)
        If Mid(rtbLoad.Lines(18), mid1 + 3, 2) = "DD" Then
            chkCdd1.Checked = True
            txtCs1.Text = Mid(rtbLoad.Lines(18), mid1 + 5, mid2 - mid1 - 4)
            txtCa1.Text = Mid(rtbLoad.Lines(18), mid2 + 4)
        Else
            chkCdd1.Checked = False
            txtCs1.Text = Mid(rtbLoad.Lines(18), mid1 + 3, mid2 - mid1 - 2)
            txtCa1.Text = Mid(rtbLoad.Lines(18), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(19).IndexOf("|")
        mid2 = rtbLoad.Lines(19).IndexOf("||")
        txtCpoints2.Text = Mid(rtbLoad.Lines(19), 1, mid1)
        If Mid(rtbLoad.Lines(19), mid1 + 3, 2) = "DD" Then
            chkCdd2.Checked = True
            txtCs2.Text = Mid(rtbLoad.Lines(19), mid1 + 5, mid2 - mid1 - 4)
            txtCa2.Text = Mid(rtbLoad.Lines(19), mid2 + 4)
        Else
            chkCdd2.Checked = False
            txtCs2.Text = Mid(rtbLoad.Lines(19), mid1 + 3, mid2 - mid1 - 2)
            txtCa2.Text = Mid(rtbLoad.Lines(19), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(20).IndexOf("|")
        mid2 = rtbLoad.Lines(20).IndexOf("||")
        txtCpoints3.Text = Mid(rtbLoad.Lines(20), 1, mid1)
        If Mid(rtbLoad.Lines(20), mid1 + 3, 2) = "DD" Then
            chkCdd3.Checked = True
            txtCs3.Text = Mid(rtbLoad.Lines(20), mid1 + 5, mid2 - mid1 - 4)
            txtCa3.Text = Mid(rtbLoad.Lines(20), mid2 + 4)
        Else
            chkCdd3.Checked = False
            txtCs3.Text = Mid(rtbLoad.Lines(20), mid1 + 3, mid2 - mid1 - 2)
            txtCa3.Text = Mid(rtbLoad.Lines(20), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(21).IndexOf("|")
        mid2 = rtbLoad.Lines(21).IndexOf("||")
        txtCpoints4.Text = Mid(rtbLoad.Lines(21), 1, mid1)
        If Mid(rtbLoad.Lines(21), mid1 + 3, 2) = "DD" Then
            chkCdd4.Checked = True
            txtCs4.Text = Mid(rtbLoad.Lines(21), mid1 + 5, mid2 - mid1 - 4)
            txtCa4.Text = Mid(rtbLoad.Lines(21), mid2 + 4)
        Else
            chkCdd4.Checked = False
            txtCs4.Text = Mid(rtbLoad.Lines(21), mid1 + 3, mid2 - mid1 - 2)
            txtCa4.Text = Mid(rtbLoad.Lines(21), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(22).IndexOf("|")
        mid2 = rtbLoad.Lines(22).IndexOf("||")
        ' C5 comes from Lines(22).
        txtCpoints5.Text = Mid(rtbLoad.Lines(22), 1, mid1)
        If Mid(rtbLoad.Lines(22), mid1 + 3, 2) = "DD" Then
            chkCdd5.Checked = True
            txtCs5.Text = Mid(rtbLoad.Lines(22), mid1 + 5, mid2 - mid1 - 4)
            txtCa5.Text = Mid(rtbLoad.Lines(22), mid2 + 4)
        Else
            chkCdd5.Checked = False
            txtCs5.Text = Mid(rtbLoad.Lines(22), mid1 + 3, mid2 - mid1 - 2)
            txtCa5.Text = Mid(rtbLoad.Lines(22), mid2 + 4)
        End If

        ' Category D begins at Lines(23).
        mid1 = rtbLoad.Lines(23).IndexOf("|")
        mid2 = rtbLoad.Lines(23).IndexOf("||")
        txtDpoints1.Text = Mid(rtbLoad.Lines(23), 1, mid1)
        If Mid(rtbLoad.Lines(23), mid1 + 3, 2) = "DD" Then
            chkDdd1.Checked = True
            txtDs1.Text = Mid(rtbLoad.Lines(23), mid1 + 5, mid2 - mid1 - 4)
            txtDa1.Text = Mid(rtbLoad.Lines(23), mid2 + 4)
        Else
            chkDdd1.Checked = False
            txtDs1.Text = Mid(rtbLoad.Lines(23), mid1 + 3, mid2 - mid1 - 2)
            txtDa1.Text = Mid(rtbLoad.Lines(23), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(24).IndexOf("|")
        mid2 = rtbLoad.Lines(24).IndexOf("||")
        txtDpoints2.Text = Mid(rtbLoad.Lines(24), 1, mid1)
        If Mid(rtbLoad.Lines(24), mid1 + 3, 2) = "DD" Then
            chkDdd2.Checked = True
            txtDs2.Text = Mid(rtbLoad.Lines(24), mid1 + 5, mid2 - mid1 - 4)
            txtDa2.Text = Mid(rtbLoad.Lines(24), mid2 + 4)
        Else
            chkDdd2.Checked = False
            txtDs2.Text = Mid(rtbLoad.Lines(24), mid1 + 3, mid2 - mid1 - 2)
            txtDa2.Text = Mid(rtbLoad.Lines(24), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(25).IndexOf("|")
        mid2 = rtbLoad.Lines(25).IndexOf("||")
        txtDpoints3.Text = Mid(rtbLoad.Lines(25), 1, mid1)
        If Mid(rtbLoad.Lines(25), mid1 + 3, 2) = "DD" Then
            chkDdd3.Checked = True
            txtDs3.Text = Mid(rtbLoad.Lines(25), mid1 + 5, mid2 - mid1 - 4)
            txtDa3.Text = Mid(rtbLoad.Lines(25), mid2 + 4)
        Else
            chkDdd3.Checked = False
            txtDs3.Text = Mid(rtbLoad.Lines(25), mid1 + 3, mid2 - mid1 - 2)
            txtDa3.Text = Mid(rtbLoad.Lines(25), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(26).IndexOf("|")
        mid2 = rtbLoad.Lines(26).IndexOf("||")
        txtDpoints4.Text = Mid(rtbLoad.Lines(26), 1, mid1)
        If Mid(rtbLoad.Lines(26), mid1 + 3, 2) = "DD" Then
            chkDdd4.Checked = True
            txtDs4.Text = Mid(rtbLoad.Lines(26), mid1 + 5, mid2 - mid1 - 4)
            txtDa4.Text = Mid(rtbLoad.Lines(26), mid2 + 4)
        Else
            chkDdd4.Checked = False
            txtDs4.Text = Mid(rtbLoad.Lines(26), mid1 + 3, mid2 - mid1 - 2)
            txtDa4.Text = Mid(rtbLoad.Lines(26), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(27).IndexOf("|")
        mid2 = rtbLoad.Lines(27).IndexOf("||")
        ' D5 comes from Lines(27).
        txtDpoints5.Text = Mid(rtbLoad.Lines(27), 1, mid1)
        If Mid(rtbLoad.Lines(27), mid1 + 3, 2) = "DD" Then
            chkDdd5.Checked = True
            txtDs5.Text = Mid(rtbLoad.Lines(27), mid1 + 5, mid2 - mid1 - 4)
            txtDa5.Text = Mid(rtbLoad.Lines(27), mid2 + 4)
        Else
            chkDdd5.Checked = False
            txtDs5.Text = Mid(rtbLoad.Lines(27), mid1 + 3, mid2 - mid1 - 2)
            txtDa5.Text = Mid(rtbLoad.Lines(27), mid2 + 4)
        End If

        ' Category E begins at Lines(28).
        mid1 = rtbLoad.Lines(28).IndexOf("|")
        mid2 = rtbLoad.Lines(28).IndexOf("||")
        txtEpoints1.Text = Mid(rtbLoad.Lines(28), 1, mid1)
        If Mid(rtbLoad.Lines(28), mid1 + 3, 2) = "DD" Then
            chkEdd1.Checked = True
            txtEs1.Text = Mid(rtbLoad.Lines(28), mid1 + 5, mid2 - mid1 - 4)
            txtEa1.Text = Mid(rtbLoad.Lines(28), mid2 + 4)
        Else
            chkEdd1.Checked = False
            txtEs1.Text = Mid(rtbLoad.Lines(28), mid1 + 3, mid2 - mid1 - 2)
            txtEa1.Text = Mid(rtbLoad.Lines(28), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(29).IndexOf("|")
        mid2 = rtbLoad.Lines(29).IndexOf("||")
        txtEpoints2.Text = Mid(rtbLoad.Lines(29), 1, mid1)
        If Mid(rtbLoad.Lines(29), mid1 + 3, 2) = "DD" Then
            chkEdd2.Checked = True
            txtEs2.Text = Mid(rtbLoad.Lines(29), mid1 + 5, mid2 - mid1 - 4)
            txtEa2.Text = Mid(rtbLoad.Lines(29), mid2 + 4)
        Else
            chkEdd2.Checked = False
            txtEs2.Text = Mid(rtbLoad.Lines(29), mid1 + 3, mid2 - mid1 - 2)
            txtEa2.Text = Mid(rtbLoad.Lines(29), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(30).IndexOf("|")
        mid2 = rtbLoad.Lines(30).IndexOf("||")
        txtEpoints3.Text = Mid(rtbLoad.Lines(30), 1, mid1)
        If Mid(rtbLoad.Lines(30), mid1 + 3, 2) = "DD" Then
            chkEdd3.Checked = True
            txtEs3.Text = Mid(rtbLoad.Lines(30), mid1 + 5, mid2 - mid1 - 4)
            txtEa3.Text = Mid(rtbLoad.Lines(30), mid2 + 4)
        Else
            chkEdd3.Checked = False
            txtEs3.Text = Mid(rtbLoad.Lines(30), mid1 + 3, mid2 - mid1 - 2)
            txtEa3.Text = Mid(rtbLoad.Lines(30), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(31).IndexOf("|")
        mid2 = rtbLoad.Lines(31).IndexOf("||")
        txtEpoints4.Text = Mid(rtbLoad.Lines(31), 1, mid1)
        If Mid(rtbLoad.Lines(31), mid1 + 3, 2) = "DD" Then
            chkEdd4.Checked = True
            txtEs4.Text = Mid(rtbLoad.Lines(31), mid1 + 5, mid2 - mid1 - 4)
            txtEa4.Text = Mid(rtbLoad.Lines(31), mid2 + 4)
        Else
            chkEdd4.Checked = False
            txtEs4.Text = Mid(rtbLoad.Lines(31), mid1 + 3, mid2 - mid1 - 2)
            txtEa4.Text = Mid(rtbLoad.Lines(31), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(32).IndexOf("|")
        mid2 = rtbLoad.Lines(32).IndexOf("||")
        ' E5 comes from Lines(32).
        txtEpoints5.Text = Mid(rtbLoad.Lines(32), 1, mid1)
        If Mid(rtbLoad.Lines(32), mid1 + 3, 2) = "DD" Then
            chkEdd5.Checked = True
            txtEs5.Text = Mid(rtbLoad.Lines(32), mid1 + 5, mid2 - mid1 - 4)
            txtEa5.Text = Mid(rtbLoad.Lines(32), mid2 + 4)
        Else
            chkEdd5.Checked = False
            txtEs5.Text = Mid(rtbLoad.Lines(32), mid1 + 3, mid2 - mid1 - 2)
            txtEa5.Text = Mid(rtbLoad.Lines(32), mid2 + 4)
        End If

        ' Category F begins at Lines(33) and is the last category the 2.3.0 layout carries.
        mid1 = rtbLoad.Lines(33).IndexOf("|")
        mid2 = rtbLoad.Lines(33).IndexOf("||")
        txtFpoints1.Text = Mid(rtbLoad.Lines(33), 1, mid1)
        If Mid(rtbLoad.Lines(33), mid1 + 3, 2) = "DD" Then
            chkFdd1.Checked = True
            txtFs1.Text = Mid(rtbLoad.Lines(33), mid1 + 5, mid2 - mid1 - 4)
            txtFa1.Text = Mid(rtbLoad.Lines(33), mid2 + 4)
        Else
            chkFdd1.Checked = False
            txtFs1.Text = Mid(rtbLoad.Lines(33), mid1 + 3, mid2 - mid1 - 2)
            txtFa1.Text = Mid(rtbLoad.Lines(33), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(34).IndexOf("|")
        mid2 = rtbLoad.Lines(34).IndexOf("||")
        txtFpoints2.Text = Mid(rtbLoad.Lines(34), 1, mid1)
        If Mid(rtbLoad.Lines(34), mid1 + 3, 2) = "DD" Then
            chkFdd2.Checked = True
            txtFs2.Text = Mid(rtbLoad.Lines(34), mid1 + 5, mid2 - mid1 - 4)
            txtFa2.Text = Mid(rtbLoad.Lines(34), mid2 + 4)
        Else
            chkFdd2.Checked = False
            txtFs2.Text = Mid(rtbLoad.Lines(34), mid1 + 3, mid2 - mid1 - 2)
            txtFa2.Text = Mid(rtbLoad.Lines(34), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(35).IndexOf("|")
        mid2 = rtbLoad.Lines(35).IndexOf("||")
        txtFpoints3.Text = Mid(rtbLoad.Lines(35), 1, mid1)
        If Mid(rtbLoad.Lines(35), mid1 + 3, 2) = "DD" Then
            chkFdd3.Checked = True
            txtFs3.Text = Mid(rtbLoad.Lines(35), mid1 + 5, mid2 - mid1 - 4)
            txtFa3.Text = Mid(rtbLoad.Lines(35), mid2 + 4)
        Else
            chkFdd3.Checked = False
            txtFs3.Text = Mid(rtbLoad.Lines(35), mid1 + 3, mid2 - mid1 - 2)
            txtFa3.Text = Mid(rtbLoad.Lines(35), mid2 + 4)
        End If

        mid1 = rtbLoad.Lines(36).IndexOf("|")
        mid2 = rtbLoad.Lines(36).IndexOf("||")
        txtFpoints4.Text = Mid(rtbLoad.Lines(36), 1, mid1)
        If Mid(rtbLoad.Lines(36), mid1 + 3, 2) = "DD" Then
            chkFdd4.Checked = True
            txtFs4.Text = Mid(rtbLoad.Lines(36), mid1 + 5, mid2 - mid1 - 4)
            txtFa4.Text = Mid(rtbLoad.Lines(36), mid2 + 4)
        Else
            chkFdd4.Checked = False
            txtFs4.Text = Mid(rtbLoad.Lines(36), mid1 + 3, mid2 - mid1 - 2)
            txtFa4.Text = Mid(rtbLoad.Lines(36), mid2 + 4)
        End If

        ' F5 comes from Lines(37), the last text line this reader looks at. Any lines after it are
        ' ignored.
        mid1 = rtbLoad.Lines(37).IndexOf("|")
        mid2 = rtbLoad.Lines(37).IndexOf("||")
        txtFpoints5.Text = Mid(rtbLoad.Lines(37), 1, mid1)
        If Mid(rtbLoad.Lines(37), mid1 + 3, 2) = "DD" Then
            chkFdd5.Checked = True
            txtFs5.Text = Mid(rtbLoad.Lines(37), mid1 + 5, mid2 - mid1 - 4)
            txtFa5.Text = Mid(rtbLoad.Lines(37), mid2 + 4)
        Else
            chkFdd5.Checked = False
            txtFs5.Text = Mid(rtbLoad.Lines(37), mid1 + 3, mid2 - mid1 - 2)
            txtFa5.Text = Mid(rtbLoad.Lines(37), mid2 + 4)
        End If

        ' The 2.3.0 layout has no data for the G fields, so they get the placeholder "(Empty)"
        ' instead of keeping values from whatever board was shown before.
        txtGcat.Text = "(Empty)"
        txtGs.Text = "(Empty)"
        txtGa.Text = "(Empty)"

        ' These loops run only after every question field is filled, because they strip the
        ' space the "DD" branch leaves at the front of the question. Each pass removes one
        ' leading space and the loop ends at the first other character. An empty text ends the
        ' loop immediately, and a text made only of spaces ends up empty. Tabs and trailing
        ' spaces stay.
        Do Until txtAs1.Text.StartsWith(" ") = False
            ' Each pass assigns Text again, so a question with n leading spaces takes n passes.
            ' For example, "  Big" becomes " Big" and then "Big", and the loop stops at "B".
            txtAs1.Text = Mid(txtAs1.Text, 2)
        Loop
        Do Until txtAs2.Text.StartsWith(" ") = False
            ' Plain-branch questions usually begin on a non-space and pass through unchanged.
            ' Extra spaces are removed, though: "200|   Q || A" is read as "  Q ", which ends up
            ' "Q ".
            txtAs2.Text = Mid(txtAs2.Text, 2)
        Loop
        Do Until txtAs3.Text.StartsWith(" ") = False
            txtAs3.Text = Mid(txtAs3.Text, 2)
        Loop
        Do Until txtAs4.Text.StartsWith(" ") = False
            txtAs4.Text = Mid(txtAs4.Text, 2)
        Loop
        Do Until txtAs5.Text.StartsWith(" ") = False
            txtAs5.Text = Mid(txtAs5.Text, 2)
        Loop
        ' Same leading-space strip for the category B questions.
        Do Until txtBs1.Text.StartsWith(" ") = False
            ' Only the question boxes are stripped. The B answers read earlier keep any spaces
            ' that followed the "|| " separator.
            txtBs1.Text = Mid(txtBs1.Text, 2)
        Loop
        Do Until txtBs2.Text.StartsWith(" ") = False
            txtBs2.Text = Mid(txtBs2.Text, 2)
        Loop
        Do Until txtBs3.Text.StartsWith(" ") = False
            txtBs3.Text = Mid(txtBs3.Text, 2)
        Loop
        Do Until txtBs4.Text.StartsWith(" ") = False
            txtBs4.Text = Mid(txtBs4.Text, 2)
        Loop
        Do Until txtBs5.Text.StartsWith(" ") = False
            txtBs5.Text = Mid(txtBs5.Text, 2)
        Loop
        ' Same leading-space strip for the category C questions.
        Do Until txtCs1.Text.StartsWith(" ") = False
            ' These loops read each box after its block above has filled it, so they see the final
            ' parsed question, bonus or not.
            txtCs1.Text = Mid(txtCs1.Text, 2)
        Loop
        Do Until txtCs2.Text.StartsWith(" ") = False
            txtCs2.Text = Mid(txtCs2.Text, 2)
        Loop
        Do Until txtCs3.Text.StartsWith(" ") = False
            txtCs3.Text = Mid(txtCs3.Text, 2)
        Loop
        Do Until txtCs4.Text.StartsWith(" ") = False
            txtCs4.Text = Mid(txtCs4.Text, 2)
        Loop
        Do Until txtCs5.Text.StartsWith(" ") = False
            txtCs5.Text = Mid(txtCs5.Text, 2)
        Loop
        ' Same leading-space strip for the category D questions.
        Do Until txtDs1.Text.StartsWith(" ") = False
            ' The loop stops as soon as the text is empty, so a blank question, as in "200| || A",
            ' ends as an empty box.
            txtDs1.Text = Mid(txtDs1.Text, 2)
        Loop
        Do Until txtDs2.Text.StartsWith(" ") = False
            txtDs2.Text = Mid(txtDs2.Text, 2)
        Loop
        Do Until txtDs3.Text.StartsWith(" ") = False
            txtDs3.Text = Mid(txtDs3.Text, 2)
        Loop
        Do Until txtDs4.Text.StartsWith(" ") = False
            txtDs4.Text = Mid(txtDs4.Text, 2)
        Loop
        Do Until txtDs5.Text.StartsWith(" ") = False
            txtDs5.Text = Mid(txtDs5.Text, 2)
        Loop
        ' Same leading-space strip for the category E questions.
        Do Until txtEs1.Text.StartsWith(" ") = False
            ' Only a plain space counts here. A tab at the front of an E question stays in place.
            txtEs1.Text = Mid(txtEs1.Text, 2)
        Loop
        Do Until txtEs2.Text.StartsWith(" ") = False
            txtEs2.Text = Mid(txtEs2.Text, 2)
        Loop
        Do Until txtEs3.Text.StartsWith(" ") = False
            txtEs3.Text = Mid(txtEs3.Text, 2)
        Loop
        Do Until txtEs4.Text.StartsWith(" ") = False
            txtEs4.Text = Mid(txtEs4.Text, 2)
        Loop
        Do Until txtEs5.Text.StartsWith(" ") = False
            txtEs5.Text = Mid(txtEs5.Text, 2)
        Loop
        ' Same leading-space strip for the category F questions.
        Do Until txtFs1.Text.StartsWith(" ") = False
            ' The F loops mirror the others. Every question box from A1 to F5 is handled exactly
            ' once.
            txtFs1.Text = Mid(txtFs1.Text, 2)
        Loop
        Do Until txtFs2.Text.StartsWith(" ") = False
            txtFs2.Text = Mid(txtFs2.Text, 2)
        Loop
        Do Until txtFs3.Text.StartsWith(" ") = False
            txtFs3.Text = Mid(txtFs3.Text, 2)
        Loop
        Do Until txtFs4.Text.StartsWith(" ") = False
            txtFs4.Text = Mid(txtFs4.Text, 2)
        Loop
        Do Until txtFs5.Text.StartsWith(" ") = False
            ' F5 is the last question stripped. Points, answers, the title and the category names
            ' never go through these loops, so their spaces remain as read.
            txtFs5.Text = Mid(txtFs5.Text, 2)
        Loop

        ' This is reached only after all 38 lines have been read without an exception. The
        ' user is asked to save under a new name because the fields now hold the imported
        ' board.
        MsgBox("Version 2.3.0 Presentation has been imported.  It is recommended that you save this presentation as a new file.", MsgBoxStyle.Information, "Import was Successful")
    End Sub
#End Region

End Class
