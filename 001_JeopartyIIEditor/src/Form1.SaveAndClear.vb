' Builds a plain-text presentation file from the editor's controls and resets the editor to a
' blank board, using the same fixed set of controls for both jobs. A click on btn3 fills rtbLoad
' with a header line and the title. SAVEPROCEDURE then appends six category lines, thirty clue
' lines (six categories of five rows) and one final-prompt line, asks for a .jp2 path, and writes
' rtbLoad's text there. rtbLoad is the staging buffer for both save methods, so its text has to be
' reset before anything is appended. The clear handler runs only after a Yes confirmation and
' returns the fields the save reads, plus the checkboxes, tab captions, background colours and
' button states, to their starting values.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Save File "
    ''' <summary>
    ''' Handles btn3. Assigning rtbLoad.Text here, rather than appending, throws away anything left
    ''' from an earlier save or a cancelled dialog, so each save starts from a two-line buffer
    ''' holding the header and the title.
    ''' </summary>
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        rtbLoad.Text = "[Jeoparty II 2.8.0]" & vbLf & txtTitle.Text & vbLf 'ADD TITLE
        ' SAVEPROCEDURE only appends. It must run after the assignment above has reset the buffer;
        ' run on its own, it would add a second board after whatever rtbLoad already holds.
        SAVEPROCEDURE()
    End Sub

    ''' <summary>
    ''' Appends the rest of the file to rtbLoad in a fixed order that defines the layout: categories
    ''' A to F, then clues by category and row (A1 to A5, B1 to B5, and so on), then the final
    ''' prompt. Each line ends with a bare line feed. Nothing in a line names its category or row,
    ''' so position alone identifies each record, and inserting or moving a line shifts every record
    ''' after it. A field whose text contains a line feed adds extra lines and shifts everything
    ''' below it the same way.
    ''' </summary>
    Private Sub SAVEPROCEDURE()

        'CATEGORY NAMES
        rtbLoad.AppendText(txtAcat.Text & vbLf)
        ' Category lines hold only the text, with no separators. This keeps them apart from the
        ' clue lines that follow, which always contain "| " and "|| ".
        rtbLoad.AppendText(txtBcat.Text & vbLf)
        rtbLoad.AppendText(txtCcat.Text & vbLf)
        rtbLoad.AppendText(txtDcat.Text & vbLf)
        rtbLoad.AppendText(txtEcat.Text & vbLf)
        rtbLoad.AppendText(txtFcat.Text & vbLf)

        'POINTS
        Dim dd As String

        ' dd is reused for every clue, so each check sets it in both branches. Without the Else,
        ' one checked box would put the "DD " marker on every clue written after it.
        If chkAdd1.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        ' Clue line layout is points, "| ", optional marker, s text, "|| ", a text. For example,
        ' points "200", the box checked, s "Q" and a "A" give "200| DD Q|| A"; with the box clear
        ' the line is "200| Q|| A". The marker is written inside the s field, not as a separate
        ' column.
        rtbLoad.AppendText(txtApoints1.Text & "| " & dd & txtAs1.Text & "|| " & txtAa1.Text & vbLf)

        If chkAdd2.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtApoints2.Text & "| " & dd & txtAs2.Text & "|| " & txtAa2.Text & vbLf)

        If chkAdd3.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtApoints3.Text & "| " & dd & txtAs3.Text & "|| " & txtAa3.Text & vbLf)

        If chkAdd4.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtApoints4.Text & "| " & dd & txtAs4.Text & "|| " & txtAa4.Text & vbLf)

        If chkAdd5.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtApoints5.Text & "| " & dd & txtAs5.Text & "|| " & txtAa5.Text & vbLf)

        ' The same check-then-append pair repeats for categories B to F. Each pair must use the
        ' checkbox, points, s and a controls of one category and row, or the marker ends up on a
        ' different clue from the box that set it.
        If chkBdd1.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtBpoints1.Text & "| " & dd & txtBs1.Text & "|| " & txtBa1.Text & vbLf)

        If chkBdd2.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtBpoints2.Text & "| " & dd & txtBs2.Text & "|| " & txtBa2.Text & vbLf)

        If chkBdd3.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtBpoints3.Text & "| " & dd & txtBs3.Text & "|| " & txtBa3.Text & vbLf)

        If chkBdd4.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtBpoints4.Text & "| " & dd & txtBs4.Text & "|| " & txtBa4.Text & vbLf)

        If chkBdd5.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtBpoints5.Text & "| " & dd & txtBs5.Text & "|| " & txtBa5.Text & vbLf)

        If chkCdd1.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtCpoints1.Text & "| " & dd & txtCs1.Text & "|| " & txtCa1.Text & vbLf)

        If chkCdd2.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtCpoints2.Text & "| " & dd & txtCs2.Text & "|| " & txtCa2.Text & vbLf)

        If chkCdd3.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtCpoints3.Text & "| " & dd & txtCs3.Text & "|| " & txtCa3.Text & vbLf)

        If chkCdd4.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtCpoints4.Text & "| " & dd & txtCs4.Text & "|| " & txtCa4.Text & vbLf)

        If chkCdd5.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtCpoints5.Text & "| " & dd & txtCs5.Text & "|| " & txtCa5.Text & vbLf)

        If chkDdd1.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtDpoints1.Text & "| " & dd & txtDs1.Text & "|| " & txtDa1.Text & vbLf)

        If chkDdd2.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtDpoints2.Text & "| " & dd & txtDs2.Text & "|| " & txtDa2.Text & vbLf)

        If chkDdd3.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtDpoints3.Text & "| " & dd & txtDs3.Text & "|| " & txtDa3.Text & vbLf)

        If chkDdd4.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtDpoints4.Text & "| " & dd & txtDs4.Text & "|| " & txtDa4.Text & vbLf)

        If chkDdd5.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtDpoints5.Text & "| " & dd & txtDs5.Text & "|| " & txtDa5.Text & vbLf)

        If chkEdd1.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtEpoints1.Text & "| " & dd & txtEs1.Text & "|| " & txtEa1.Text & vbLf)

        If chkEdd2.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtEpoints2.Text & "| " & dd & txtEs2.Text & "|| " & txtEa2.Text & vbLf)

        If chkEdd3.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtEpoints3.Text & "| " & dd & txtEs3.Text & "|| " & txtEa3.Text & vbLf)

        If chkEdd4.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtEpoints4.Text & "| " & dd & txtEs4.Text & "|| " & txtEa4.Text & vbLf)

        If chkEdd5.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtEpoints5.Text & "| " & dd & txtEs5.Text & "|| " & txtEa5.Text & vbLf)

        ' Category F row 5 is the last clue line, so after this block the buffer holds 1 header +
        ' 1 title + 6 categories + 30 clues = 38 lines.
        If chkFdd1.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtFpoints1.Text & "| " & dd & txtFs1.Text & "|| " & txtFa1.Text & vbLf)

        If chkFdd2.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtFpoints2.Text & "| " & dd & txtFs2.Text & "|| " & txtFa2.Text & vbLf)

        If chkFdd3.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtFpoints3.Text & "| " & dd & txtFs3.Text & "|| " & txtFa3.Text & vbLf)

        If chkFdd4.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtFpoints4.Text & "| " & dd & txtFs4.Text & "|| " & txtFa4.Text & vbLf)

        If chkFdd5.Checked = True Then
            dd = "DD "
        Else
            dd = ""
        End If

        rtbLoad.AppendText(txtFpoints5.Text & "| " & dd & txtFs5.Text & "|| " & txtFa5.Text & vbLf)

        rtbLoad.AppendText(txtGcat.Text & "| " & txtGs.Text & "|| " & txtGa.Text & vbLf)

        ' The dialog only chooses a path. The file content is already complete in rtbLoad at this
        ' point.
        Dim saveDialog As SaveFileDialog = New SaveFileDialog()
        saveDialog.Filter = "Jeoparty Presentations|*.jp2"
        saveDialog.Title = "Save Presentation"
        ' The suggested name is the title with ".jp2" added. The user can change it in the dialog
        ' before confirming.
        saveDialog.FileName = txtTitle.Text & ".jp2"

        ' If the dialog is cancelled, no file is written and btn4 keeps its state, but rtbLoad
        ' still holds the built text until the next save replaces it at btn3.
        If saveDialog.ShowDialog() = DialogResult.OK Then
            ' PlainText writes rtbLoad's text without rich-text formatting, so the file contains
            ' exactly the lines appended above.
            rtbLoad.SaveFile(saveDialog.FileName, RichTextBoxStreamType.PlainText)

            ' btn4 is enabled here, after a written save. The TextChanged handlers in
            ' Form1.SetUnsaved.vb disable it again.
            btn4.Enabled = True

        End If

    End Sub

#End Region

#Region " Clear File "

    ''' <summary>
    ''' Handles btnClear. Nothing changes unless the user answers Yes, and there is no save step, so
    ''' unsaved edits are lost on Yes.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If MsgBox("Are you sure you want to clear the contents without saving?", MsgBoxStyle.YesNo, "Are You Sure?") = MsgBoxResult.Yes Then
            ' The first tab is selected before the fields are reset, so the editor reopens on
            ' category 1.
            TabControl1.SelectedTab = TabPage1

            ' The title and the six category names go back to empty. These are the first seven
            ' lines SAVEPROCEDURE writes.
            txtTitle.Text = ""
            txtAcat.Text = ""
            txtBcat.Text = ""
            txtCcat.Text = ""
            txtDcat.Text = ""
            txtEcat.Text = ""
            txtFcat.Text = ""
            ' Points get defaults rather than blanks: row n of each category gets 200 × n. For
            ' example, row 3 gets 600 and row 5 gets 1000, the same five values in all six
            ' categories.
            txtApoints1.Text = "200"
            txtApoints2.Text = "400"
            txtApoints3.Text = "600"
            txtApoints4.Text = "800"
            txtApoints5.Text = "1000"
            txtBpoints1.Text = "200"
            txtBpoints2.Text = "400"
            txtBpoints3.Text = "600"
            txtBpoints4.Text = "800"
            txtBpoints5.Text = "1000"
            txtCpoints1.Text = "200"
            txtCpoints2.Text = "400"
            txtCpoints3.Text = "600"
            txtCpoints4.Text = "800"
            txtCpoints5.Text = "1000"
            txtDpoints1.Text = "200"
            txtDpoints2.Text = "400"
            txtDpoints3.Text = "600"
            txtDpoints4.Text = "800"
            txtDpoints5.Text = "1000"
            txtEpoints1.Text = "200"
            txtEpoints2.Text = "400"
            txtEpoints3.Text = "600"
            txtEpoints4.Text = "800"
            txtEpoints5.Text = "1000"
            txtFpoints1.Text = "200"
            txtFpoints2.Text = "400"
            txtFpoints3.Text = "600"
            txtFpoints4.Text = "800"
            txtFpoints5.Text = "1000"

            ' Clearing all thirty checkboxes means a save straight after a clear writes no "DD "
            ' markers.
            chkAdd1.Checked = False
            chkAdd2.Checked = False
            chkAdd3.Checked = False
            chkAdd4.Checked = False
            chkAdd5.Checked = False
            chkBdd1.Checked = False
            chkBdd2.Checked = False
            chkBdd3.Checked = False
            chkBdd4.Checked = False
            chkBdd5.Checked = False
            chkCdd1.Checked = False
            chkCdd2.Checked = False
            chkCdd3.Checked = False
            chkCdd4.Checked = False
            chkCdd5.Checked = False
            chkDdd1.Checked = False
            chkDdd2.Checked = False
            chkDdd3.Checked = False
            chkDdd4.Checked = False
            chkDdd5.Checked = False
            chkEdd1.Checked = False
            chkEdd2.Checked = False
            chkEdd3.Checked = False
            chkEdd4.Checked = False
            chkEdd5.Checked = False
            chkFdd1.Checked = False
            chkFdd2.Checked = False
            chkFdd3.Checked = False
            chkFdd4.Checked = False
            chkFdd5.Checked = False

            ' The s fields go back to empty. These are the texts written after the marker on each
            ' clue line.
            txtAs1.Text = ""
            txtAs2.Text = ""
            txtAs3.Text = ""
            txtAs4.Text = ""
            txtAs5.Text = ""
            txtBs1.Text = ""
            txtBs2.Text = ""
            txtBs3.Text = ""
            txtBs4.Text = ""
            txtBs5.Text = ""
            txtCs1.Text = ""
            txtCs2.Text = ""
            txtCs3.Text = ""
            txtCs4.Text = ""
            txtCs5.Text = ""
            txtDs1.Text = ""
            txtDs2.Text = ""
            txtDs3.Text = ""
            txtDs4.Text = ""
            txtDs5.Text = ""
            txtEs1.Text = ""
            txtEs2.Text = ""
            txtEs3.Text = ""
            txtEs4.Text = ""
            txtEs5.Text = ""
            txtFs1.Text = ""
            txtFs2.Text = ""
            txtFs3.Text = ""
            txtFs4.Text = ""
            txtFs5.Text = ""

            ' The a fields go back to empty. These are the texts written after "|| " on each clue
            ' line.
            txtAa1.Text = ""
            txtAa2.Text = ""
            txtAa3.Text = ""
            txtAa4.Text = ""
            txtAa5.Text = ""
            txtBa1.Text = ""
            txtBa2.Text = ""
            txtBa3.Text = ""
            txtBa4.Text = ""
            txtBa5.Text = ""
            txtCa1.Text = ""
            txtCa2.Text = ""
            txtCa3.Text = ""
            txtCa4.Text = ""
            txtCa5.Text = ""
            txtDa1.Text = ""
            txtDa2.Text = ""
            txtDa3.Text = ""
            txtDa4.Text = ""
            txtDa5.Text = ""
            txtEa1.Text = ""
            txtEa2.Text = ""
            txtEa3.Text = ""
            txtEa4.Text = ""
            txtEa5.Text = ""
            txtFa1.Text = ""
            txtFa2.Text = ""
            txtFa3.Text = ""
            txtFa4.Text = ""
            txtFa5.Text = ""

            ' The three final-prompt fields go back to empty. A save right after a clear would
            ' write a final line of "| || ".
            txtGcat.Text = ""
            txtGs.Text = ""
            txtGa.Text = ""

            ' Tab captions return to fixed labels. The leading and trailing spaces are part of
            ' each caption.
            TabPage1.Text = "  Category 1  "
            TabPage2.Text = "  Category 2  "
            TabPage3.Text = "  Category 3  "
            TabPage4.Text = "  Category 4  "
            TabPage5.Text = "  Category 5  "
            TabPage6.Text = "  Category 6  "
            TabPage7.Text = "  Final Prompt  "

            ' Every text control the save reads gets a white background again, in the same groups
            ' as the resets above: title, categories, points, s, a, then the final-prompt fields.
            txtTitle.BackColor = Color.White
            txtAcat.BackColor = Color.White
            txtBcat.BackColor = Color.White
            txtCcat.BackColor = Color.White
            txtDcat.BackColor = Color.White
            txtEcat.BackColor = Color.White
            txtFcat.BackColor = Color.White
            txtApoints1.BackColor = Color.White
            txtApoints2.BackColor = Color.White
            txtApoints3.BackColor = Color.White
            txtApoints4.BackColor = Color.White
            txtApoints5.BackColor = Color.White
            txtBpoints1.BackColor = Color.White
            txtBpoints2.BackColor = Color.White
            txtBpoints3.BackColor = Color.White
            txtBpoints4.BackColor = Color.White
            txtBpoints5.BackColor = Color.White
            txtCpoints1.BackColor = Color.White
            txtCpoints2.BackColor = Color.White
            txtCpoints3.BackColor = Color.White
            txtCpoints4.BackColor = Color.White
            txtCpoints5.BackColor = Color.White
            txtDpoints1.BackColor = Color.White
            txtDpoints2.BackColor = Color.White
            txtDpoints3.BackColor = Color.White
            txtDpoints4.BackColor = Color.White
            txtDpoints5.BackColor = Color.White
            txtEpoints1.BackColor = Color.White
            txtEpoints2.BackColor = Color.White
            txtEpoints3.BackColor = Color.White
            txtEpoints4.BackColor = Color.White
            txtEpoints5.BackColor = Color.White
            txtFpoints1.BackColor = Color.White
            txtFpoints2.BackColor = Color.White
            txtFpoints3.BackColor = Color.White
            txtFpoints4.BackColor = Color.White
            txtFpoints5.BackColor = Color.White
            txtAs1.BackColor = Color.White
            txtAs2.BackColor = Color.White
            txtAs3.BackColor = Color.White
            txtAs4.BackColor = Color.White
            txtAs5.BackColor = Color.White
            txtBs1.BackColor = Color.White
            txtBs2.BackColor = Color.White
            txtBs3.BackColor = Color.White
            txtBs4.BackColor = Color.White
            txtBs5.BackColor = Color.White
            txtCs1.BackColor = Color.White
            txtCs2.BackColor = Color.White
            txtCs3.BackColor = Color.White
            txtCs4.BackColor = Color.White
            txtCs5.BackColor = Color.White
            txtDs1.BackColor = Color.White
            txtDs2.BackColor = Color.White
            txtDs3.BackColor = Color.White
            txtDs4.BackColor = Color.White
            txtDs5.BackColor = Color.White
            txtEs1.BackColor = Color.White
            txtEs2.BackColor = Color.White
            txtEs3.BackColor = Color.White
            txtEs4.BackColor = Color.White
            txtEs5.BackColor = Color.White
            txtFs1.BackColor = Color.White
            txtFs2.BackColor = Color.White
            txtFs3.BackColor = Color.White
            txtFs4.BackColor = Color.White
            txtFs5.BackColor = Color.White
            txtAa1.BackColor = Color.White
            txtAa2.BackColor = Color.White
            txtAa3.BackColor = Color.White
            txtAa4.BackColor = Color.White
            txtAa5.BackColor = Color.White
            txtBa1.BackColor = Color.White
            txtBa2.BackColor = Color.White
            txtBa3.BackColor = Color.White
            txtBa4.BackColor = Color.White
            txtBa5.BackColor = Color.White
            txtCa1.BackColor = Color.White
            txtCa2.BackColor = Color.White
            txtCa3.BackColor = Color.White
            txtCa4.BackColor = Color.White
            txtCa5.BackColor = Color.White
            txtDa1.BackColor = Color.White
            txtDa2.BackColor = Color.White
            txtDa3.BackColor = Color.White
            txtDa4.BackColor = Color.White
            txtDa5.BackColor = Color.White
            txtEa1.BackColor = Color.White
            txtEa2.BackColor = Color.White
            txtEa3.BackColor = Color.White
            txtEa4.BackColor = Color.White
            txtEa5.BackColor = Color.White
            txtFa1.BackColor = Color.White
            txtFa2.BackColor = Color.White
            txtFa3.BackColor = Color.White
            txtFa4.BackColor = Color.White
            txtFa5.BackColor = Color.White
            txtGcat.BackColor = Color.White
            txtGs.BackColor = Color.White
            txtGa.BackColor = Color.White

            ' The button states are assigned last, so these values stand whatever the handlers
            ' raised by the Text assignments above have done. Only btn1 stays enabled, and btn3,
            ' the save button, is off until something enables it again.
            btn1.Enabled = True
            btn2.Enabled = False
            btn3.Enabled = False
            btn4.Enabled = False

        End If
    End Sub

#End Region

    ''' <summary>
    ''' Shows a fixed message and touches no controls or files. It has no Handles clause, so only a
    ''' wiring made elsewhere would call it.
    ''' </summary>
    Private Sub btnSaveIncomplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("incomplete save")
    End Sub

End Class
