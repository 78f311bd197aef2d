Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field's TextChanged handler runs these same four lines. After any edit btn2 is
    ''' enabled, and btn1, btn3 and btn4 (the HTML view) are disabled. Keep new field handlers in
    ''' step with this set.
    ''' </summary>
    Private Sub txtFa3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFa3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' Answer boxes call CheckScrollbarsA. The final clue box txtGs calls CheckScrollbarsS
        ' instead.
        CheckScrollbarsA(txtFa3)
    End Sub

    Private Sub txtFa4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFa4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtFa4)
    End Sub

    Private Sub txtFa5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFa5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtFa5)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets btn1 enabled on load, before any edit has disabled it.
        btn1.Enabled = True
    End Sub 'Form1_Load

    ''' <summary>
    ''' Starts the link with the shell's default handler, usually the default browser. The editor
    ''' does not wait for it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://quizgames.example/assets/html/JeopartyII.htm")
    End Sub

    ''' <summary>
    ''' Builds the whole board as one HTML string in rtbLoad, saves it to a file and shows it in
    ''' Form2's browser. The order is the title, then categories A to F with five rows each, then
    ''' the final prompt and a footer. Field text goes in as-is with no encoding. Markup from the
    ''' HTML dialog therefore renders as formatting, and a bare "&lt;" or "&amp;" typed in a clue is
    ''' also read as markup.
    ''' </summary>
    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        'view the game as HTML in the browser dialog, which allows for printing

        'assemble html document
        rtbLoad.Text = "<html><head><title>" & txtTitle.Text & "</title></head>" & _
            "<body><font face='Arial'><center><font size='+2'><b>" & _
            txtTitle.Text & _
            "</b></font><br><font size='-1'>Jeoparty II Presentation</font></center><br>"
        'first category
        rtbLoad.AppendText("<b><font size='+1'>" & txtAcat.Text & "</font></b><br>")
        ' add holds the mark written right after each point value. It is "*" when that row's bonus
        ' box is checked, otherwise a non-breaking space, so unmarked rows still have a character
        ' there. It is reassigned before every row, so nothing carries over from the row above.
        ' Example: 400 with the box checked gives "400* | ", and unchecked gives "400&nbsp; | ".
        Dim add As String
        If chkAdd1.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        ' Each row is the points, the mark, " | ", then the clue, a line break, and the answer in
        ' italics. The answer is indented by three non-breaking spaces, because plain spaces would
        ' collapse to one in HTML. Points are plain text and are not checked as numbers.
        rtbLoad.AppendText(txtApoints1.Text & add & " | " & txtAs1.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtAa1.Text & "</i><br>")
        If chkAdd2.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtApoints2.Text & add & " | " & txtAs2.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtAa2.Text & "</i><br>")
        If chkAdd3.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtApoints3.Text & add & " | " & txtAs3.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtAa3.Text & "</i><br>")
        If chkAdd4.Checked = True Then
            add = "* "
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtApoints4.Text & add & " | " & txtAs4.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtAa4.Text & "</i><br>")
        If chkAdd5.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtApoints5.Text & add & " | " & txtAs5.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtAa5.Text & "</i><br>")
        'second category
        rtbLoad.AppendText("<br>")
        ' Every category after the first is preceded by an extra <br>, which leaves a blank line
        ' between categories.
        rtbLoad.AppendText("<b><font size='+1'>" & txtBcat.Text & "</font></b><br>")
        If chkBdd1.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtBpoints1.Text & add & " | " & txtBs1.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtBa1.Text & "</i><br>")
        If chkBdd2.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtBpoints2.Text & add & " | " & txtBs2.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtBa2.Text & "</i><br>")
        If chkBdd3.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtBpoints3.Text & add & " | " & txtBs3.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtBa3.Text & "</i><br>")
        If chkBdd4.Checked = True Then
            add = "* "
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtBpoints4.Text & add & " | " & txtBs4.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtBa4.Text & "</i><br>")
        If chkBdd5.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtBpoints5.Text & add & " | " & txtBs5.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtBa5.Text & "</i><br>")
        'third category
        rtbLoad.AppendText("<br>")
        rtbLoad.AppendText("<b><font size='+1'>" & txtCcat.Text & "</font></b><br>")
        If chkCdd1.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtCpoints1.Text & add & " | " & txtCs1.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtCa1.Text & "</i><br>")
        If chkCdd2.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtCpoints2.Text & add & " | " & txtCs2.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtCa2.Text & "</i><br>")
        If chkCdd3.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtCpoints3.Text & add & " | " & txtCs3.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtCa3.Text & "</i><br>")
        If chkCdd4.Checked = True Then
            add = "* "
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtCpoints4.Text & add & " | " & txtCs4.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtCa4.Text & "</i><br>")
        If chkCdd5.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtCpoints5.Text & add & " | " & txtCs5.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtCa5.Text & "</i><br>")
        'fourth category
        rtbLoad.AppendText("<br>")
        rtbLoad.AppendText("<b><font size='+1'>" & txtDcat.Text & "</font></b><br>")
        If chkDdd1.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtDpoints1.Text & add & " | " & txtDs1.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtDa1.Text & "</i><br>")
        If chkDdd2.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtDpoints2.Text & add & " | " & txtDs2.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtDa2.Text & "</i><br>")
        If chkDdd3.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtDpoints3.Text & add & " | " & txtDs3.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtDa3.Text & "</i><br>")
        If chkDdd4.Checked = True Then
            add = "* "
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtDpoints4.Text & add & " | " & txtDs4.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtDa4.Text & "</i><br>")
        If chkDdd5.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtDpoints5.Text & add & " | " & txtDs5.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtDa5.Text & "</i><br>")
        'fifth category
        rtbLoad.AppendText("<br>")
        rtbLoad.AppendText("<b><font size='+1'>" & txtEcat.Text & "</font></b><br>")
        If chkEdd1.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtEpoints1.Text & add & " | " & txtEs1.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtEa1.Text & "</i><br>")
        If chkEdd2.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtEpoints2.Text & add & " | " & txtEs2.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtEa2.Text & "</i><br>")
        If chkEdd3.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtEpoints3.Text & add & " | " & txtEs3.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtEa3.Text & "</i><br>")
        If chkEdd4.Checked = True Then
            add = "* "
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtEpoints4.Text & add & " | " & txtEs4.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtEa4.Text & "</i><br>")
        If chkEdd5.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtEpoints5.Text & add & " | " & txtEs5.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtEa5.Text & "</i><br>")
        'sixth category
        rtbLoad.AppendText("<br>")
        rtbLoad.AppendText("<b><font size='+1'>" & txtFcat.Text & "</font></b><br>")
        If chkFdd1.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtFpoints1.Text & add & " | " & txtFs1.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtFa1.Text & "</i><br>")
        If chkFdd2.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtFpoints2.Text & add & " | " & txtFs2.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtFa2.Text & "</i><br>")
        If chkFdd3.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtFpoints3.Text & add & " | " & txtFs3.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtFa3.Text & "</i><br>")
        If chkFdd4.Checked = True Then
            add = "* "
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtFpoints4.Text & add & " | " & txtFs4.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtFa4.Text & "</i><br>")
        If chkFdd5.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        rtbLoad.AppendText(txtFpoints5.Text & add & " | " & txtFs5.Text & "<br><i>" & "&nbsp;&nbsp;&nbsp;" & txtFa5.Text & "</i><br>")
        'Final Prompt
        rtbLoad.AppendText("<br>")
        ' The final prompt takes its category, clue and answer from txtGcat, txtGs and txtGa. It
        ' has no point value and no bonus mark.
        rtbLoad.AppendText("<font size='+1'>Final Prompt in <b>" & txtGcat.Text & "</font></b><br>")
        rtbLoad.AppendText(txtGs.Text & "<br>" & "<i>" & "&nbsp;&nbsp;&nbsp;" & txtGa.Text & "</i><br>")
        rtbLoad.AppendText("<br><center><font size='-1'>Jeoparty software available at <u>http://quizgames.example/</u>.</font></center>")
        'end
        rtbLoad.AppendText("</font></body></html>")

        'save and call dialog
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_print.htm", RichTextBoxStreamType.PlainText)
        ' This must be the same path SaveFile just wrote. Saving as PlainText writes rtbLoad's
        ' text unchanged rather than wrapping it in RTF, so the browser reads the file as HTML.
        ' The file is overwritten on every view.
        Form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_print.htm")
        ' ShowDialog is modal, so this handler does not return until the preview is closed.
        Form2.ShowDialog()

    End Sub 'displays the game in html form for printing

    ''' <summary>
    ''' The title drives both the window caption and the page heading built in btn4_Click.
    ''' </summary>
    Private Sub txtTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTitle.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        Me.Text = txtTitle.Text & " - Jeoparty II Editor"
        ' An empty title gives the bare caption instead of one that begins with " - ".
        If txtTitle.Text = "" Then Me.Text = "Jeoparty II Editor"
    End Sub

    ''' <summary>
    ''' Unlike txtGs and txtGa, the final category box runs no scrollbar check.
    ''' </summary>
    Private Sub txtGcat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGcat.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtGs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGs.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' Uses the S variant, unlike the answer boxes, which use CheckScrollbarsA.
        CheckScrollbarsS(txtGs)
    End Sub

    Private Sub txtGa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGa.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' The final answer box uses the same A check as the category answer boxes.
        CheckScrollbarsA(txtGa)
    End Sub

    Private Sub btnSaveIncomplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("incomplete save")
    End Sub

    ''' <summary>
    ''' Module1.RTFrefer is one shared reference that names the box the dialog edits. It must be
    ''' assigned before ShowDialog, because the dialog gets no other argument, and each click
    ''' replaces the previous value. ShowDialog is modal, so focus returns to the same box only
    ''' after the dialog closes.
    ''' </summary>
    Private Sub rtfAs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAs1.Click
        Module1.RTFrefer = txtAs1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Same pattern for the answer box, txtAa1. Each rtf button must point RTFrefer at the box that
    ''' its own name matches.
    ''' </summary>
    Private Sub rtfAa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAa1.Click
        Module1.RTFrefer = txtAa1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfAs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAs2.Click
        Module1.RTFrefer = txtAs2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfAa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAa2.Click
        Module1.RTFrefer = txtAa2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfAs3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAs3.Click
        Module1.RTFrefer = txtAs3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfAa3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAa3.Click
        Module1.RTFrefer = txtAa3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfAs4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAs4.Click
        Module1.RTFrefer = txtAs4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfAa4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAa4.Click
        Module1.RTFrefer = txtAa4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfAs5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAs5.Click
        Module1.RTFrefer = txtAs5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfAa5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAa5.Click
        Module1.RTFrefer = txtAa5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Category B buttons follow the same pattern, and so do those for C onward.
    ''' </summary>
    Private Sub rtfBs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBs1.Click
        Module1.RTFrefer = txtBs1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBa1.Click
        Module1.RTFrefer = txtBa1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBs2.Click
        Module1.RTFrefer = txtBs2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBa2.Click
        Module1.RTFrefer = txtBa2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBs3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBs3.Click
        Module1.RTFrefer = txtBs3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBa3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBa3.Click
        Module1.RTFrefer = txtBa3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBs4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBs4.Click
        Module1.RTFrefer = txtBs4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBa4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBa4.Click
        Module1.RTFrefer = txtBa4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBs5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBs5.Click
        Module1.RTFrefer = txtBs5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBa5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBa5.Click
        Module1.RTFrefer = txtBa5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCs1.Click
        Module1.RTFrefer = txtCs1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCa1.Click
        Module1.RTFrefer = txtCa1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCs2.Click
        Module1.RTFrefer = txtCs2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCa2.Click
        Module1.RTFrefer = txtCa2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCs3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCs3.Click
        Module1.RTFrefer = txtCs3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCa3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCa3.Click
        Module1.RTFrefer = txtCa3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCs4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCs4.Click
        Module1.RTFrefer = txtCs4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCa4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCa4.Click
        Module1.RTFrefer = txtCa4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfCs5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCs5.Click
        Module1.RTFrefer = txtCs5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

End Class
