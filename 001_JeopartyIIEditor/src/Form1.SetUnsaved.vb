Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Set Unsaved "

    ''' <summary>
    ''' All handlers in this region set one state: btn2 enabled, btn1, btn3 and btn4 disabled. Any
    ''' edit therefore disables btn4 until the next save that writes a file.
    ''' </summary>
    Private Sub txtAcat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAcat.TextChanged
        ' txtAcat's text becomes the third line of the saved file, right after the header and
        ' title lines. Each change puts the form in the edited state. No handler in this region
        ' sets btn3.Enabled back to True, and btn3's Click handler is the one that builds and
        ' writes the file, so after an edit that handler can run only once btn3 is enabled again.
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtApoints1 is the first field of the ninth line of the saved file, before the "| "
    ''' separator. Its text is copied verbatim with no numeric check, so "abc" is saved as "abc|
    ''' ..." and an empty box makes that line begin with "| ".
    ''' </summary>
    Private Sub txtApoints1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtApoints1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' btnClear_Click puts "400" in this box. If the box already holds "400", the assignment leaves
    ''' Text unchanged and this handler is not raised. If it held "450", the handler runs in the
    ''' middle of the clear, and the button block at the end of btnClear_Click then sets the final
    ''' state.
    ''' </summary>
    Private Sub txtApoints2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtApoints2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Feeds the eleventh line of the saved file. The four assignments touch independent
    ''' properties, so their order inside the handler has no effect. What decides the final state is
    ''' the order relative to other code that sets the same buttons, such as the closing block of
    ''' btnClear_Click.
    ''' </summary>
    Private Sub txtApoints3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtApoints3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Feeds the twelfth line. Every field that SAVEPROCEDURE reads, from txtTitle through txtGa,
    ''' has a handler in this region that sets this same state, so no saved value can change without
    ''' the buttons reacting.
    ''' </summary>
    Private Sub txtApoints4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtApoints4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtApoints5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtApoints5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtBcat is the fourth line of the saved file. The six category names fill the third to
    ''' eighth lines in order A to F, before any clue line is written.
    ''' </summary>
    Private Sub txtBcat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBcat.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtBpoints1 is category 2, clue 1, so it lands on 8 + 5 + 1, the fourteenth line.
    ''' </summary>
    Private Sub txtBpoints1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBpoints1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' TextChanged fires once for each change the user makes, so typing "400" into an empty box
    ''' runs this handler three times. The outcome is the same each time, because the values set
    ''' here do not depend on the text.
    ''' </summary>
    Private Sub txtBpoints2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBpoints2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Feeds the sixteenth line. Disabling a button that is already disabled, or enabling one that
    ''' is already enabled, leaves it as it was, so repeated runs of this handler end in the same
    ''' state as a single run.
    ''' </summary>
    Private Sub txtBpoints3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBpoints3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtBpoints4 feeds the seventeenth line of the file. The handler ignores sender and e, so it
    ''' makes no difference whether the change came from typing or from an assignment in code.
    ''' </summary>
    Private Sub txtBpoints4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBpoints4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Feeds the eighteenth line, the last clue line of the second category.
    ''' </summary>
    Private Sub txtBpoints5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBpoints5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtCcat becomes the fifth line of the file. btnClear_Click empties it, and if it was already
    ''' empty, that assignment raises no TextChanged for it.
    ''' </summary>
    Private Sub txtCcat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCcat.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtCpoints1 is category 3, clue 1, so 8 + 10 + 1 gives the nineteenth line.
    ''' </summary>
    Private Sub txtCpoints1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCpoints1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtCpoints2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCpoints2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtCpoints3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCpoints3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtCpoints4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCpoints4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtCpoints5 feeds the twenty-third line, the last clue of the third category.
    ''' </summary>
    Private Sub txtCpoints5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCpoints5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtDcat is the sixth line of the saved file.
    ''' </summary>
    Private Sub txtDcat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDcat.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Category 4, clue 1 gives 8 + 15 + 1, the twenty-fourth line.
    ''' </summary>
    Private Sub txtDpoints1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDpoints1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtDpoints2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDpoints2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtDpoints3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDpoints3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtDpoints4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDpoints4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtDpoints5 feeds the twenty-eighth line, the last clue of the fourth category.
    ''' </summary>
    Private Sub txtDpoints5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDpoints5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtEcat is the seventh line of the saved file.
    ''' </summary>
    Private Sub txtEcat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEcat.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Category 5, clue 1 gives 8 + 20 + 1, the twenty-ninth line. txtEpoints2 follows it on the
    ''' thirtieth.
    ''' </summary>
    Private Sub txtEpoints1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEpoints1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Every edit handler in this form repeats the same four assignments, which leave btn2 as the
    ''' only enabled button of the four. The rule is copied into each handler rather than shared, so
    ''' changing which buttons an edit enables means changing every handler alike.
    ''' </summary>
    Private Sub txtEpoints2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEpoints2.TextChanged
        ' TextChanged fires when Text is set from code as well as when the user types. Any code
        ' that fills these boxes therefore leaves the buttons in this state unless it sets them
        ' again after all the boxes are filled.
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtEpoints3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEpoints3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtEpoints4 feeds the thirty-second line.
    ''' </summary>
    Private Sub txtEpoints4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEpoints4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtEpoints5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEpoints5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtFcat is the eighth line of the saved file, the last of the six category names.
    ''' </summary>
    Private Sub txtFcat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFcat.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Category 6, clue 1 gives 8 + 25 + 1, the thirty-fourth line.
    ''' </summary>
    Private Sub txtFpoints1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFpoints1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtFpoints2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFpoints2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtFpoints3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFpoints3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub txtFpoints4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFpoints4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtFpoints5 is the last points box. It feeds the thirty-eighth line, the last clue line
    ''' before the final prompt on the thirty-ninth.
    ''' </summary>
    Private Sub txtFpoints5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFpoints5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires only when Checked actually changes value, whether the user or code
    ''' changes it. Assigning a checkbox its current value raises nothing. Assigning it a different
    ''' value from code trips this handler just like a click does.
    ''' </summary>
    Private Sub chkAdd1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAdd1.CheckedChanged
        ' chkAdd1 decides whether "DD " is written on the ninth line, right after "| ".
        ' btnClear_Click sets every flag to False. A flag that was checked therefore runs this
        ' handler during the clear, while one already unchecked does not.
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' A change to this flag affects only the tenth line of the file. With points 400, clue "X" and
    ''' answer "Y", checking it turns "400| X|| Y" into "400| DD X|| Y".
    ''' </summary>
    Private Sub chkAdd2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAdd2.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkAdd3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAdd3.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkAdd4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAdd4.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkAdd5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAdd5.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' This flag marks the fourteenth line. Its state is read only when the file is built, so
    ''' checking and then unchecking it leaves the saved output unchanged. The buttons still stay in
    ''' the edited state, because both changes ran this handler.
    ''' </summary>
    Private Sub chkBdd1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBdd1.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkBdd2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBdd2.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' chkBdd3 marks the sixteenth line. Nothing in these handlers limits how many flags may be
    ''' checked at once, and each checked box adds its own marker to its own line.
    ''' </summary>
    Private Sub chkBdd3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBdd3.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkBdd4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBdd4.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkBdd5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBdd5.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' chkCdd1 marks the nineteenth line. The checkbox handlers only set the buttons and do no
    ''' scrollbar work.
    ''' </summary>
    Private Sub chkCdd1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCdd1.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkCdd2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCdd2.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkCdd3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCdd3.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkCdd4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCdd4.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' This flag marks the twenty-third line, the last clue of the third category.
    ''' </summary>
    Private Sub chkCdd5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCdd5.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' chkDdd1 marks the twenty-fourth line.
    ''' </summary>
    Private Sub chkDdd1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDdd1.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkDdd2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDdd2.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkDdd3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDdd3.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkDdd4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDdd4.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkDdd5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDdd5.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' chkEdd1 marks the twenty-ninth line.
    ''' </summary>
    Private Sub chkEdd1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdd1.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkEdd2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdd2.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkEdd3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdd3.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' chkEdd4 marks the thirty-second line.
    ''' </summary>
    Private Sub chkEdd4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdd4.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkEdd5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdd5.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' chkFdd1 marks the thirty-fourth line.
    ''' </summary>
    Private Sub chkFdd1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFdd1.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkFdd2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFdd2.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkFdd3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFdd3.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    Private Sub chkFdd4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFdd4.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' chkFdd5 is the last flag and marks the thirty-eighth line. The final prompt line has no
    ''' flag, so there is no CheckedChanged handler for it.
    ''' </summary>
    Private Sub chkFdd5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFdd5.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows a vertical scroll bar once the box holds more than two lines and removes it otherwise.
    ''' Because obj is typed Object, Lines and ScrollBars are bound at run time. This compiles only
    ''' with Option Strict Off. Passing a control that lacks either member fails when the call runs,
    ''' not at compile time.
    ''' </summary>
    Private Sub CheckScrollbarsS(ByRef obj As Object)
        ' Lines splits the text only at line breaks. A long entry that merely word-wraps counts as
        ' one line and gets no bar. Empty text gives an empty array of length 0. For example, "a",
        ' "b" and "c" separated by two line breaks give 3 lines, which is more than 2, so the bar
        ' appears. Deleting back to two lines gives 2, and the bar is removed again.
        If obj.Lines.GetLength(0) > 2 Then
            ' ScrollBars has a visible effect only on a multiline TextBox.
            obj.ScrollBars = ScrollBars.Vertical
        Else
            ' This branch runs on every change, not only when text is added, so shrinking the text
            ' also clears the bar.
            obj.ScrollBars = ScrollBars.None
        End If
    End Sub

    ''' <summary>
    ''' Same check as CheckScrollbarsS with a lower limit: the bar appears once the box holds more
    ''' than one line. The txtAs to txtFs boxes call the S version and the txtAa to txtFa boxes call
    ''' this one, so the two limits can be changed independently.
    ''' </summary>
    Private Sub CheckScrollbarsA(ByRef obj As Object)
        ' For example, one line of text, however long, gives length 1 and no bar. Text with a
        ' single line break between two words gives 2, and the bar appears.
        If obj.Lines.GetLength(0) > 1 Then
            ' Neither check ever turns on a horizontal bar. Only the vertical bar is switched on.
            obj.ScrollBars = ScrollBars.Vertical
        Else
            ' None is assigned on every change that leaves one line or fewer, even when the bar is
            ' already off.
            obj.ScrollBars = ScrollBars.None
        End If
    End Sub

    ''' <summary>
    ''' From here the handlers also adjust the box's scroll bar after setting the button states. The
    ''' boxes from txtAs1 to txtFs5 all use the two-line limit.
    ''' </summary>
    Private Sub txtAs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAs1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' The box is named explicitly instead of using sender. When a handler is copied for a new
        ' box, this argument must be changed too, or the copied handler will adjust another box's
        ' scroll bar.
        CheckScrollbarsS(txtAs1)
    End Sub

    ''' <summary>
    ''' txtAs2 holds the clue for the tenth line. The clue is written verbatim between "| " (or "DD
    ''' ") and "|| ".
    ''' </summary>
    Private Sub txtAs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAs2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' CheckScrollbarsS decides from Lines alone, so it gives the same result whether the text
        ' arrived by typing or was assigned in code.
        CheckScrollbarsS(txtAs2)
    End Sub

    Private Sub txtAs3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAs3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' Typing "one", a line break and "two" gives 2 lines and no bar. One more line break at
        ' the end leaves an empty last line, which Lines also counts, so the count becomes 3 and
        ' the bar appears.
        CheckScrollbarsS(txtAs3)
    End Sub

    Private Sub txtAs4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAs4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtAs4)
    End Sub

    Private Sub txtAs5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAs5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtAs5)
    End Sub

    ''' <summary>
    ''' txtBs1 is the clue box for the fourteenth line. When btnClear_Click empties it, Lines drops
    ''' to length 0 and the Else branch of CheckScrollbarsS removes the bar.
    ''' </summary>
    Private Sub txtBs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBs1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtBs1)
    End Sub

    Private Sub txtBs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBs2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtBs2)
    End Sub

    Private Sub txtBs3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBs3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtBs3)
    End Sub

    Private Sub txtBs4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBs4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtBs4)
    End Sub

    Private Sub txtBs5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBs5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtBs5)
    End Sub

    ''' <summary>
    ''' txtCs1 is the clue box for the nineteenth line, the first clue of the third category.
    ''' </summary>
    Private Sub txtCs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCs1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtCs1)
    End Sub

    Private Sub txtCs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCs2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtCs2)
    End Sub

    Private Sub txtCs3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCs3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtCs3)
    End Sub

    Private Sub txtCs4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCs4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtCs4)
    End Sub

    Private Sub txtCs5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCs5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtCs5)
    End Sub

    ''' <summary>
    ''' txtDs1 is the clue box for the twenty-fourth line.
    ''' </summary>
    Private Sub txtDs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDs1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtDs1)
    End Sub

    Private Sub txtDs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDs2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtDs2)
    End Sub

    Private Sub txtDs3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDs3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtDs3)
    End Sub

    Private Sub txtDs4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDs4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtDs4)
    End Sub

    Private Sub txtDs5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDs5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtDs5)
    End Sub

    ''' <summary>
    ''' txtEs1 is the clue box for the twenty-ninth line.
    ''' </summary>
    Private Sub txtEs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEs1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtEs1)
    End Sub

    Private Sub txtEs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEs2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtEs2)
    End Sub

    Private Sub txtEs3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEs3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtEs3)
    End Sub

    Private Sub txtEs4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEs4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtEs4)
    End Sub

    Private Sub txtEs5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEs5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtEs5)
    End Sub

    ''' <summary>
    ''' txtFs1 is the clue box for the thirty-fourth line.
    ''' </summary>
    Private Sub txtFs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFs1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtFs1)
    End Sub

    Private Sub txtFs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFs2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtFs2)
    End Sub

    Private Sub txtFs3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFs3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtFs3)
    End Sub

    Private Sub txtFs4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFs4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtFs4)
    End Sub

    ''' <summary>
    ''' txtFs5 is the last category clue box and feeds the thirty-eighth line. txtGs, the clue box
    ''' of the final prompt, uses the same two-line check.
    ''' </summary>
    Private Sub txtFs5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFs5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsS(txtFs5)
    End Sub

    ''' <summary>
    ''' The boxes from txtAa1 onward use the one-line limit of CheckScrollbarsA instead of the
    ''' two-line limit.
    ''' </summary>
    Private Sub txtAa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAa1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' As with the other handlers, the box is named explicitly rather than taken from sender,
        ' so this argument must match the control in the Handles clause.
        CheckScrollbarsA(txtAa1)
    End Sub

    ''' <summary>
    ''' txtAa2 is the answer field of the tenth line. It is written after "|| ", and the line feed
    ''' that ends the line follows it.
    ''' </summary>
    Private Sub txtAa2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAa2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' With the one-line limit, any line break in the answer brings up the bar, whereas a clue
        ' box needs two.
        CheckScrollbarsA(txtAa2)
    End Sub

    Private Sub txtAa3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAa3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtAa3)
    End Sub

    Private Sub txtAa4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAa4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtAa4)
    End Sub

    Private Sub txtAa5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAa5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtAa5)
    End Sub

    ''' <summary>
    ''' txtBa1 is the answer on the fourteenth line.
    ''' </summary>
    Private Sub txtBa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBa1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtBa1)
    End Sub

    Private Sub txtBa2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBa2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtBa2)
    End Sub

    Private Sub txtBa3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBa3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtBa3)
    End Sub

    Private Sub txtBa4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBa4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtBa4)
    End Sub

    Private Sub txtBa5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBa5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtBa5)
    End Sub

    ''' <summary>
    ''' txtCa1 is the answer on the nineteenth line.
    ''' </summary>
    Private Sub txtCa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCa1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtCa1)
    End Sub

    Private Sub txtCa2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCa2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtCa2)
    End Sub

    Private Sub txtCa3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCa3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtCa3)
    End Sub

    Private Sub txtCa4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCa4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtCa4)
    End Sub

    Private Sub txtCa5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCa5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtCa5)
    End Sub

    ''' <summary>
    ''' txtDa1 is the answer on the twenty-fourth line.
    ''' </summary>
    Private Sub txtDa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDa1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtDa1)
    End Sub

    Private Sub txtDa2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDa2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtDa2)
    End Sub

    Private Sub txtDa3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDa3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtDa3)
    End Sub

    Private Sub txtDa4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDa4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtDa4)
    End Sub

    Private Sub txtDa5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDa5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtDa5)
    End Sub

    ''' <summary>
    ''' txtEa1 is the answer on the twenty-ninth line.
    ''' </summary>
    Private Sub txtEa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEa1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtEa1)
    End Sub

    Private Sub txtEa2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEa2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtEa2)
    End Sub

    Private Sub txtEa3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEa3.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtEa3)
    End Sub

    Private Sub txtEa4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEa4.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtEa4)
    End Sub

    Private Sub txtEa5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEa5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtEa5)
    End Sub

    ''' <summary>
    ''' txtFa1 is the answer on the thirty-fourth line.
    ''' </summary>
    Private Sub txtFa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFa1.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtFa1)
    End Sub

    Private Sub txtFa2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFa2.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtFa2)
    End Sub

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

    ''' <summary>
    ''' txtFa5 is the answer on the thirty-eighth line, the last of the category answer boxes.
    ''' </summary>
    Private Sub txtFa5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFa5.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        CheckScrollbarsA(txtFa5)
    End Sub

    ''' <summary>
    ''' The title drives both the window caption and the page heading built in btn4_Click.
    ''' </summary>
    Private Sub txtTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTitle.TextChanged
        ' The title feeds three places: the caption set below, the second line of the saved file,
        ' and the file name suggested in the save dialog, where "Quiz" becomes "Quiz.jp2".
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' For the title "Quiz Night" the caption becomes "Quiz Night - Jeoparty II Editor". The
        ' check below catches only an exactly empty title, so a title of one space gives "  -
        ' Jeoparty II Editor". When btnClear_Click empties a non-empty title, this handler runs
        ' and restores the bare caption.
        Me.Text = txtTitle.Text & " - Jeoparty II Editor"
        ' An empty title gives the bare caption instead of one that begins with " - ".
        If txtTitle.Text = "" Then Me.Text = "Jeoparty II Editor"
    End Sub

    ''' <summary>
    ''' Unlike txtGs and txtGa, the final category box runs no scrollbar check.
    ''' </summary>
    Private Sub txtGcat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGcat.TextChanged
        ' txtGcat fills the points slot of the thirty-ninth and last line. With "Geography", clue
        ' "X" and answer "Y", that line reads "Geography| X|| Y".
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
    End Sub

    ''' <summary>
    ''' txtGs is the clue field of the last line, which never carries a "DD " marker, whatever the
    ''' flags hold.
    ''' </summary>
    Private Sub txtGs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGs.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' Uses the S variant, unlike the answer boxes, which use CheckScrollbarsA.
        CheckScrollbarsS(txtGs)
    End Sub

    ''' <summary>
    ''' txtGa is the answer field of the last line. Its text is followed by the final line feed of
    ''' the saved file.
    ''' </summary>
    Private Sub txtGa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGa.TextChanged
        btn1.Enabled = False
        btn2.Enabled = True
        btn3.Enabled = False
        btn4.Enabled = False
        ' The final answer box uses the same A check as the category answer boxes.
        CheckScrollbarsA(txtGa)
    End Sub

#End Region

End Class
