' Builds a printable HTML page from the game entered in the editor and shows it in a browser
' dialog. The page has a title, six categories of five rows each, and a final prompt. The handler
' assembles the markup as plain text inside the rtbLoad rich text box. It saves that text to a
' fixed file in the user's Internet cache folder, then has Form2's WebBrowser1 load that file
' before opening Form2 as a modal dialog. rtbLoad and the cache file are reused on each click, so
' the previous page is overwritten every time.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning rtbLoad.Text first clears whatever an earlier click left there, and every later
    ''' step only appends. The page therefore follows the call order exactly: title block,
    ''' categories A to F (each a header then rows 1 to 5), the final prompt, the footer, and the
    ''' closing tags. Moving an AppendText call moves that part of the printed page.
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
        ' In each control name the letter picks the category and the digit the row, so chkAdd1
        ' marks row 1 of category A and pairs with txtApoints1, txtAs1 and txtAa1.
        If chkAdd1.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        ' Each row puts the points, mark and prompt on one line, then the answer in italics on the
        ' next, indented by three non-breaking spaces. Example: points "200", box unchecked,
        ' prompt "Q", answer "A" gives "200&nbsp; | Q<br><i>&nbsp;&nbsp;&nbsp;A</i><br>".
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
        ' Category headers are bold at size +1. The "<br>" appended just before adds a blank line
        ' after the previous category's last answer. Category A needs no such break because the
        ' title block already ends with "<br>".
        rtbLoad.AppendText("<b><font size='+1'>" & txtBcat.Text & "</font></b><br>")
        If chkBdd1.Checked = True Then
            add = "*"
        Else
            add = "&nbsp;"
        End If
        ' Category B repeats row for row the pattern used for A, reading the txtB* boxes and the
        ' chkBdd* checkboxes.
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
        ' Category C rows read txtC* and chkCdd*. Any change to the row layout has to be made in
        ' all thirty row appends to keep the page consistent.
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
        ' Category D rows read txtD* and chkDdd*, in the same order and format as the earlier
        ' categories.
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
        ' Category E rows read txtE* and chkEdd*.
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
        ' Category F is the last of the six regular categories; its rows read txtF* and chkFdd*.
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
        ' The final prompt has no point value or checkbox. Its header shows the txtGcat text in
        ' bold after the fixed words "Final Prompt in".
        rtbLoad.AppendText("<font size='+1'>Final Prompt in <b>" & txtGcat.Text & "</font></b><br>")
        ' The prompt text and its indented italic answer use the same two-line layout as a regular
        ' row, without the points and mark in front.
        rtbLoad.AppendText(txtGs.Text & "<br>" & "<i>" & "&nbsp;&nbsp;&nbsp;" & txtGa.Text & "</i><br>")
        ' The centered credit line is appended before the closing tags. That keeps it inside the
        ' Arial font element opened in the title block, so it uses the same typeface as the rest
        ' of the page.
        rtbLoad.AppendText("<br><center><font size='-1'>Jeoparty software available at <u>http://quizgames.example/</u>.</font></center>")
        'end
        rtbLoad.AppendText("</font></body></html>")

        'save and call dialog
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_print.htm", RichTextBoxStreamType.PlainText)
        ' Navigate must use the same path expression as the SaveFile call above. If the two
        ' differ, the browser loads a missing file or one left by an earlier click. Saving as
        ' PlainText writes the markup characters as they are rather than as RTF, so the browser
        ' reads the file as HTML.
        Form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_print.htm")
        ' ShowDialog is modal. The handler does not return, and the editor form takes no input,
        ' until Form2 is closed.
        Form2.ShowDialog()

    End Sub 'displays the game in html form for printing

End Class
