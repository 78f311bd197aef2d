Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens a .jp2 file and fills the editor from it. If the dialog is cancelled, nothing on the
    ''' form changes. The 2.8.0 layout is fixed by line number: 0 is the header, 1 the title, 2 to 7
    ''' the categories A to F, 8 to 37 the thirty clues (A1..A5, then B1..B5 and so on through F5),
    ''' and 38 the final round. A file with fewer than 39 lines throws at the first missing index.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' A new dialog object is built on every click, so the filter and title below are set
        ' afresh each time, and the form keeps nothing about the dialog between one open and the
        ' next.
        Dim diaOpen As New OpenFileDialog
        ' The filter string pairs a label with a pattern, split at "|". The text before the bar is
        ' what the file-type list shows, and *.jp2 limits the listed files to that extension. Only
        ' one pair is given, so the list offers a single choice.
        diaOpen.Filter = "Jeoparty Presentations|*.jp2"
        ' The title only labels the dialog window. It has no effect on which file is picked or how
        ' the file is read.
        diaOpen.Title = "Open Presentation"
        ' ShowDialog blocks until the user closes the dialog. Every loading step sits inside this
        ' If, including the header test and the closing note, so only an OK result reaches any of
        ' them.
        If diaOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' rtbLoad only serves to split the file into its Lines array. PlainText loads the
            ' content as text rather than RTF, so each file line maps to one array entry.
            rtbLoad.LoadFile(diaOpen.FileName, RichTextBoxStreamType.PlainText)
            ' The header must match one of these two strings exactly, including brackets, case and
            ' spacing. Any other first line, even one trailing space, sends the file to
            ' Upgrade230.
            If rtbLoad.Lines(0) <> "[Jeoparty II 2.8.0]" And rtbLoad.Lines(0) <> "[Jeoparty II 2.8.0 (Incomplete)]" Then
                ' Upgrade230 takes no arguments. When it is called, rtbLoad already holds the
                ' chosen file's lines, and this method has not yet written the title, category or
                ' clue boxes. An empty file gives an empty Lines array, so the header test above
                ' throws at Lines(0) before this call can be reached.
                Upgrade230()
                ' Return at once so the 2.8.0 parser below never runs on another layout.
                Exit Sub
            End If
            ' Title and category lines are copied as they stand, with no trimming and no search
            ' for "|", so spaces at either end stay in the boxes. A file ending with a line break
            ' gets one more, empty entry in Lines after Lines(38), and nothing here reads it.
            txtTitle.Text = rtbLoad.Lines(1)
            txtAcat.Text = rtbLoad.Lines(2)
            txtBcat.Text = rtbLoad.Lines(3)
            txtCcat.Text = rtbLoad.Lines(4)
            txtDcat.Text = rtbLoad.Lines(5)
            txtEcat.Text = rtbLoad.Lines(6)
            ' A category that contains "|" is kept whole, because splitting at bars starts only
            ' with Lines(8) below.
            txtFcat.Text = rtbLoad.Lines(7)
            ' Each clue line reads: points, "|", one separator character, an optional "DD", the
            ' clue, "||", one separator character, then the answer. index and index2 come from
            ' IndexOf and are 0-based, while Mid is 1-based, which is where the +3, +4 and +5
            ' offsets come from. Only the first "|" and the first "||" are found, so the single
            ' "|" must come first and the clue must not contain "||". A line with no "|" gives
            ' index = -1, and Mid then throws on the negative length.
            Dim index As Integer
            ' index and index2 are shared by all thirty-one line parses below (Lines(8) through
            ' Lines(38)). Each block sets both afresh from its own line before reading them, so no
            ' value carries over from one line to the next.
            Dim index2 As Integer
            ' IndexOf("|") also matches the first bar of "||". When no single bar comes before the
            ' double one, index equals index2. For "200|| Ans" both are 3, and the clue length
            ' index2 - index - 2 becomes -2, which Mid rejects.
            index = rtbLoad.Lines(8).IndexOf("|")
            ' The one-character separator after each bar is dropped whatever it is. In
            ' "200|Clue||Ans", index 3 and index2 8 give the clue Mid(line, 6, 3) = "lue" and the
            ' answer Mid(line, 12) = "ns", each missing its first letter.
            index2 = rtbLoad.Lines(8).IndexOf("||")
            ' Mid(line, 1, index) takes the index characters before the first "|". For example,
            ' "200| Clue text|| Answer" gives index 3 and points "200". The points text is kept as
            ' it is, spaces included.
            txtApoints1.Text = (Mid(rtbLoad.Lines(8), 1, index))
            ' 1-based position index + 3 is the second character after "|", so the character right
            ' after "|" is skipped as a separator. In the example above this reads "Cl", not "DD".
            ' Any line with "DD" in those two places sets the flag.
            If Mid(rtbLoad.Lines(8), index + 3, 2) = "DD" Then
                ' The two-character test itself does not throw on short lines, because Mid returns
                ' only the characters that exist and "" past the end. A line without "||" gets
                ' index2 = -1 and fails at the clue Mid instead, since the length turns negative
                ' in either branch.
                chkAdd1.Checked = True
                ' When flagged, the clue starts right after "DD", so the separator that follows
                ' "DD" stays in the text. For example, "200| DD Clue|| Ans" gives index 3 and
                ' index2 12, and Mid(line, 8, 5) = " Clue". The leading-space loops below remove
                ' that space.
                txtAs1.Text = (Mid(rtbLoad.Lines(8), index + 5, index2 - index - 4))
                ' The answer starts three characters after the start of "||" (0-based index2 + 3),
                ' skipping the separator. If the line ends there, Mid returns "" rather than
                ' throwing.
                txtAa1.Text = (Mid(rtbLoad.Lines(8), index2 + 4))
            Else
                ' Setting False here and True above means each flag box reflects the file just
                ' opened once the load completes, never a tick left over from an earlier file or
                ' edit.
                chkAdd1.Checked = False
                ' When unflagged, the clue runs from just past the separator to just before "||".
                ' In "200| Clue text|| Answer", index2 = 14 gives Mid(line, 6, 9) = "Clue text".
                txtAs1.Text = (Mid(rtbLoad.Lines(8), index + 3, index2 - index - 2))
                ' Both branches read the answer the same way. Mid with no length takes everything
                ' to the end of the line, so an answer may itself contain "|" or "||", and any
                ' extra spaces after the separator remain in the answer box.
                txtAa1.Text = (Mid(rtbLoad.Lines(8), index2 + 4))
            End If
            ' The same parse repeats for each clue, with only the line index and the target boxes
            ' changing. Clue n of category k (A = 0 through F = 5) sits at Lines(8 + 5k + n - 1);
            ' for C3 that is 8 + 10 + 2 = 20, the index the C3 block reads.
            index = rtbLoad.Lines(9).IndexOf("|")
            index2 = rtbLoad.Lines(9).IndexOf("||")
            ' A line that begins with "|" gives index 0, and Mid(line, 1, 0) = "", so the points
            ' box is emptied rather than the call failing.
            txtApoints2.Text = (Mid(rtbLoad.Lines(9), 1, index))
            If Mid(rtbLoad.Lines(9), index + 3, 2) = "DD" Then
                chkAdd2.Checked = True
                ' With nothing between "DD" and "||" the clue comes out empty. "200| DD|| A" gives
                ' index 3 and index2 7, a length of 7 - 3 - 4 = 0, so Mid(line, 8, 0) = "", while
                ' the answer is Mid(line, 11) = "A".
                txtAs2.Text = (Mid(rtbLoad.Lines(9), index + 5, index2 - index - 4))
                txtAa2.Text = (Mid(rtbLoad.Lines(9), index2 + 4))
            Else
                chkAdd2.Checked = False
                ' In the unflagged branch the separator is already skipped, so the trimming loops
                ' below only change a clue that had more than one space after the bar. For
                ' example, "200|  Clue|| A" gives index2 10 and a raw clue Mid(line, 6, 5) = "
                ' Clue".
                txtAs2.Text = (Mid(rtbLoad.Lines(9), index + 3, index2 - index - 2))
                txtAa2.Text = (Mid(rtbLoad.Lines(9), index2 + 4))
            End If
            index = rtbLoad.Lines(10).IndexOf("|")
            index2 = rtbLoad.Lines(10).IndexOf("||")
            txtApoints3.Text = (Mid(rtbLoad.Lines(10), 1, index))
            If Mid(rtbLoad.Lines(10), index + 3, 2) = "DD" Then
                chkAdd3.Checked = True
                txtAs3.Text = (Mid(rtbLoad.Lines(10), index + 5, index2 - index - 4))
                txtAa3.Text = (Mid(rtbLoad.Lines(10), index2 + 4))
            Else
                chkAdd3.Checked = False
                txtAs3.Text = (Mid(rtbLoad.Lines(10), index + 3, index2 - index - 2))
                txtAa3.Text = (Mid(rtbLoad.Lines(10), index2 + 4))
            End If
            index = rtbLoad.Lines(11).IndexOf("|")
            index2 = rtbLoad.Lines(11).IndexOf("||")
            txtApoints4.Text = (Mid(rtbLoad.Lines(11), 1, index))
            If Mid(rtbLoad.Lines(11), index + 3, 2) = "DD" Then
                chkAdd4.Checked = True
                txtAs4.Text = (Mid(rtbLoad.Lines(11), index + 5, index2 - index - 4))
                txtAa4.Text = (Mid(rtbLoad.Lines(11), index2 + 4))
            Else
                chkAdd4.Checked = False
                txtAs4.Text = (Mid(rtbLoad.Lines(11), index + 3, index2 - index - 2))
                txtAa4.Text = (Mid(rtbLoad.Lines(11), index2 + 4))
            End If
            index = rtbLoad.Lines(12).IndexOf("|")
            index2 = rtbLoad.Lines(12).IndexOf("||")
            txtApoints5.Text = (Mid(rtbLoad.Lines(12), 1, index))
            If Mid(rtbLoad.Lines(12), index + 3, 2) = "DD" Then
                chkAdd5.Checked = True
                txtAs5.Text = (Mid(rtbLoad.Lines(12), index + 5, index2 - index - 4))
                txtAa5.Text = (Mid(rtbLoad.Lines(12), index2 + 4))
            Else
                chkAdd5.Checked = False
                txtAs5.Text = (Mid(rtbLoad.Lines(12), index + 3, index2 - index - 2))
                txtAa5.Text = (Mid(rtbLoad.Lines(12), index2 + 4))
            End If
            ' Category B starts at Lines(13), five entries after A1. Nothing checks that a block
            ' writes the controls matching its line, so when editing any block keep its line
            ' index, points box, flag box, clue box and answer box in step.
            index = rtbLoad.Lines(13).IndexOf("|")
            index2 = rtbLoad.Lines(13).IndexOf("||")
            txtBpoints1.Text = (Mid(rtbLoad.Lines(13), 1, index))
            If Mid(rtbLoad.Lines(13), index + 3, 2) = "DD" Then
                chkBdd1.Checked = True
                txtBs1.Text = (Mid(rtbLoad.Lines(13), index + 5, index2 - index - 4))
                txtBa1.Text = (Mid(rtbLoad.Lines(13), index2 + 4))
            Else
                chkBdd1.Checked = False
                txtBs1.Text = (Mid(rtbLoad.Lines(13), index + 3, index2 - index - 2))
                txtBa1.Text = (Mid(rtbLoad.Lines(13), index2 + 4))
            End If
            index = rtbLoad.Lines(14).IndexOf("|")
            index2 = rtbLoad.Lines(14).IndexOf("||")
            txtBpoints2.Text = (Mid(rtbLoad.Lines(14), 1, index))
            If Mid(rtbLoad.Lines(14), index + 3, 2) = "DD" Then
                chkBdd2.Checked = True
                txtBs2.Text = (Mid(rtbLoad.Lines(14), index + 5, index2 - index - 4))
                txtBa2.Text = (Mid(rtbLoad.Lines(14), index2 + 4))
            Else
                chkBdd2.Checked = False
                txtBs2.Text = (Mid(rtbLoad.Lines(14), index + 3, index2 - index - 2))
                txtBa2.Text = (Mid(rtbLoad.Lines(14), index2 + 4))
            End If
            index = rtbLoad.Lines(15).IndexOf("|")
            index2 = rtbLoad.Lines(15).IndexOf("||")
            txtBpoints3.Text = (Mid(rtbLoad.Lines(15), 1, index))
            If Mid(rtbLoad.Lines(15), index + 3, 2) = "DD" Then
                chkBdd3.Checked = True
                txtBs3.Text = (Mid(rtbLoad.Lines(15), index + 5, index2 - index - 4))
                txtBa3.Text = (Mid(rtbLoad.Lines(15), index2 + 4))
            Else
                chkBdd3.Checked = False
                txtBs3.Text = (Mid(rtbLoad.Lines(15), index + 3, index2 - index - 2))
                txtBa3.Text = (Mid(rtbLoad.Lines(15), index2 + 4))
            End If
            index = rtbLoad.Lines(16).IndexOf("|")
            index2 = rtbLoad.Lines(16).IndexOf("||")
            txtBpoints4.Text = (Mid(rtbLoad.Lines(16), 1, index))
            If Mid(rtbLoad.Lines(16), index + 3, 2) = "DD" Then
                chkBdd4.Checked = True
                txtBs4.Text = (Mid(rtbLoad.Lines(16), index + 5, index2 - index - 4))
                txtBa4.Text = (Mid(rtbLoad.Lines(16), index2 + 4))
            Else
                chkBdd4.Checked = False
                txtBs4.Text = (Mid(rtbLoad.Lines(16), index + 3, index2 - index - 2))
                txtBa4.Text = (Mid(rtbLoad.Lines(16), index2 + 4))
            End If
            index = rtbLoad.Lines(17).IndexOf("|")
            index2 = rtbLoad.Lines(17).IndexOf("||")
            txtBpoints5.Text = (Mid(rtbLoad.Lines(17), 1, index))
            If Mid(rtbLoad.Lines(17), index + 3, 2) = "DD" Then
                chkBdd5.Checked = True
                txtBs5.Text = (Mid(rtbLoad.Lines(17), index + 5, index2 - index - 4))
                txtBa5.Text = (Mid(rtbLoad.Lines(17), index2 + 4))
            Else
                chkBdd5.Checked = False
                txtBs5.Text = (Mid(rtbLoad.Lines(17), index + 3, index2 - index - 2))
                txtBa5.Text = (Mid(rtbLoad.Lines(17), index2 + 4))
            End If
            ' Category C reads Lines(18) to Lines(22). If a Mid call throws partway through the
            ' file, the boxes filled by earlier blocks keep their new values while later boxes
            ' keep what they held before, so the form ends up mixing two presentations.
            index = rtbLoad.Lines(18).IndexOf("|")
            index2 = rtbLoad.Lines(18).IndexOf("||")
            txtCpoints1.Text = (Mid(rtbLoad.Lines(18), 1, index))
            If Mid(rtbLoad.Lines(18), index + 3, 2) = "DD" Then
                chkCdd1.Checked = True
                txtCs1.Text = (Mid(rtbLoad.Lines(18), index + 5, index2 - index - 4))
                txtCa1.Text = (Mid(rtbLoad.Lines(18), index2 + 4))
            Else
                chkCdd1.Checked = False
                txtCs1.Text = (Mid(rtbLoad.Lines(18), index + 3, index2 - index - 2))
                txtCa1.Text = (Mid(rtbLoad.Lines(18), index2 + 4))
            End If
            index = rtbLoad.Lines(19).IndexOf("|")
            index2 = rtbLoad.Lines(19).IndexOf("||")
            txtCpoints2.Text = (Mid(rtbLoad.Lines(19), 1, index))
            If Mid(rtbLoad.Lines(19), index + 3, 2) = "DD" Then
                chkCdd2.Checked = True
                txtCs2.Text = (Mid(rtbLoad.Lines(19), index + 5, index2 - index - 4))
                txtCa2.Text = (Mid(rtbLoad.Lines(19), index2 + 4))
            Else
                chkCdd2.Checked = False
                txtCs2.Text = (Mid(rtbLoad.Lines(19), index + 3, index2 - index - 2))
                txtCa2.Text = (Mid(rtbLoad.Lines(19), index2 + 4))
            End If
            index = rtbLoad.Lines(20).IndexOf("|")
            index2 = rtbLoad.Lines(20).IndexOf("||")
            txtCpoints3.Text = (Mid(rtbLoad.Lines(20), 1, index))
            If Mid(rtbLoad.Lines(20), index + 3, 2) = "DD" Then
                chkCdd3.Checked = True
                txtCs3.Text = (Mid(rtbLoad.Lines(20), index + 5, index2 - index - 4))
                txtCa3.Text = (Mid(rtbLoad.Lines(20), index2 + 4))
            Else
                chkCdd3.Checked = False
                txtCs3.Text = (Mid(rtbLoad.Lines(20), index + 3, index2 - index - 2))
                txtCa3.Text = (Mid(rtbLoad.Lines(20), index2 + 4))
            End If
            index = rtbLoad.Lines(21).IndexOf("|")
            index2 = rtbLoad.Lines(21).IndexOf("||")
            txtCpoints4.Text = (Mid(rtbLoad.Lines(21), 1, index))
            If Mid(rtbLoad.Lines(21), index + 3, 2) = "DD" Then
                chkCdd4.Checked = True
                txtCs4.Text = (Mid(rtbLoad.Lines(21), index + 5, index2 - index - 4))
                txtCa4.Text = (Mid(rtbLoad.Lines(21), index2 + 4))
            Else
                chkCdd4.Checked = False
                txtCs4.Text = (Mid(rtbLoad.Lines(21), index + 3, index2 - index - 2))
                txtCa4.Text = (Mid(rtbLoad.Lines(21), index2 + 4))
            End If
            index = rtbLoad.Lines(22).IndexOf("|")
            index2 = rtbLoad.Lines(22).IndexOf("||")
            txtCpoints5.Text = (Mid(rtbLoad.Lines(22), 1, index))
            If Mid(rtbLoad.Lines(22), index + 3, 2) = "DD" Then
                chkCdd5.Checked = True
                txtCs5.Text = (Mid(rtbLoad.Lines(22), index + 5, index2 - index - 4))
                txtCa5.Text = (Mid(rtbLoad.Lines(22), index2 + 4))
            Else
                chkCdd5.Checked = False
                txtCs5.Text = (Mid(rtbLoad.Lines(22), index + 3, index2 - index - 2))
                txtCa5.Text = (Mid(rtbLoad.Lines(22), index2 + 4))
            End If
            ' Category D reads Lines(23) to Lines(27). Points stay text and are never converted to
            ' a number, so a non-numeric points field loads without error.
            index = rtbLoad.Lines(23).IndexOf("|")
            index2 = rtbLoad.Lines(23).IndexOf("||")
            txtDpoints1.Text = (Mid(rtbLoad.Lines(23), 1, index))
            If Mid(rtbLoad.Lines(23), index + 3, 2) = "DD" Then
                chkDdd1.Checked = True
                txtDs1.Text = (Mid(rtbLoad.Lines(23), index + 5, index2 - index - 4))
                txtDa1.Text = (Mid(rtbLoad.Lines(23), index2 + 4))
            Else
                chkDdd1.Checked = False
                txtDs1.Text = (Mid(rtbLoad.Lines(23), index + 3, index2 - index - 2))
                txtDa1.Text = (Mid(rtbLoad.Lines(23), index2 + 4))
            End If
            index = rtbLoad.Lines(24).IndexOf("|")
            index2 = rtbLoad.Lines(24).IndexOf("||")
            txtDpoints2.Text = (Mid(rtbLoad.Lines(24), 1, index))
            If Mid(rtbLoad.Lines(24), index + 3, 2) = "DD" Then
                chkDdd2.Checked = True
                txtDs2.Text = (Mid(rtbLoad.Lines(24), index + 5, index2 - index - 4))
                txtDa2.Text = (Mid(rtbLoad.Lines(24), index2 + 4))
            Else
                chkDdd2.Checked = False
                txtDs2.Text = (Mid(rtbLoad.Lines(24), index + 3, index2 - index - 2))
                txtDa2.Text = (Mid(rtbLoad.Lines(24), index2 + 4))
            End If
            index = rtbLoad.Lines(25).IndexOf("|")
            index2 = rtbLoad.Lines(25).IndexOf("||")
            txtDpoints3.Text = (Mid(rtbLoad.Lines(25), 1, index))
            If Mid(rtbLoad.Lines(25), index + 3, 2) = "DD" Then
                chkDdd3.Checked = True
                txtDs3.Text = (Mid(rtbLoad.Lines(25), index + 5, index2 - index - 4))
                txtDa3.Text = (Mid(rtbLoad.Lines(25), index2 + 4))
            Else
                chkDdd3.Checked = False
                txtDs3.Text = (Mid(rtbLoad.Lines(25), index + 3, index2 - index - 2))
                txtDa3.Text = (Mid(rtbLoad.Lines(25), index2 + 4))
            End If
            index = rtbLoad.Lines(26).IndexOf("|")
            index2 = rtbLoad.Lines(26).IndexOf("||")
            txtDpoints4.Text = (Mid(rtbLoad.Lines(26), 1, index))
            If Mid(rtbLoad.Lines(26), index + 3, 2) = "DD" Then
                chkDdd4.Checked = True
                txtDs4.Text = (Mid(rtbLoad.Lines(26), index + 5, index2 - index - 4))
                txtDa4.Text = (Mid(rtbLoad.Lines(26), index2 + 4))
            Else
                chkDdd4.Checked = False
                txtDs4.Text = (Mid(rtbLoad.Lines(26), index + 3, index2 - index - 2))
                txtDa4.Text = (Mid(rtbLoad.Lines(26), index2 + 4))
            End If
            index = rtbLoad.Lines(27).IndexOf("|")
            index2 = rtbLoad.Lines(27).IndexOf("||")
            txtDpoints5.Text = (Mid(rtbLoad.Lines(27), 1, index))
            If Mid(rtbLoad.Lines(27), index + 3, 2) = "DD" Then
                chkDdd5.Checked = True
                txtDs5.Text = (Mid(rtbLoad.Lines(27), index + 5, index2 - index - 4))
                txtDa5.Text = (Mid(rtbLoad.Lines(27), index2 + 4))
            Else
                chkDdd5.Checked = False
                txtDs5.Text = (Mid(rtbLoad.Lines(27), index + 3, index2 - index - 2))
                txtDa5.Text = (Mid(rtbLoad.Lines(27), index2 + 4))
            End If
            ' Category E reads Lines(28) to Lines(32). Setting Checked or Text raises the usual
            ' change events on these controls when the value differs, so any handlers attached to
            ' them run during the load.
            index = rtbLoad.Lines(28).IndexOf("|")
            index2 = rtbLoad.Lines(28).IndexOf("||")
            txtEpoints1.Text = (Mid(rtbLoad.Lines(28), 1, index))
            If Mid(rtbLoad.Lines(28), index + 3, 2) = "DD" Then
                chkEdd1.Checked = True
                txtEs1.Text = (Mid(rtbLoad.Lines(28), index + 5, index2 - index - 4))
                txtEa1.Text = (Mid(rtbLoad.Lines(28), index2 + 4))
            Else
                chkEdd1.Checked = False
                txtEs1.Text = (Mid(rtbLoad.Lines(28), index + 3, index2 - index - 2))
                txtEa1.Text = (Mid(rtbLoad.Lines(28), index2 + 4))
            End If
            index = rtbLoad.Lines(29).IndexOf("|")
            index2 = rtbLoad.Lines(29).IndexOf("||")
            txtEpoints2.Text = (Mid(rtbLoad.Lines(29), 1, index))
            If Mid(rtbLoad.Lines(29), index + 3, 2) = "DD" Then
                chkEdd2.Checked = True
                txtEs2.Text = (Mid(rtbLoad.Lines(29), index + 5, index2 - index - 4))
                txtEa2.Text = (Mid(rtbLoad.Lines(29), index2 + 4))
            Else
                chkEdd2.Checked = False
                txtEs2.Text = (Mid(rtbLoad.Lines(29), index + 3, index2 - index - 2))
                txtEa2.Text = (Mid(rtbLoad.Lines(29), index2 + 4))
            End If
            index = rtbLoad.Lines(30).IndexOf("|")
            index2 = rtbLoad.Lines(30).IndexOf("||")
            txtEpoints3.Text = (Mid(rtbLoad.Lines(30), 1, index))
            If Mid(rtbLoad.Lines(30), index + 3, 2) = "DD" Then
                chkEdd3.Checked = True
                txtEs3.Text = (Mid(rtbLoad.Lines(30), index + 5, index2 - index - 4))
                txtEa3.Text = (Mid(rtbLoad.Lines(30), index2 + 4))
            Else
                chkEdd3.Checked = False
                txtEs3.Text = (Mid(rtbLoad.Lines(30), index + 3, index2 - index - 2))
                txtEa3.Text = (Mid(rtbLoad.Lines(30), index2 + 4))
            End If
            index = rtbLoad.Lines(31).IndexOf("|")
            index2 = rtbLoad.Lines(31).IndexOf("||")
            txtEpoints4.Text = (Mid(rtbLoad.Lines(31), 1, index))
            If Mid(rtbLoad.Lines(31), index + 3, 2) = "DD" Then
                chkEdd4.Checked = True
                txtEs4.Text = (Mid(rtbLoad.Lines(31), index + 5, index2 - index - 4))
                txtEa4.Text = (Mid(rtbLoad.Lines(31), index2 + 4))
            Else
                chkEdd4.Checked = False
                txtEs4.Text = (Mid(rtbLoad.Lines(31), index + 3, index2 - index - 2))
                txtEa4.Text = (Mid(rtbLoad.Lines(31), index2 + 4))
            End If
            index = rtbLoad.Lines(32).IndexOf("|")
            index2 = rtbLoad.Lines(32).IndexOf("||")
            txtEpoints5.Text = (Mid(rtbLoad.Lines(32), 1, index))
            If Mid(rtbLoad.Lines(32), index + 3, 2) = "DD" Then
                chkEdd5.Checked = True
                txtEs5.Text = (Mid(rtbLoad.Lines(32), index + 5, index2 - index - 4))
                txtEa5.Text = (Mid(rtbLoad.Lines(32), index2 + 4))
            Else
                chkEdd5.Checked = False
                txtEs5.Text = (Mid(rtbLoad.Lines(32), index + 3, index2 - index - 2))
                txtEa5.Text = (Mid(rtbLoad.Lines(32), index2 + 4))
            End If
            ' Category F reads Lines(33) to Lines(37), the last of the thirty clue blocks; the
            ' final round follows at Lines(38).
            index = rtbLoad.Lines(33).IndexOf("|")
            index2 = rtbLoad.Lines(33).IndexOf("||")
            txtFpoints1.Text = (Mid(rtbLoad.Lines(33), 1, index))
            If Mid(rtbLoad.Lines(33), index + 3, 2) = "DD" Then
                chkFdd1.Checked = True
                txtFs1.Text = (Mid(rtbLoad.Lines(33), index + 5, index2 - index - 4))
                txtFa1.Text = (Mid(rtbLoad.Lines(33), index2 + 4))
            Else
                chkFdd1.Checked = False
                txtFs1.Text = (Mid(rtbLoad.Lines(33), index + 3, index2 - index - 2))
                txtFa1.Text = (Mid(rtbLoad.Lines(33), index2 + 4))
            End If
            index = rtbLoad.Lines(34).IndexOf("|")
            index2 = rtbLoad.Lines(34).IndexOf("||")
            txtFpoints2.Text = (Mid(rtbLoad.Lines(34), 1, index))
            If Mid(rtbLoad.Lines(34), index + 3, 2) = "DD" Then
                chkFdd2.Checked = True
                txtFs2.Text = (Mid(rtbLoad.Lines(34), index + 5, index2 - index - 4))
                txtFa2.Text = (Mid(rtbLoad.Lines(34), index2 + 4))
            Else
                chkFdd2.Checked = False
                txtFs2.Text = (Mid(rtbLoad.Lines(34), index + 3, index2 - index - 2))
                txtFa2.Text = (Mid(rtbLoad.Lines(34), index2 + 4))
            End If
            index = rtbLoad.Lines(35).IndexOf("|")
            index2 = rtbLoad.Lines(35).IndexOf("||")
            txtFpoints3.Text = (Mid(rtbLoad.Lines(35), 1, index))
            If Mid(rtbLoad.Lines(35), index + 3, 2) = "DD" Then
                chkFdd3.Checked = True
                txtFs3.Text = (Mid(rtbLoad.Lines(35), index + 5, index2 - index - 4))
                txtFa3.Text = (Mid(rtbLoad.Lines(35), index2 + 4))
            Else
                chkFdd3.Checked = False
                txtFs3.Text = (Mid(rtbLoad.Lines(35), index + 3, index2 - index - 2))
                txtFa3.Text = (Mid(rtbLoad.Lines(35), index2 + 4))
            End If
            index = rtbLoad.Lines(36).IndexOf("|")
            index2 = rtbLoad.Lines(36).IndexOf("||")
            txtFpoints4.Text = (Mid(rtbLoad.Lines(36), 1, index))
            If Mid(rtbLoad.Lines(36), index + 3, 2) = "DD" Then
                chkFdd4.Checked = True
                txtFs4.Text = (Mid(rtbLoad.Lines(36), index + 5, index2 - index - 4))
                txtFa4.Text = (Mid(rtbLoad.Lines(36), index2 + 4))
            Else
                chkFdd4.Checked = False
                txtFs4.Text = (Mid(rtbLoad.Lines(36), index + 3, index2 - index - 2))
                txtFa4.Text = (Mid(rtbLoad.Lines(36), index2 + 4))
            End If
            index = rtbLoad.Lines(37).IndexOf("|")
            index2 = rtbLoad.Lines(37).IndexOf("||")
            txtFpoints5.Text = (Mid(rtbLoad.Lines(37), 1, index))
            If Mid(rtbLoad.Lines(37), index + 3, 2) = "DD" Then
                chkFdd5.Checked = True
                txtFs5.Text = (Mid(rtbLoad.Lines(37), index + 5, index2 - index - 4))
                txtFa5.Text = (Mid(rtbLoad.Lines(37), index2 + 4))
            Else
                chkFdd5.Checked = False
                txtFs5.Text = (Mid(rtbLoad.Lines(37), index + 3, index2 - index - 2))
                txtFa5.Text = (Mid(rtbLoad.Lines(37), index2 + 4))
            End If
            ' The final round uses the same bar offsets but no DD test, so a "DD" after the
            ' separator stays part of the final clue. For "Science| Clue|| Ans", index 7 and
            ' index2 13 give the category "Science", the clue Mid(line, 10, 4) = "Clue" and the
            ' answer Mid(line, 17) = "Ans".
            index = rtbLoad.Lines(38).IndexOf("|")
            index2 = rtbLoad.Lines(38).IndexOf("||")
            ' The text before the first bar fills the final category box, which on clue lines is
            ' the position of the points.
            txtGcat.Text = (Mid(rtbLoad.Lines(38), 1, index))
            ' This box is left out of the trimming loops below, so it keeps any extra leading
            ' spaces after the separator.
            txtGs.Text = (Mid(rtbLoad.Lines(38), index + 3, index2 - index - 2))
            txtGa.Text = (Mid(rtbLoad.Lines(38), index2 + 4))

            ' Each loop strips leading spaces from one clue box, chiefly the separator left after
            ' "DD" in flagged lines. Only " " is removed, not other whitespace, and only the clue
            ' boxes are trimmed, never points, answers or the final round. An all-space clue ends
            ' as "", and the loop stops because "".StartsWith(" ") is False.
            While txtAs1.Text.StartsWith(" ")
                ' Mid(text, 2) drops exactly the first character, and each pass writes Text back
                ' to the box. A clue with three leading spaces therefore takes three passes and
                ' three writes.
                txtAs1.Text = Mid(txtAs1.Text, 2)
            End While

            ' The thirty loops do not depend on one another and could run in any order among
            ' themselves. All of them must come after the parse, because they read back what the
            ' Mid calls wrote.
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

            ' Only the start of each clue is trimmed. A space left just before "||", as in "200|
            ' Clue || A", stays at the end of the clue box.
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

            ' After this last loop, each of the thirty clue boxes either is empty or starts with a
            ' character other than a space.
            While txtFs5.Text.StartsWith(" ")
                txtFs5.Text = Mid(txtFs5.Text, 2)
            End While

            ' This check runs after the form is filled, so an incomplete file still loads in full
            ' and the message only informs. Both header variants go through the same parser above;
            ' the suffix affects nothing but this note.
            If rtbLoad.Lines(0) = "[Jeoparty II 2.8.0 (Incomplete)]" Then
                ' MsgBox blocks until it is dismissed, and its result is not used. The boxes
                ' already hold the file's contents, so closing the note leaves the loaded
                ' presentation on the form for editing.
                MsgBox("This is an incomplete presentation.  Please complete it, check it, and save your presentation using the '3. Save' button on this page.  Until you have done so, this file will not open in the Jeoparty player.", MsgBoxStyle.Information, "Note:")
            End If
        End If
    End Sub

End Class
