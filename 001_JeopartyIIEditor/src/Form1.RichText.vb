Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Module1.RTFrefer is one shared reference that names the box the dialog edits. It must be
    ''' assigned before ShowDialog, because the dialog gets no other argument, and each click
    ''' replaces the previous value. ShowDialog is modal, so focus returns to the same box only
    ''' after the dialog closes.
    ''' </summary>
    Private Sub rtfAs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAs1.Click
        ' The assignment goes through the module name, while later handlers write bare RTFrefer;
        ' VB resolves the bare name to the same Module1 member, so both styles update one shared
        ' reference.
        Module1.RTFrefer = txtAs1
        ' The DialogResult returned here is discarded, so whether the editor closes by OK or by
        ' cancel makes no difference to this handler; it goes on to the focus call either way.
        HTMLDialog.ShowDialog()
        ' Focus is taken through RTFrefer after the dialog returns, not through txtAs1 directly,
        ' so the box that gets focus is whatever RTFrefer holds at that moment. VB is not
        ' case-sensitive, so focus here is the same member as Focus.
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Same pattern for the answer box, txtAa1. Each rtf button must point RTFrefer at the box that
    ''' its own name matches.
    ''' </summary>
    Private Sub rtfAa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAa1.Click
        ' txtAa1 feeds btn4_Click's first italic line under category A, after three non-breaking
        ' spaces, so any markup stored in it renders nested inside that italic element.
        Module1.RTFrefer = txtAa1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' In row two of category A, txtAs2 becomes the text after the point value and the bar. With
    ''' txtApoints2 holding 200 and chkAdd2 unchecked, btn4_Click writes "200&amp;nbsp; | " and then
    ''' this box's text unchanged.
    ''' </summary>
    Private Sub rtfAs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAs2.Click
        Module1.RTFrefer = txtAs2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Clue and answer boxes alternate in this list, s then a for each row number. That matches the
    ''' order btn4_Click emits them: the clue line first, then the italic answer line under it.
    ''' </summary>
    Private Sub rtfAa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAa2.Click
        Module1.RTFrefer = txtAa2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Each handler is tied to its button only by its Handles clause. If a copied handler kept the
    ''' wrong box name, clicking would quietly edit a different field, and nothing would fail at
    ''' compile time.
    ''' </summary>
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

    ''' <summary>
    ''' The row number in the box name is the row's position in the printed category, so txtAs4
    ''' prints as the fourth clue under txtAcat's heading.
    ''' </summary>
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

    ''' <summary>
    ''' txtAs5 is the last clue of category A. After its answer line, btn4_Click emits an extra
    ''' &lt;br&gt; before category B's heading.
    ''' </summary>
    Private Sub rtfAs5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAs5.Click
        Module1.RTFrefer = txtAs5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Ten handlers cover category A, two per row for rows one to five, and each of the other
    ''' lettered categories up to F has the same ten.
    ''' </summary>
    Private Sub rtfAa5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfAa5.Click
        Module1.RTFrefer = txtAa5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Category B buttons follow the same pattern, and so do those for C onward.
    ''' </summary>
    Private Sub rtfBs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBs1.Click
        ' Category B maps rtfBsN to txtBsN and rtfBaN to txtBaN in the same way. The letter picks
        ' the heading box, here txtBcat, under which the printed rows appear.
        Module1.RTFrefer = txtBs1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfBa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfBa1.Click
        Module1.RTFrefer = txtBa1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' This handler itself reads and writes no text. Whatever changes txtBs2 happens while
    ''' ShowDialog runs.
    ''' </summary>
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

    ''' <summary>
    ''' txtBa3 is the third answer of category B. Its printed line follows the clue line of the same
    ''' row and carries no point value of its own.
    ''' </summary>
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

    ''' <summary>
    ''' Category C starts here. All its handlers up to rtfCs5 still write through Module1.RTFrefer,
    ''' and rtfCa5 is the first to switch to the bare name.
    ''' </summary>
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

    ''' <summary>
    ''' Every handler in this run repeats three steps for one box: choose the target, show the
    ''' editor, then give focus back. To add a box, copy one handler and change only the box name,
    ''' keeping the steps in this order.
    ''' </summary>
    Private Sub rtfCa5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfCa5.Click
        ' The target must be set before ShowDialog, since the shared dialog edits whichever box
        ' RTFrefer holds and the call does not return until editing ends. If it were set after the
        ' call, the editor would open on the box clicked previously.
        RTFrefer = txtCa5
        HTMLDialog.ShowDialog()
        ' ShowDialog is modal, so this line runs only after the editor closes. It moves focus to
        ' the box just edited; without it, focus would go back to the button that was clicked.
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' The D handlers address txtDs1 through txtDa5, which btn4_Click prints after category C,
    ''' preceded by one blank line and txtDcat's heading.
    ''' </summary>
    Private Sub rtfDs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDs1.Click
        RTFrefer = txtDs1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfDa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDa1.Click
        RTFrefer = txtDa1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfDs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDs2.Click
        RTFrefer = txtDs2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfDa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDa2.Click
        RTFrefer = txtDa2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfDs3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDs3.Click
        RTFrefer = txtDs3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfDa3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDa3.Click
        RTFrefer = txtDa3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfDs4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDs4.Click
        RTFrefer = txtDs4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfDa4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDa4.Click
        RTFrefer = txtDa4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' txtDs5 and txtDa5 close category D. With chkDdd5 checked, the printed points gain a "*" mark
    ''' directly before the bar, for example "500* | ".
    ''' </summary>
    Private Sub rtfDs5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDs5.Click
        RTFrefer = txtDs5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfDa5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfDa5.Click
        RTFrefer = txtDa5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Category E follows the same pairing, and its boxes print fifth on the page, between
    ''' categories D and F.
    ''' </summary>
    Private Sub rtfEs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEs1.Click
        RTFrefer = txtEs1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfEa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEa1.Click
        RTFrefer = txtEa1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfEs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEs2.Click
        RTFrefer = txtEs2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfEa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEa2.Click
        RTFrefer = txtEa2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfEs3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEs3.Click
        RTFrefer = txtEs3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Reopening the editor for the same box, such as txtEa3 twice in a row, just assigns the same
    ''' reference again and repeats the modal show.
    ''' </summary>
    Private Sub rtfEa3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEa3.Click
        RTFrefer = txtEa3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfEs4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEs4.Click
        RTFrefer = txtEs4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfEa4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEa4.Click
        RTFrefer = txtEa4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfEs5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEs5.Click
        RTFrefer = txtEs5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' txtEa5 is the last answer of category E, printed in italics just before the blank line that
    ''' separates it from category F.
    ''' </summary>
    Private Sub rtfEa5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfEa5.Click
        RTFrefer = txtEa5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Category F is the last numbered category, and the last one btn4_Click prints before the
    ''' final prompt section.
    ''' </summary>
    Private Sub rtfFs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFs1.Click
        RTFrefer = txtFs1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfFa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFa1.Click
        RTFrefer = txtFa1
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfFs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFs2.Click
        RTFrefer = txtFs2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfFa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFa2.Click
        RTFrefer = txtFa2
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' Every handler shows the same HTMLDialog and waits, so only one editing session can be open
    ''' at a time. No other rtf button on this form can be clicked until the first dialog closes.
    ''' </summary>
    Private Sub rtfFs3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFs3.Click
        RTFrefer = txtFs3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfFa3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFa3.Click
        RTFrefer = txtFa3
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfFs4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFs4.Click
        RTFrefer = txtFs4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfFa4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFa4.Click
        RTFrefer = txtFa4
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfFs5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFs5.Click
        RTFrefer = txtFs5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' txtFa5 is the final numbered answer. After it, btn4_Click emits the final prompt, whose clue
    ''' and answer boxes are the targets of the two handlers below.
    ''' </summary>
    Private Sub rtfFa5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfFa5.Click
        RTFrefer = txtFa5
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' The Gs and Ga boxes follow the same assign, show, focus order as the numbered boxes.
    ''' </summary>
    Private Sub rtfGs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfGs.Click
        ' txtGs has no row number because the final prompt has a single clue. btn4_Click prints it
        ' directly below the heading built from txtGcat.
        RTFrefer = txtGs
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    Private Sub rtfGa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfGa.Click
        ' txtGa becomes the italic, indented answer at the end of the board, which is the last
        ' field text before the centered footer.
        RTFrefer = txtGa
        HTMLDialog.ShowDialog()
        RTFrefer.focus()
    End Sub

    ''' <summary>
    ''' The picture and the link open the same about dialog modally, so the board cannot be edited
    ''' while it is shown.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The DialogResult is not used, so closing the about dialog by any means simply returns
        ' here and ends the handler.
        Dialog2.ShowDialog()
    End Sub

    ''' <summary>
    ''' This does the same thing as the picture click. Change both handlers together so the two ways
    ''' of opening the dialog stay alike.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' LinkClicked fires only for a click on the link area, unlike the picture's Click.
        ' LinkVisited is not set here, so the link keeps its unvisited colour after use.
        Dialog2.ShowDialog()
    End Sub
End Class
