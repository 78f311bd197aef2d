Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''This part of the program is for backwards compatibility with version 2.2.0 and lower

    Private Sub Upgrade220()
        ' A holds the zero-based position of "|" in whichever row is being parsed. Each of the
        ' thirty rows, from index 6 to 35, sets it again before using it, so no value carries over
        ' from one row to the next.
        Dim A As Integer

        ' Only the version test is inside this Try. Every later step that fails raises an
        ' exception out of the method instead of showing the message below.
        Try
            ' Line index 6 is the first points row, so in a file of this format its first
            ' character is a points digit. For "200| Who", Mid gives "2" and CInt succeeds. A
            ' letter throws, and so does an empty line, where Mid gives "" and CInt("") fails. A
            ' file with fewer than seven lines throws as well, because Lines(6) is out of range.
            ' Only one character is tested, so any file whose seventh line starts with a digit
            ' passes.
            Dim i As Integer = CInt(Mid(rtbLoad.Lines(6), 1, 1))
            'this line is for integer detection (a test, in essence) to verify version

        Catch
            ' The bare Catch treats any exception from the test as "not this format." No text box
            ' has been touched yet at this point.
            MsgBox("Could not detect version 2.2.0 formatting.  Upgrade manager will quit.", MsgBoxStyle.Information, "Sorry")

            ' Leaving here keeps every field exactly as it was, so a board already on the form is
            ' not partly overwritten.
            Exit Sub

        End Try

        'Categories
        txtAcat.Text = rtbLoad.Lines(0)
        txtBcat.Text = rtbLoad.Lines(1)
        txtCcat.Text = rtbLoad.Lines(2)
        txtDcat.Text = rtbLoad.Lines(3)
        txtEcat.Text = rtbLoad.Lines(4)
        txtFcat.Text = rtbLoad.Lines(5)

        'Points and Values
        A = rtbLoad.Lines(6).IndexOf("|")
        ' If the line has no "|", A is -1 and Mid throws ArgumentException for the negative
        ' length. This runs outside the Try, so the exception leaves the method with the earlier
        ' fields already filled.
        txtApoints1.Text = Mid(rtbLoad.Lines(6), 1, A)
        ' Mid is one-based while IndexOf is zero-based, so A + 3 starts two characters past the
        ' "|". The one character right after the "|" is skipped unread. In "200| DD Who",
        ' Mid(...,6,2) is "DD" and Mid(...,8) is " Who", whose leading space is removed further
        ' down. Without the marker, Mid(...,6) of "200| Who" is "Who".
        If Mid(rtbLoad.Lines(6), A + 3, 2) = "DD" Then
            ' The check box is set on both branches, so a value left from an earlier board is
            ' always overwritten.
            chkAdd1.Checked = True
            ' A + 5 starts right after the two marker characters. For "200| DD Who", A is 3, so
            ' Mid starts at position 8 and gives " Who". The leading space is removed by the loops
            ' further down.
            txtAs1.Text = Mid(rtbLoad.Lines(6), A + 5)
        Else
            ' Rows without the marker clear the check box here, so a flag left from an earlier
            ' board does not carry over.
            chkAdd1.Checked = False
            ' Mid does not throw when the start is past the end of the string. A row of just
            ' "200|" has A = 3, and Mid(...,6) returns "", which leaves an empty clue instead of
            ' raising an error.
            txtAs1.Text = Mid(rtbLoad.Lines(6), A + 3)
        End If
        ' Every row repeats the same three steps. Only the line index and the target controls
        ' change. The index for category k (0 for A up to 5 for F) and row r (1 to 5) is 6 + 5k +
        ' (r - 1). For example, category C row 2 gives 6 + 10 + 1 = 17, which is the row the C
        ' block reads into txtCpoints2.
        A = rtbLoad.Lines(7).IndexOf("|")
        ' The points are the raw text before "|", kept as a string with no numeric check. "200|
        ' Who" gives "200". A row that starts with "|" has A = 0, so Mid(...,1,0) returns "".
        txtApoints2.Text = Mid(rtbLoad.Lines(7), 1, A)
        ' The marker counts only when it sits at exactly these two positions. A "DD" appearing
        ' later in the clue is left as part of the text, and the box stays unchecked.
        If Mid(rtbLoad.Lines(7), A + 3, 2) = "DD" Then
            chkAdd2.Checked = True
            txtAs2.Text = Mid(rtbLoad.Lines(7), A + 5)
        Else
            chkAdd2.Checked = False
            txtAs2.Text = Mid(rtbLoad.Lines(7), A + 3)
        End If
        A = rtbLoad.Lines(8).IndexOf("|")
        txtApoints3.Text = Mid(rtbLoad.Lines(8), 1, A)
        If Mid(rtbLoad.Lines(8), A + 3, 2) = "DD" Then
            chkAdd3.Checked = True
            txtAs3.Text = Mid(rtbLoad.Lines(8), A + 5)
        Else
            chkAdd3.Checked = False
            txtAs3.Text = Mid(rtbLoad.Lines(8), A + 3)
        End If
        A = rtbLoad.Lines(9).IndexOf("|")
        txtApoints4.Text = Mid(rtbLoad.Lines(9), 1, A)
        If Mid(rtbLoad.Lines(9), A + 3, 2) = "DD" Then
            chkAdd4.Checked = True
            txtAs4.Text = Mid(rtbLoad.Lines(9), A + 5)
        Else
            chkAdd4.Checked = False
            txtAs4.Text = Mid(rtbLoad.Lines(9), A + 3)
        End If
        A = rtbLoad.Lines(10).IndexOf("|")
        txtApoints5.Text = Mid(rtbLoad.Lines(10), 1, A)
        If Mid(rtbLoad.Lines(10), A + 3, 2) = "DD" Then
            chkAdd5.Checked = True
            txtAs5.Text = Mid(rtbLoad.Lines(10), A + 5)
        Else
            chkAdd5.Checked = False
            txtAs5.Text = Mid(rtbLoad.Lines(10), A + 3)
        End If

        ' Category B uses line indices 11 to 15. The parsing is the same as for A, including the
        ' negative-length exception when a row has no "|".
        A = rtbLoad.Lines(11).IndexOf("|")
        txtBpoints1.Text = Mid(rtbLoad.Lines(11), 1, A)
        If Mid(rtbLoad.Lines(11), A + 3, 2) = "DD" Then
            chkBdd1.Checked = True
            txtBs1.Text = Mid(rtbLoad.Lines(11), A + 5)
        Else
            chkBdd1.Checked = False
            txtBs1.Text = Mid(rtbLoad.Lines(11), A + 3)
        End If
        A = rtbLoad.Lines(12).IndexOf("|")
        txtBpoints2.Text = Mid(rtbLoad.Lines(12), 1, A)
        If Mid(rtbLoad.Lines(12), A + 3, 2) = "DD" Then
            chkBdd2.Checked = True
            txtBs2.Text = Mid(rtbLoad.Lines(12), A + 5)
        Else
            chkBdd2.Checked = False
            txtBs2.Text = Mid(rtbLoad.Lines(12), A + 3)
        End If
        A = rtbLoad.Lines(13).IndexOf("|")
        txtBpoints3.Text = Mid(rtbLoad.Lines(13), 1, A)
        If Mid(rtbLoad.Lines(13), A + 3, 2) = "DD" Then
            chkBdd3.Checked = True
            txtBs3.Text = Mid(rtbLoad.Lines(13), A + 5)
        Else
            chkBdd3.Checked = False
            txtBs3.Text = Mid(rtbLoad.Lines(13), A + 3)
        End If
        A = rtbLoad.Lines(14).IndexOf("|")
        txtBpoints4.Text = Mid(rtbLoad.Lines(14), 1, A)
        If Mid(rtbLoad.Lines(14), A + 3, 2) = "DD" Then
            chkBdd4.Checked = True
            txtBs4.Text = Mid(rtbLoad.Lines(14), A + 5)
        Else
            chkBdd4.Checked = False
            txtBs4.Text = Mid(rtbLoad.Lines(14), A + 3)
        End If
        A = rtbLoad.Lines(15).IndexOf("|")
        txtBpoints5.Text = Mid(rtbLoad.Lines(15), 1, A)
        If Mid(rtbLoad.Lines(15), A + 3, 2) = "DD" Then
            chkBdd5.Checked = True
            txtBs5.Text = Mid(rtbLoad.Lines(15), A + 5)
        Else
            chkBdd5.Checked = False
            txtBs5.Text = Mid(rtbLoad.Lines(15), A + 3)
        End If

        ' Category C uses line indices 16 to 20, five lines after B. If the line order in the file
        ' shifts, the rows land in the wrong category's boxes, because nothing here checks them.
        A = rtbLoad.Lines(16).IndexOf("|")
        txtCpoints1.Text = Mid(rtbLoad.Lines(16), 1, A)
        If Mid(rtbLoad.Lines(16), A + 3, 2) = "DD" Then
            chkCdd1.Checked = True
            txtCs1.Text = Mid(rtbLoad.Lines(16), A + 5)
        Else
            chkCdd1.Checked = False
            txtCs1.Text = Mid(rtbLoad.Lines(16), A + 3)
        End If
        A = rtbLoad.Lines(17).IndexOf("|")
        txtCpoints2.Text = Mid(rtbLoad.Lines(17), 1, A)
        If Mid(rtbLoad.Lines(17), A + 3, 2) = "DD" Then
            chkCdd2.Checked = True
            txtCs2.Text = Mid(rtbLoad.Lines(17), A + 5)
        Else
            chkCdd2.Checked = False
            txtCs2.Text = Mid(rtbLoad.Lines(17), A + 3)
        End If
        A = rtbLoad.Lines(18).IndexOf("|")
        txtCpoints3.Text = Mid(rtbLoad.Lines(18), 1, A)
        If Mid(rtbLoad.Lines(18), A + 3, 2) = "DD" Then
            chkCdd3.Checked = True
            txtCs3.Text = Mid(rtbLoad.Lines(18), A + 5)
        Else
            chkCdd3.Checked = False
            txtCs3.Text = Mid(rtbLoad.Lines(18), A + 3)
        End If
        A = rtbLoad.Lines(19).IndexOf("|")
        txtCpoints4.Text = Mid(rtbLoad.Lines(19), 1, A)
        If Mid(rtbLoad.Lines(19), A + 3, 2) = "DD" Then
            chkCdd4.Checked = True
            txtCs4.Text = Mid(rtbLoad.Lines(19), A + 5)
        Else
            chkCdd4.Checked = False
            txtCs4.Text = Mid(rtbLoad.Lines(19), A + 3)
        End If
        A = rtbLoad.Lines(20).IndexOf("|")
        txtCpoints5.Text = Mid(rtbLoad.Lines(20), 1, A)
        If Mid(rtbLoad.Lines(20), A + 3, 2) = "DD" Then
            chkCdd5.Checked = True
            txtCs5.Text = Mid(rtbLoad.Lines(20), A + 5)
        Else
            chkCdd5.Checked = False
            txtCs5.Text = Mid(rtbLoad.Lines(20), A + 3)
        End If

        ' Category D uses line indices 21 to 25 and fills the D points, clue and check box
        ' controls, row by row in order.
        A = rtbLoad.Lines(21).IndexOf("|")
        txtDpoints1.Text = Mid(rtbLoad.Lines(21), 1, A)
        If Mid(rtbLoad.Lines(21), A + 3, 2) = "DD" Then
            chkDdd1.Checked = True
            txtDs1.Text = Mid(rtbLoad.Lines(21), A + 5)
        Else
            chkDdd1.Checked = False
            txtDs1.Text = Mid(rtbLoad.Lines(21), A + 3)
        End If
        A = rtbLoad.Lines(22).IndexOf("|")
        txtDpoints2.Text = Mid(rtbLoad.Lines(22), 1, A)
        If Mid(rtbLoad.Lines(22), A + 3, 2) = "DD" Then
            chkDdd2.Checked = True
            txtDs2.Text = Mid(rtbLoad.Lines(22), A + 5)
        Else
            chkDdd2.Checked = False
            txtDs2.Text = Mid(rtbLoad.Lines(22), A + 3)
        End If
        A = rtbLoad.Lines(23).IndexOf("|")
        txtDpoints3.Text = Mid(rtbLoad.Lines(23), 1, A)
        If Mid(rtbLoad.Lines(23), A + 3, 2) = "DD" Then
            chkDdd3.Checked = True
            txtDs3.Text = Mid(rtbLoad.Lines(23), A + 5)
        Else
            chkDdd3.Checked = False
            txtDs3.Text = Mid(rtbLoad.Lines(23), A + 3)
        End If
        A = rtbLoad.Lines(24).IndexOf("|")
        txtDpoints4.Text = Mid(rtbLoad.Lines(24), 1, A)
        If Mid(rtbLoad.Lines(24), A + 3, 2) = "DD" Then
            chkDdd4.Checked = True
            txtDs4.Text = Mid(rtbLoad.Lines(24), A + 5)
        Else
            chkDdd4.Checked = False
            txtDs4.Text = Mid(rtbLoad.Lines(24), A + 3)
        End If
        A = rtbLoad.Lines(25).IndexOf("|")
        txtDpoints5.Text = Mid(rtbLoad.Lines(25), 1, A)
        If Mid(rtbLoad.Lines(25), A + 3, 2) = "DD" Then
            chkDdd5.Checked = True
            txtDs5.Text = Mid(rtbLoad.Lines(25), A + 5)
        Else
            chkDdd5.Checked = False
            txtDs5.Text = Mid(rtbLoad.Lines(25), A + 3)
        End If

        ' Category E uses line indices 26 to 30. The rows follow the same "points|?DD clue" layout
        ' and the same +3 and +5 offsets.
        A = rtbLoad.Lines(26).IndexOf("|")
        txtEpoints1.Text = Mid(rtbLoad.Lines(26), 1, A)
        If Mid(rtbLoad.Lines(26), A + 3, 2) = "DD" Then
            chkEdd1.Checked = True
            txtEs1.Text = Mid(rtbLoad.Lines(26), A + 5)
        Else
            chkEdd1.Checked = False
            txtEs1.Text = Mid(rtbLoad.Lines(26), A + 3)
        End If
        A = rtbLoad.Lines(27).IndexOf("|")
        txtEpoints2.Text = Mid(rtbLoad.Lines(27), 1, A)
        If Mid(rtbLoad.Lines(27), A + 3, 2) = "DD" Then
            chkEdd2.Checked = True
            txtEs2.Text = Mid(rtbLoad.Lines(27), A + 5)
        Else
            chkEdd2.Checked = False
            txtEs2.Text = Mid(rtbLoad.Lines(27), A + 3)
        End If
        A = rtbLoad.Lines(28).IndexOf("|")
        txtEpoints3.Text = Mid(rtbLoad.Lines(28), 1, A)
        If Mid(rtbLoad.Lines(28), A + 3, 2) = "DD" Then
            chkEdd3.Checked = True
            txtEs3.Text = Mid(rtbLoad.Lines(28), A + 5)
        Else
            chkEdd3.Checked = False
            txtEs3.Text = Mid(rtbLoad.Lines(28), A + 3)
        End If
        A = rtbLoad.Lines(29).IndexOf("|")
        txtEpoints4.Text = Mid(rtbLoad.Lines(29), 1, A)
        If Mid(rtbLoad.Lines(29), A + 3, 2) = "DD" Then
            chkEdd4.Checked = True
            txtEs4.Text = Mid(rtbLoad.Lines(29), A + 5)
        Else
            chkEdd4.Checked = False
            txtEs4.Text = Mid(rtbLoad.Lines(29), A + 3)
        End If
        A = rtbLoad.Lines(30).IndexOf("|")
        txtEpoints5.Text = Mid(rtbLoad.Lines(30), 1, A)
        If Mid(rtbLoad.Lines(30), A + 3, 2) = "DD" Then
            chkEdd5.Checked = True
            txtEs5.Text = Mid(rtbLoad.Lines(30), A + 5)
        Else
            chkEdd5.Checked = False
            txtEs5.Text = Mid(rtbLoad.Lines(30), A + 3)
        End If

        ' Category F uses line indices 31 to 35, so the file must have at least 36 lines. A
        ' shorter file throws at Lines(n) here, outside the Try. Categories A to E then stay
        ' filled and the rest of the board is left unchanged.
        A = rtbLoad.Lines(31).IndexOf("|")
        txtFpoints1.Text = Mid(rtbLoad.Lines(31), 1, A)
        If Mid(rtbLoad.Lines(31), A + 3, 2) = "DD" Then
            chkFdd1.Checked = True
            txtFs1.Text = Mid(rtbLoad.Lines(31), A + 5)
        Else
            chkFdd1.Checked = False
            txtFs1.Text = Mid(rtbLoad.Lines(31), A + 3)
        End If
        A = rtbLoad.Lines(32).IndexOf("|")
        txtFpoints2.Text = Mid(rtbLoad.Lines(32), 1, A)
        If Mid(rtbLoad.Lines(32), A + 3, 2) = "DD" Then
            chkFdd2.Checked = True
            txtFs2.Text = Mid(rtbLoad.Lines(32), A + 5)
        Else
            chkFdd2.Checked = False
            txtFs2.Text = Mid(rtbLoad.Lines(32), A + 3)
        End If
        A = rtbLoad.Lines(33).IndexOf("|")
        txtFpoints3.Text = Mid(rtbLoad.Lines(33), 1, A)
        If Mid(rtbLoad.Lines(33), A + 3, 2) = "DD" Then
            chkFdd3.Checked = True
            txtFs3.Text = Mid(rtbLoad.Lines(33), A + 5)
        Else
            chkFdd3.Checked = False
            txtFs3.Text = Mid(rtbLoad.Lines(33), A + 3)
        End If
        A = rtbLoad.Lines(34).IndexOf("|")
        txtFpoints4.Text = Mid(rtbLoad.Lines(34), 1, A)
        If Mid(rtbLoad.Lines(34), A + 3, 2) = "DD" Then
            chkFdd4.Checked = True
            txtFs4.Text = Mid(rtbLoad.Lines(34), A + 5)
        Else
            chkFdd4.Checked = False
            txtFs4.Text = Mid(rtbLoad.Lines(34), A + 3)
        End If
        A = rtbLoad.Lines(35).IndexOf("|")
        txtFpoints5.Text = Mid(rtbLoad.Lines(35), 1, A)
        If Mid(rtbLoad.Lines(35), A + 3, 2) = "DD" Then
            chkFdd5.Checked = True
            txtFs5.Text = Mid(rtbLoad.Lines(35), A + 5)
        Else
            chkFdd5.Checked = False
            txtFs5.Text = Mid(rtbLoad.Lines(35), A + 3)
        End If

        ' The rows read above carry no title, so a fixed title replaces whatever title the form
        ' showed before the import.
        txtTitle.Text = "Imported Presentation"
        'Set the values for the answer fields that used to exist
        txtAa1.Text = "(Answer)"
        ' The format read here has no answer column. Every one of the thirty answer boxes, across
        ' categories A to F and rows 1 to 5, receives the same placeholder, replacing answers from
        ' any board loaded earlier.
        txtAa2.Text = "(Answer)"
        txtAa3.Text = "(Answer)"
        txtAa4.Text = "(Answer)"
        txtAa5.Text = "(Answer)"
        txtBa1.Text = "(Answer)"
        txtBa2.Text = "(Answer)"
        txtBa3.Text = "(Answer)"
        txtBa4.Text = "(Answer)"
        txtBa5.Text = "(Answer)"
        txtCa1.Text = "(Answer)"
        txtCa2.Text = "(Answer)"
        txtCa3.Text = "(Answer)"
        txtCa4.Text = "(Answer)"
        txtCa5.Text = "(Answer)"
        txtDa1.Text = "(Answer)"
        txtDa2.Text = "(Answer)"
        txtDa3.Text = "(Answer)"
        txtDa4.Text = "(Answer)"
        txtDa5.Text = "(Answer)"
        txtEa1.Text = "(Answer)"
        txtEa2.Text = "(Answer)"
        txtEa3.Text = "(Answer)"
        txtEa4.Text = "(Answer)"
        txtEa5.Text = "(Answer)"
        txtFa1.Text = "(Answer)"
        txtFa2.Text = "(Answer)"
        txtFa3.Text = "(Answer)"
        txtFa4.Text = "(Answer)"
        txtFa5.Text = "(Answer)"

        ' Only the clue fields are trimmed, because the "DD" branch keeps the space that follows
        ' the marker. Each pass drops one character, and the loop stops on an empty string, since
        ' StartsWith(" ") is then False. Tabs and other whitespace are kept, and the points fields
        ' are left as read.
        While txtAs1.Text.StartsWith(" ")
            ' Each pass reassigns Text with the first character removed. For "  Who", the first
            ' pass gives " Who" and the second gives "Who". A clue that is all spaces shrinks to
            ' "", and the loop then ends.
            txtAs1.Text = Mid(txtAs1.Text, 2)
            'chop off leading spaces
        End While

        ' Same removal for row 2 of category A. Each box is trimmed on its own, after all thirty
        ' rows have been read.
        While txtAs2.Text.StartsWith(" ")
            txtAs2.Text = Mid(txtAs2.Text, 2)
        End While


        While txtAs3.Text.StartsWith(" ")
            txtAs3.Text = Mid(txtAs3.Text, 2)
        End While


        While txtAs4.Text.StartsWith(" ")
            txtAs4.Text = Mid(txtAs4.Text, 2)
        End While


        While txtAs5.Text.StartsWith(" ")
            txtAs5.Text = Mid(txtAs5.Text, 2)
        End While


        ' Category B's clue boxes are trimmed the same way, one loop per box, in row order.
        While txtBs1.Text.StartsWith(" ")
            txtBs1.Text = Mid(txtBs1.Text, 2)
        End While


        While txtBs2.Text.StartsWith(" ")
            txtBs2.Text = Mid(txtBs2.Text, 2)
        End While


        While txtBs3.Text.StartsWith(" ")
            txtBs3.Text = Mid(txtBs3.Text, 2)
        End While


        While txtBs4.Text.StartsWith(" ")
            txtBs4.Text = Mid(txtBs4.Text, 2)
        End While


        While txtBs5.Text.StartsWith(" ")
            txtBs5.Text = Mid(txtBs5.Text, 2)
        End While

        ' Categories C through F repeat the identical loop for each of their five clue boxes. If a
        ' new clue box is added, it needs its own loop here, or it keeps the space left by the
        ' "DD" branch.
        While txtCs1.Text.StartsWith(" ")
            txtCs1.Text = Mid(txtCs1.Text, 2)
        End While
        While txtCs2.Text.StartsWith(" ")
            txtCs2.Text = Mid(txtCs2.Text, 2)
        End While
        While txtCs3.Text.StartsWith(" ")
            txtCs3.Text = Mid(txtCs3.Text, 2)
        End While
        While txtCs4.Text.StartsWith(" ")
            txtCs4.Text = Mid(txtCs4.Text, 2)
        End While
        While txtCs5.Text.StartsWith(" ")
            txtCs5.Text = Mid(txtCs5.Text, 2)
        End While


        ' Category D's clue boxes. A clue taken from a row without the marker normally has no
        ' leading space, so its loop runs zero times.
        While txtDs1.Text.StartsWith(" ")
            txtDs1.Text = Mid(txtDs1.Text, 2)
        End While
        While txtDs2.Text.StartsWith(" ")
            txtDs2.Text = Mid(txtDs2.Text, 2)
        End While
        While txtDs3.Text.StartsWith(" ")
            txtDs3.Text = Mid(txtDs3.Text, 2)
        End While
        While txtDs4.Text.StartsWith(" ")
            txtDs4.Text = Mid(txtDs4.Text, 2)
        End While
        While txtDs5.Text.StartsWith(" ")
            txtDs5.Text = Mid(txtDs5.Text, 2)
        End While


        ' Category E's clue boxes, trimmed in the same way as those above.
        While txtEs1.Text.StartsWith(" ")
            txtEs1.Text = Mid(txtEs1.Text, 2)
        End While

        While txtEs2.Text.StartsWith(" ")
            txtEs2.Text = Mid(txtEs2.Text, 2)
        End While

        While txtEs3.Text.StartsWith(" ")
            txtEs3.Text = Mid(txtEs3.Text, 2)
        End While

        While txtEs4.Text.StartsWith(" ")
            txtEs4.Text = Mid(txtEs4.Text, 2)
        End While

        While txtEs5.Text.StartsWith(" ")
            txtEs5.Text = Mid(txtEs5.Text, 2)
        End While


        ' Category F's clue boxes. After the last of these loops, the method reaches the success
        ' message.
        While txtFs1.Text.StartsWith(" ")
            txtFs1.Text = Mid(txtFs1.Text, 2)
        End While
        While txtFs2.Text.StartsWith(" ")
            txtFs2.Text = Mid(txtFs2.Text, 2)
        End While
        While txtFs3.Text.StartsWith(" ")
            txtFs3.Text = Mid(txtFs3.Text, 2)
        End While
        While txtFs4.Text.StartsWith(" ")
            txtFs4.Text = Mid(txtFs4.Text, 2)
        End While
        While txtFs5.Text.StartsWith(" ")
            ' This is the final trim. Once it ends, every clue box holds text that starts with a
            ' character other than a plain space, or is empty.
            txtFs5.Text = Mid(txtFs5.Text, 2)
        End While

        ' Reached only when every row parsed without an exception. The form now holds the imported
        ' board, but nothing has been written to disk here.
        MsgBox("Version 2.2.0 Presentation has been imported.  It is recommended that you save this presentation as a new file immediately.", MsgBoxStyle.Information, "Import was Successful")

    End Sub


End Class
