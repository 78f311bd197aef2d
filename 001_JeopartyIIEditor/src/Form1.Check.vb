Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the whole board on each click. It first returns fields to their unmarked state and
    ''' strips leading spaces from the prompts. After that, each rule can only add marks: a failing
    ''' field turns Salmon, its tab caption gains an asterisk, and invalidentry becomes True. The
    ''' outcome decides between enabling btn3 and btn4 and showing the error dialog, from which an
    ''' incomplete board can still be saved.
    ''' </summary>
    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click

        ' The six category tabs and the final prompt tab get their plain captions back. A caption
        ' with an asterisk marks a tab holding a fault. The padding here matches the marked form,
        ' so the two captions differ only by the asterisk.
        TabPage1.Text = "  Category 1  "
        ' A caption written here stays only if no later check in the same click writes its marked
        ' form. A tab therefore shows the asterisk after this click only when a field on it fails
        ' now, whatever an earlier click found.
        TabPage2.Text = "  Category 2  "
        TabPage3.Text = "  Category 3  "
        TabPage4.Text = "  Category 4  "
        TabPage5.Text = "  Category 5  "
        TabPage6.Text = "  Category 6  "
        ' The final-round tab has its own caption text. Its marked form "  Final Prompt*  " is
        ' written only by checks on txtGcat, txtGs and txtGa, so a fault in a category field never
        ' puts an asterisk on this tab.
        TabPage7.Text = "  Final Prompt  "

        ' White is the unmarked colour. Every check below only ever sets Salmon, so without this
        ' reset a field corrected since the previous click would stay marked. This reset covers
        ' the title, the six category names, the points, prompt and answer boxes of categories
        ' 1 to 6, and the final category, prompt and answer boxes.
        txtTitle.BackColor = System.Drawing.Color.White
        ' Category-name boxes can be marked by two rules below. The row rule marks a name that is
        ' empty while a prompt of its category has text, and the angle-bracket rule marks a name
        ' holding "<" or ">". Resetting them here means a name marked for either reason on an
        ' earlier click goes back to white once both causes are gone.
        txtAcat.BackColor = System.Drawing.Color.White
        txtBcat.BackColor = System.Drawing.Color.White
        txtCcat.BackColor = System.Drawing.Color.White
        txtDcat.BackColor = System.Drawing.Color.White
        txtEcat.BackColor = System.Drawing.Color.White
        txtFcat.BackColor = System.Drawing.Color.White
        ' Points boxes can be marked only inside a row block, by the empty test or by the failed
        ' conversion. If a row's prompt has been emptied since the last click, its points box is
        ' never tested again, and this reset is the only thing that clears its old colour.
        txtApoints1.BackColor = System.Drawing.Color.White
        txtApoints2.BackColor = System.Drawing.Color.White
        txtApoints3.BackColor = System.Drawing.Color.White
        txtApoints4.BackColor = System.Drawing.Color.White
        txtApoints5.BackColor = System.Drawing.Color.White
        txtBpoints1.BackColor = System.Drawing.Color.White
        txtBpoints2.BackColor = System.Drawing.Color.White
        txtBpoints3.BackColor = System.Drawing.Color.White
        txtBpoints4.BackColor = System.Drawing.Color.White
        txtBpoints5.BackColor = System.Drawing.Color.White
        txtCpoints1.BackColor = System.Drawing.Color.White
        txtCpoints2.BackColor = System.Drawing.Color.White
        txtCpoints3.BackColor = System.Drawing.Color.White
        txtCpoints4.BackColor = System.Drawing.Color.White
        txtCpoints5.BackColor = System.Drawing.Color.White
        txtDpoints1.BackColor = System.Drawing.Color.White
        txtDpoints2.BackColor = System.Drawing.Color.White
        txtDpoints3.BackColor = System.Drawing.Color.White
        txtDpoints4.BackColor = System.Drawing.Color.White
        txtDpoints5.BackColor = System.Drawing.Color.White
        txtEpoints1.BackColor = System.Drawing.Color.White
        txtEpoints2.BackColor = System.Drawing.Color.White
        txtEpoints3.BackColor = System.Drawing.Color.White
        txtEpoints4.BackColor = System.Drawing.Color.White
        txtEpoints5.BackColor = System.Drawing.Color.White
        txtFpoints1.BackColor = System.Drawing.Color.White
        txtFpoints2.BackColor = System.Drawing.Color.White
        txtFpoints3.BackColor = System.Drawing.Color.White
        txtFpoints4.BackColor = System.Drawing.Color.White
        txtFpoints5.BackColor = System.Drawing.Color.White
        ' A prompt box can be marked by up to three rules in one click: the category-name rule,
        ' the row rule of any other filled prompt in its category, and the content rule. All three
        ' set the same colour, so the box shows a single mark however many of them fail.
        txtAs1.BackColor = System.Drawing.Color.White
        txtAs2.BackColor = System.Drawing.Color.White
        txtAs3.BackColor = System.Drawing.Color.White
        txtAs4.BackColor = System.Drawing.Color.White
        txtAs5.BackColor = System.Drawing.Color.White
        txtBs1.BackColor = System.Drawing.Color.White
        txtBs2.BackColor = System.Drawing.Color.White
        txtBs3.BackColor = System.Drawing.Color.White
        txtBs4.BackColor = System.Drawing.Color.White
        txtBs5.BackColor = System.Drawing.Color.White
        txtCs1.BackColor = System.Drawing.Color.White
        txtCs2.BackColor = System.Drawing.Color.White
        txtCs3.BackColor = System.Drawing.Color.White
        txtCs4.BackColor = System.Drawing.Color.White
        txtCs5.BackColor = System.Drawing.Color.White
        txtDs1.BackColor = System.Drawing.Color.White
        txtDs2.BackColor = System.Drawing.Color.White
        txtDs3.BackColor = System.Drawing.Color.White
        txtDs4.BackColor = System.Drawing.Color.White
        txtDs5.BackColor = System.Drawing.Color.White
        txtEs1.BackColor = System.Drawing.Color.White
        txtEs2.BackColor = System.Drawing.Color.White
        txtEs3.BackColor = System.Drawing.Color.White
        txtEs4.BackColor = System.Drawing.Color.White
        txtEs5.BackColor = System.Drawing.Color.White
        txtFs1.BackColor = System.Drawing.Color.White
        txtFs2.BackColor = System.Drawing.Color.White
        txtFs3.BackColor = System.Drawing.Color.White
        txtFs4.BackColor = System.Drawing.Color.White
        txtFs5.BackColor = System.Drawing.Color.White
        ' Answer boxes can be marked only by the category-name rule, when the name is filled and
        ' the answer is empty, and by the content rule. An answer in a category without a name can
        ' therefore be marked only for its content.
        txtAa1.BackColor = System.Drawing.Color.White
        txtAa2.BackColor = System.Drawing.Color.White
        txtAa3.BackColor = System.Drawing.Color.White
        txtAa4.BackColor = System.Drawing.Color.White
        txtAa5.BackColor = System.Drawing.Color.White
        txtBa1.BackColor = System.Drawing.Color.White
        txtBa2.BackColor = System.Drawing.Color.White
        txtBa3.BackColor = System.Drawing.Color.White
        txtBa4.BackColor = System.Drawing.Color.White
        txtBa5.BackColor = System.Drawing.Color.White
        txtCa1.BackColor = System.Drawing.Color.White
        txtCa2.BackColor = System.Drawing.Color.White
        txtCa3.BackColor = System.Drawing.Color.White
        txtCa4.BackColor = System.Drawing.Color.White
        txtCa5.BackColor = System.Drawing.Color.White
        txtDa1.BackColor = System.Drawing.Color.White
        txtDa2.BackColor = System.Drawing.Color.White
        txtDa3.BackColor = System.Drawing.Color.White
        txtDa4.BackColor = System.Drawing.Color.White
        txtDa5.BackColor = System.Drawing.Color.White
        txtEa1.BackColor = System.Drawing.Color.White
        txtEa2.BackColor = System.Drawing.Color.White
        txtEa3.BackColor = System.Drawing.Color.White
        txtEa4.BackColor = System.Drawing.Color.White
        txtEa5.BackColor = System.Drawing.Color.White
        txtFa1.BackColor = System.Drawing.Color.White
        txtFa2.BackColor = System.Drawing.Color.White
        txtFa3.BackColor = System.Drawing.Color.White
        txtFa4.BackColor = System.Drawing.Color.White
        txtFa5.BackColor = System.Drawing.Color.White
        ' The three final-round boxes are reset together with the rest because their mutual
        ' checks, the content rule and the angle-bracket rule also only ever set Salmon.
        txtGcat.BackColor = System.Drawing.Color.White
        txtGs.BackColor = System.Drawing.Color.White
        txtGa.BackColor = System.Drawing.Color.White

        ' Leading spaces are stripped from the thirty prompt boxes before any emptiness test, so a
        ' prompt of only spaces becomes "" and counts as missing. The stripped text is written
        ' back to the box, so the user sees it. Category names, answers and points are compared as
        ' typed. Trailing spaces, and leading characters other than a plain space, are kept.
        Do While txtAs1.Text.StartsWith(" ")
            ' Mid is 1-based and returns everything from the second character on, so each pass
            ' drops exactly one character. For example, "  Paris" takes two passes to become
            ' "Paris", and " " becomes "". The loop always ends because every pass makes the text
            ' shorter.
            txtAs1.Text = Mid(txtAs1.Text, 2)
        Loop
        ' The same stripping loop runs for each remaining prompt box. Each pass assigns Text, so a
        ' box with three leading spaces is written three times, and StartsWith is tested again on
        ' the new text after each write.
        Do While txtAs2.Text.StartsWith(" ")
            ' Mid with a start of 2 on a one-character text returns "", and "" does not start with
            ' a space, so the loop stops there. Mid gets no empty text here, because the loop body
            ' runs only while the text has at least one character.
            txtAs2.Text = Mid(txtAs2.Text, 2)
        Loop
        Do While txtAs3.Text.StartsWith(" ")
            txtAs3.Text = Mid(txtAs3.Text, 2)
        Loop
        Do While txtAs4.Text.StartsWith(" ")
            txtAs4.Text = Mid(txtAs4.Text, 2)
        Loop
        Do While txtAs5.Text.StartsWith(" ")
            txtAs5.Text = Mid(txtAs5.Text, 2)
        Loop
        ' All thirty prompts are stripped before any rule reads them. The row rules compare the
        ' other prompts of a category to "", so they see the stripped text and not the typed text.
        Do While txtBs1.Text.StartsWith(" ")
            txtBs1.Text = Mid(txtBs1.Text, 2)
        Loop
        Do While txtBs2.Text.StartsWith(" ")
            txtBs2.Text = Mid(txtBs2.Text, 2)
        Loop
        Do While txtBs3.Text.StartsWith(" ")
            txtBs3.Text = Mid(txtBs3.Text, 2)
        Loop
        Do While txtBs4.Text.StartsWith(" ")
            txtBs4.Text = Mid(txtBs4.Text, 2)
        Loop
        Do While txtBs5.Text.StartsWith(" ")
            txtBs5.Text = Mid(txtBs5.Text, 2)
        Loop
        ' Example for category 3: a prompt typed as "   " in txtCs1 loses one space on each of
        ' three passes and is written back as "". From then on the category-name rule and every
        ' row rule of category 3 treat row 1 as empty.
        Do While txtCs1.Text.StartsWith(" ")
            txtCs1.Text = Mid(txtCs1.Text, 2)
        Loop
        Do While txtCs2.Text.StartsWith(" ")
            txtCs2.Text = Mid(txtCs2.Text, 2)
        Loop
        Do While txtCs3.Text.StartsWith(" ")
            txtCs3.Text = Mid(txtCs3.Text, 2)
        Loop
        Do While txtCs4.Text.StartsWith(" ")
            txtCs4.Text = Mid(txtCs4.Text, 2)
        Loop
        Do While txtCs5.Text.StartsWith(" ")
            txtCs5.Text = Mid(txtCs5.Text, 2)
        Loop
        ' Because the stripped text is written back before any check, the box the user sees after
        ' the click holds the same text the checks used, even when the click ends without saving.
        Do While txtDs1.Text.StartsWith(" ")
            txtDs1.Text = Mid(txtDs1.Text, 2)
        Loop
        Do While txtDs2.Text.StartsWith(" ")
            txtDs2.Text = Mid(txtDs2.Text, 2)
        Loop
        Do While txtDs3.Text.StartsWith(" ")
            txtDs3.Text = Mid(txtDs3.Text, 2)
        Loop
        Do While txtDs4.Text.StartsWith(" ")
            txtDs4.Text = Mid(txtDs4.Text, 2)
        Loop
        Do While txtDs5.Text.StartsWith(" ")
            txtDs5.Text = Mid(txtDs5.Text, 2)
        Loop
        ' Stripping touches only prompt boxes, so the points boxes of category 5 reach the
        ' conversion below with their text as typed.
        Do While txtEs1.Text.StartsWith(" ")
            txtEs1.Text = Mid(txtEs1.Text, 2)
        Loop
        Do While txtEs2.Text.StartsWith(" ")
            txtEs2.Text = Mid(txtEs2.Text, 2)
        Loop
        Do While txtEs3.Text.StartsWith(" ")
            txtEs3.Text = Mid(txtEs3.Text, 2)
        Loop
        Do While txtEs4.Text.StartsWith(" ")
            txtEs4.Text = Mid(txtEs4.Text, 2)
        Loop
        Do While txtEs5.Text.StartsWith(" ")
            txtEs5.Text = Mid(txtEs5.Text, 2)
        Loop
        ' Category 6 prompts are the last ones stripped. The order matters: if a prompt of spaces
        ' were stripped after the tests, it would pass as filled on this click and fail only on
        ' the next.
        Do While txtFs1.Text.StartsWith(" ")
            txtFs1.Text = Mid(txtFs1.Text, 2)
        Loop
        Do While txtFs2.Text.StartsWith(" ")
            txtFs2.Text = Mid(txtFs2.Text, 2)
        Loop
        Do While txtFs3.Text.StartsWith(" ")
            txtFs3.Text = Mid(txtFs3.Text, 2)
        Loop
        Do While txtFs4.Text.StartsWith(" ")
            txtFs4.Text = Mid(txtFs4.Text, 2)
        Loop
        Do While txtFs5.Text.StartsWith(" ")
            ' The final-round prompt txtGs is not in this sequence, so its text reaches the
            ' final-round rule and the content rule exactly as typed.
            txtFs5.Text = Mid(txtFs5.Text, 2)
        Loop

        ' Receives converted points values only so the conversion runs; its value is never used.
        Dim points As Integer
        ' Starts False and is only ever set to True below, so one failing check is enough to block
        ' the normal path, however many later checks pass.
        Dim invalidentry As Boolean = False

        ' The title is required in every case, even when all categories and the final round are
        ' empty.
        If txtTitle.Text = "" Then
            ' A title fault changes only the box colour and the flag. No tab caption is touched,
            ' while every category and final-round fault also rewrites a tab caption. The test
            ' reads the text as typed, so a title of one space passes.
            txtTitle.BackColor = Color.Salmon
            ' Setting the flag here, before any category check, is enough by itself to send this
            ' click down the error-dialog path.
            invalidentry = True
        End If

        ' Category rule: a category with a name needs all five prompts and all five answers. A
        ' category whose name and prompts are all empty passes every check, and that is how an
        ' unused category is allowed. Answers or points typed into such a category raise nothing.
        If txtAcat.Text <> "" Then
            ' On a single-line If, every colon-separated statement after Then belongs to the
            ' condition. Moving the caption or flag assignments onto their own lines outside a
            ' block If would make them run every time. Setting the flagged caption again for each
            ' fault in the same category does no harm, because the caption stays the same.
            If txtAs1.Text = "" Then txtAs1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            ' Each test stands alone and none stops the others, so every empty prompt of the
            ' category is marked on the same click instead of only the first.
            If txtAs2.Text = "" Then txtAs2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs3.Text = "" Then txtAs3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs4.Text = "" Then txtAs4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            ' Example: with txtAcat = "History", prompts 1 to 4 filled and txtAs5 empty, only this
            ' test among the five prompt tests fires. txtAs5 turns Salmon, TabPage1 gets its
            ' asterisk and the flag is set. The row blocks of rows 1 to 4 below then mark txtAs5
            ' four more times, with the same result.
            If txtAs5.Text = "" Then txtAs5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            ' Answers are required only through this rule, so they are demanded only once the
            ' category has a name.
            If txtAa1.Text = "" Then txtAa1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAa2.Text = "" Then txtAa2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAa3.Text = "" Then txtAa3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAa4.Text = "" Then txtAa4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            ' Example: a category named "Rivers" with five prompts and no answers gets five marked
            ' answer boxes on one click. The row blocks below neither add nor remove answer marks.
            If txtAa5.Text = "" Then txtAa5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        End If

        ' Row rule: once a prompt has text, its own points box must hold a number that converts,
        ' and the category name and all five prompts of the category must be filled. Answers are
        ' not demanded here; only the category-name rule above demands them. So a category with
        ' prompts but no name first shows the name as missing, and missing answers appear on a
        ' later click once the name is filled. The points box of a row with an empty prompt is
        ' never checked.
        If txtAs1.Text <> "" Then

            ' An empty points box also fails the conversion in the Try below, so it is marked
            ' twice. Both marks set the same colour, caption and flag, so the result is the same.
            If txtApoints1.Text = "" Then txtApoints1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

            ' The Try covers only the one assignment. A failed conversion therefore marks this
            ' row's points box, and the method goes on with the next check instead of leaving the
            ' handler.
            Try
                ' points is given the text through Visual Basic's implicit String-to-Integer
                ' conversion, which compiles only with Option Strict Off. The number stored in
                ' points is never read. What matters is that the conversion throws on text that
                ' is not a number, such as "abc" or "", and on a number outside the Integer range,
                ' such as "3000000000", while "200" converts. Any replacement parse has to keep
                ' rejecting both kinds of input.
                points = txtApoints1.Text
            Catch
                ' A bare Catch takes every exception type, so every way the conversion can fail
                ' leads to the same mark, and no exception reaches the caller of the handler.
                txtApoints1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            End Try

            ' The category name is demanded here as well, so prompts typed into a category without
            ' a name are still caught, even though the category-name rule above was skipped.
            If txtAcat.Text = "" Then txtAcat.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            ' Once one prompt is filled, all other prompts of the category must be filled too. The
            ' row's own prompt is left out of the list because this block only runs when it has
            ' text.
            If txtAs2.Text = "" Then txtAs2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            ' Example: prompts 1 and 3 are filled, and prompts 2, 4 and 5 are empty. This row-1
            ' block marks txtAs2, txtAs4 and txtAs5, and the row-3 block marks the same three. The
            ' blocks for rows 2, 4 and 5 do not run, so only txtApoints1 and txtApoints3 are
            ' tested for a number.
            If txtAs3.Text = "" Then txtAs3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs4.Text = "" Then txtAs4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs5.Text = "" Then txtAs5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

        End If
        ' Same row rule for the second prompt. The list of other prompts leaves out txtAs2 itself.
        If txtAs2.Text <> "" Then

            ' Worked case for this row: with txtAs2 = "Capital of France?" and txtApoints2 = "",
            ' txtApoints2 is marked here and again in the Catch below, TabPage1 takes its marked
            ' caption, and the flag is set. With txtApoints2 = "400", both tests pass.
            If txtApoints2.Text = "" Then txtApoints2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

            Try
                ' The same unused variable receives the converted points of each row. Every later
                ' row overwrites the value and it is never read, so the order in which rows are
                ' converted has no effect.
                points = txtApoints2.Text
            Catch
                txtApoints2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            End Try

            ' The name test repeats in each of the five row blocks. A category without a name that
            ' has three filled prompts marks txtAcat three times, with the same effect as once.
            If txtAcat.Text = "" Then txtAcat.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs1.Text = "" Then txtAs1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs3.Text = "" Then txtAs3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs4.Text = "" Then txtAs4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs5.Text = "" Then txtAs5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

        End If
        ' Each row block reads only its own points box, so the points of row 3 are demanded only
        ' while txtAs3 has text. Once the prompt is emptied, the next click stops testing
        ' txtApoints3.
        If txtAs3.Text <> "" Then

            If txtApoints3.Text = "" Then txtApoints3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

            Try
                ' Values such as "-100" or "0" convert to an Integer and so pass. This conversion
                ' limits only the form of the text and its range, not the sign or size of a number
                ' inside the Integer range.
                points = txtApoints3.Text
            Catch
                txtApoints3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            End Try

            If txtAcat.Text = "" Then txtAcat.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs1.Text = "" Then txtAs1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs2.Text = "" Then txtAs2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs4.Text = "" Then txtAs4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs5.Text = "" Then txtAs5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

        End If
        ' Row 4 follows the same rule, and its list of other prompts is txtAs1, txtAs2, txtAs3 and
        ' txtAs5. Together the five blocks make any filled prompt demand the other four, which
        ' means all five are demanded as soon as one is filled.
        If txtAs4.Text <> "" Then

            If txtApoints4.Text = "" Then txtApoints4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

            Try
                points = txtApoints4.Text
            Catch
                txtApoints4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            End Try

            If txtAcat.Text = "" Then txtAcat.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs1.Text = "" Then txtAs1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs2.Text = "" Then txtAs2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs3.Text = "" Then txtAs3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs5.Text = "" Then txtAs5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

        End If
        ' Row 5 ends category 1. At this point every empty prompt of category 1 has been marked if
        ' the name or any prompt has text, and every empty answer has been marked only if the name
        ' has text.
        If txtAs5.Text <> "" Then

            If txtApoints5.Text = "" Then txtApoints5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

            Try
                points = txtApoints5.Text
            Catch
                txtApoints5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            End Try

            If txtAcat.Text = "" Then txtAcat.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs1.Text = "" Then txtAs1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs2.Text = "" Then txtAs2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs3.Text = "" Then txtAs3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
            If txtAs4.Text = "" Then txtAs4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

        End If
        ' Category 2 follows the same name, prompt, points and answer rules as category 1, with
        ' its faults marked on TabPage2.
        If txtBcat.Text <> "" Then
            ' Example: a category 2 named "Science" with every other box empty gets ten marks
            ' here, five prompts and five answers, and TabPage2 reads "  Category 2*  ".
            If txtBs1.Text = "" Then txtBs1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs2.Text = "" Then txtBs2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs3.Text = "" Then txtBs3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs4.Text = "" Then txtBs4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs5.Text = "" Then txtBs5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            ' The answer tests sit in the same block as the prompt tests, so the answers of
            ' category 2 are demanded exactly when txtBcat has text, whatever the prompts hold.
            If txtBa1.Text = "" Then txtBa1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBa2.Text = "" Then txtBa2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBa3.Text = "" Then txtBa3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBa4.Text = "" Then txtBa4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBa5.Text = "" Then txtBa5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        End If
        ' Rows of category 2 follow the row rule described at the first prompt of category 1.
        If txtBs1.Text <> "" Then
            ' The points box of row 1 is tested only inside this block. A category 2 with a name
            ' but no prompts gets all five prompts marked above but none of its points boxes.
            ' Those are demanded only on a later click, once the prompts are filled.
            If txtBpoints1.Text = "" Then txtBpoints1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

            Try
                ' Example: txtBpoints1 = "abc" passes the empty test above, then the conversion
                ' throws and the Catch marks txtBpoints1 and TabPage2.
                points = txtBpoints1.Text
            Catch
                txtBpoints1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            End Try

            ' Only the row blocks can mark an empty txtBcat. The category-name rule above can
            ' never mark the name box, because it runs only when the name already has text.
            If txtBcat.Text = "" Then txtBcat.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs2.Text = "" Then txtBs2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs3.Text = "" Then txtBs3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs4.Text = "" Then txtBs4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs5.Text = "" Then txtBs5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        End If
        ' The row blocks of category 2 do not depend on txtBcat, so they run the same whether or
        ' not the name is filled. The name decides only whether the answers are demanded.
        If txtBs2.Text <> "" Then

            If txtBpoints2.Text = "" Then txtBpoints2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

            Try
                points = txtBpoints2.Text
            Catch
                txtBpoints2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            End Try

            If txtBcat.Text = "" Then txtBcat.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs1.Text = "" Then txtBs1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs3.Text = "" Then txtBs3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs4.Text = "" Then txtBs4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs5.Text = "" Then txtBs5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

        End If
        ' Example: if only txtBs3 is filled in category 2, this block marks the four other
        ' prompts, marks txtBcat if it is empty, and tests txtBpoints3 alone.
        If txtBs3.Text <> "" Then

            If txtBpoints3.Text = "" Then txtBpoints3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

            Try
                points = txtBpoints3.Text
            Catch
                txtBpoints3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            End Try

            If txtBcat.Text = "" Then txtBcat.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs1.Text = "" Then txtBs1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs2.Text = "" Then txtBs2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs4.Text = "" Then txtBs4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs5.Text = "" Then txtBs5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

        End If
        If txtBs4.Text <> "" Then

            If txtBpoints4.Text = "" Then txtBpoints4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

            Try
                points = txtBpoints4.Text
            Catch
                txtBpoints4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            End Try

            If txtBcat.Text = "" Then txtBcat.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs1.Text = "" Then txtBs1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs2.Text = "" Then txtBs2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs3.Text = "" Then txtBs3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs5.Text = "" Then txtBs5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

        End If
        If txtBs5.Text <> "" Then

            If txtBpoints5.Text = "" Then txtBpoints5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

            Try
                points = txtBpoints5.Text
            Catch
                txtBpoints5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            End Try

            If txtBcat.Text = "" Then txtBcat.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs1.Text = "" Then txtBs1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs2.Text = "" Then txtBs2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs3.Text = "" Then txtBs3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
            If txtBs4.Text = "" Then txtBs4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

        End If
        ' Category 3 follows the same rules, with its faults marked on TabPage3.
        If txtCcat.Text <> "" Then
            ' Example for category 3: a name in txtCcat and a first prompt typed as "  " become,
            ' after stripping, a named category with an empty first prompt. txtCs1 is then marked
            ' here, even though the user typed into it.
            If txtCs1.Text = "" Then txtCs1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs2.Text = "" Then txtCs2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs3.Text = "" Then txtCs3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs4.Text = "" Then txtCs4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs5.Text = "" Then txtCs5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCa1.Text = "" Then txtCa1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCa2.Text = "" Then txtCa2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCa3.Text = "" Then txtCa3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCa4.Text = "" Then txtCa4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCa5.Text = "" Then txtCa5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        End If
        If txtCs1.Text <> "" Then

            ' This test marks an empty points box on its own, apart from the Try below. A change
            ' to the conversion that let "" through would still leave an empty points box marked.
            If txtCpoints1.Text = "" Then txtCpoints1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

            Try
                points = txtCpoints1.Text
            Catch
                txtCpoints1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            End Try

            ' All row blocks of category 3 share txtCcat as their name test. The first block that
            ' finds it empty marks it, and later blocks write the same mark again.
            If txtCcat.Text = "" Then txtCcat.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs2.Text = "" Then txtCs2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs3.Text = "" Then txtCs3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs4.Text = "" Then txtCs4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs5.Text = "" Then txtCs5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        End If
        If txtCs2.Text <> "" Then

            If txtCpoints2.Text = "" Then txtCpoints2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

            Try
                points = txtCpoints2.Text
            Catch
                txtCpoints2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            End Try

            If txtCcat.Text = "" Then txtCcat.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs1.Text = "" Then txtCs1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs3.Text = "" Then txtCs3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs4.Text = "" Then txtCs4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs5.Text = "" Then txtCs5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

        End If
        If txtCs3.Text <> "" Then

            If txtCpoints3.Text = "" Then txtCpoints3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

            Try
                points = txtCpoints3.Text
            Catch
                txtCpoints3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            End Try

            If txtCcat.Text = "" Then txtCcat.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs1.Text = "" Then txtCs1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs2.Text = "" Then txtCs2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs4.Text = "" Then txtCs4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs5.Text = "" Then txtCs5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

        End If
        If txtCs4.Text <> "" Then

            If txtCpoints4.Text = "" Then txtCpoints4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

            Try
                points = txtCpoints4.Text
            Catch
                txtCpoints4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            End Try

            If txtCcat.Text = "" Then txtCcat.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs1.Text = "" Then txtCs1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs2.Text = "" Then txtCs2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs3.Text = "" Then txtCs3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs5.Text = "" Then txtCs5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

        End If
        ' Row 5 of category 3 is its last check. The next block starts category 4 with its name
        ' rule.
        If txtCs5.Text <> "" Then

            If txtCpoints5.Text = "" Then txtCpoints5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

            Try
                points = txtCpoints5.Text
            Catch
                txtCpoints5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            End Try

            If txtCcat.Text = "" Then txtCcat.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs1.Text = "" Then txtCs1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs2.Text = "" Then txtCs2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs3.Text = "" Then txtCs3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
            If txtCs4.Text = "" Then txtCs4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

        End If
        ' Category 4 follows the same rules, with its faults marked on TabPage4.
        If txtDcat.Text <> "" Then
            ' Category 4 is checked with the same completeness rules. A board that uses only
            ' categories 1 to 3 leaves txtDcat and every category 4 prompt empty, so none of the
            ' category 4 completeness blocks run.
            If txtDs1.Text = "" Then txtDs1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs2.Text = "" Then txtDs2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs3.Text = "" Then txtDs3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs4.Text = "" Then txtDs4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs5.Text = "" Then txtDs5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDa1.Text = "" Then txtDa1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDa2.Text = "" Then txtDa2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDa3.Text = "" Then txtDa3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDa4.Text = "" Then txtDa4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDa5.Text = "" Then txtDa5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        End If
        If txtDs1.Text <> "" Then

            ' Example for category 4: txtDs1 = "Largest planet?" with txtDpoints1 = "three
            ' hundred" passes this empty test. The conversion below throws, so txtDpoints1 is
            ' marked once, by the Catch.
            If txtDpoints1.Text = "" Then txtDpoints1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

            Try
                points = txtDpoints1.Text
            Catch
                txtDpoints1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            End Try

            If txtDcat.Text = "" Then txtDcat.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs2.Text = "" Then txtDs2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs3.Text = "" Then txtDs3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs4.Text = "" Then txtDs4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs5.Text = "" Then txtDs5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

        End If
        ' The rows are tested in order 1 to 5. Each test only adds a mark and reads text that no
        ' check changes after stripping, so any order of these blocks would mark the same boxes.
        If txtDs2.Text <> "" Then

            If txtDpoints2.Text = "" Then txtDpoints2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

            Try
                points = txtDpoints2.Text
            Catch
                txtDpoints2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            End Try

            If txtDcat.Text = "" Then txtDcat.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs1.Text = "" Then txtDs1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs3.Text = "" Then txtDs3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs4.Text = "" Then txtDs4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs5.Text = "" Then txtDs5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

        End If
        If txtDs3.Text <> "" Then

            If txtDpoints3.Text = "" Then txtDpoints3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

            Try
                points = txtDpoints3.Text
            Catch
                txtDpoints3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            End Try

            If txtDcat.Text = "" Then txtDcat.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs1.Text = "" Then txtDs1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs2.Text = "" Then txtDs2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs4.Text = "" Then txtDs4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs5.Text = "" Then txtDs5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

        End If
        If txtDs4.Text <> "" Then

            If txtDpoints4.Text = "" Then txtDpoints4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

            Try
                points = txtDpoints4.Text
            Catch
                txtDpoints4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            End Try

            If txtDcat.Text = "" Then txtDcat.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs1.Text = "" Then txtDs1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs2.Text = "" Then txtDs2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs3.Text = "" Then txtDs3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs5.Text = "" Then txtDs5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

        End If
        If txtDs5.Text <> "" Then

            If txtDpoints5.Text = "" Then txtDpoints5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

            Try
                points = txtDpoints5.Text
            Catch
                txtDpoints5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            End Try

            If txtDcat.Text = "" Then txtDcat.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs1.Text = "" Then txtDs1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs2.Text = "" Then txtDs2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs3.Text = "" Then txtDs3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
            If txtDs4.Text = "" Then txtDs4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

        End If
        ' Category 5 follows the same rules, with its faults marked on TabPage5.
        If txtEcat.Text <> "" Then
            ' Every mark in category 5 goes to TabPage5, and a fault here never changes the
            ' caption of another tab. The asterisks therefore show which categories hold faults.
            If txtEs1.Text = "" Then txtEs1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs2.Text = "" Then txtEs2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs3.Text = "" Then txtEs3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs4.Text = "" Then txtEs4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs5.Text = "" Then txtEs5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEa1.Text = "" Then txtEa1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEa2.Text = "" Then txtEa2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEa3.Text = "" Then txtEa3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEa4.Text = "" Then txtEa4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEa5.Text = "" Then txtEa5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        End If
        If txtEs1.Text <> "" Then

            ' Example for category 5: txtEpoints1 = "2147483647" is the largest Integer and
            ' converts. "2147483648" passes this empty test, but the conversion below overflows
            ' and the Catch marks the box.
            If txtEpoints1.Text = "" Then txtEpoints1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

            Try
                points = txtEpoints1.Text
            Catch
                txtEpoints1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            End Try

            If txtEcat.Text = "" Then txtEcat.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs2.Text = "" Then txtEs2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs3.Text = "" Then txtEs3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs4.Text = "" Then txtEs4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs5.Text = "" Then txtEs5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

        End If
        If txtEs2.Text <> "" Then

            If txtEpoints2.Text = "" Then txtEpoints2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

            Try
                points = txtEpoints2.Text
            Catch
                txtEpoints2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            End Try

            If txtEcat.Text = "" Then txtEcat.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs1.Text = "" Then txtEs1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs3.Text = "" Then txtEs3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs4.Text = "" Then txtEs4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs5.Text = "" Then txtEs5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

        End If
        If txtEs3.Text <> "" Then

            If txtEpoints3.Text = "" Then txtEpoints3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

            Try
                points = txtEpoints3.Text
            Catch
                txtEpoints3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            End Try

            If txtEcat.Text = "" Then txtEcat.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs1.Text = "" Then txtEs1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs2.Text = "" Then txtEs2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs4.Text = "" Then txtEs4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs5.Text = "" Then txtEs5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

        End If
        If txtEs4.Text <> "" Then

            If txtEpoints4.Text = "" Then txtEpoints4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

            Try
                points = txtEpoints4.Text
            Catch
                txtEpoints4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            End Try

            If txtEcat.Text = "" Then txtEcat.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs1.Text = "" Then txtEs1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs2.Text = "" Then txtEs2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs3.Text = "" Then txtEs3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs5.Text = "" Then txtEs5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

        End If
        ' Row 5 of category 5 ends that category. Every check above for category 5 read only
        ' txtEcat and txtEs1 to txtEs5.
        If txtEs5.Text <> "" Then

            If txtEpoints5.Text = "" Then txtEpoints5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

            Try
                points = txtEpoints5.Text
            Catch
                txtEpoints5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            End Try

            If txtEcat.Text = "" Then txtEcat.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs1.Text = "" Then txtEs1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs2.Text = "" Then txtEs2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs3.Text = "" Then txtEs3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
            If txtEs4.Text = "" Then txtEs4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

        End If
        ' Category 6 follows the same rules, with its faults marked on TabPage6.
        If txtFcat.Text <> "" Then
            ' Category 6 is checked even when earlier categories already set the flag. All faults
            ' the rules find are marked on one click, instead of stopping at the first.
            If txtFs1.Text = "" Then txtFs1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs2.Text = "" Then txtFs2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs3.Text = "" Then txtFs3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs4.Text = "" Then txtFs4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs5.Text = "" Then txtFs5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFa1.Text = "" Then txtFa1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFa2.Text = "" Then txtFa2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFa3.Text = "" Then txtFa3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFa4.Text = "" Then txtFa4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFa5.Text = "" Then txtFa5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        End If
        If txtFs1.Text <> "" Then

            ' Example for category 6: all five prompts filled and txtFpoints1 to txtFpoints5
            ' holding "100" to "500" pass every row block. Leaving txtFpoints4 empty marks only
            ' that box and TabPage6.
            If txtFpoints1.Text = "" Then txtFpoints1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

            Try
                points = txtFpoints1.Text
            Catch
                txtFpoints1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            End Try

            If txtFcat.Text = "" Then txtFcat.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs2.Text = "" Then txtFs2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs3.Text = "" Then txtFs3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs4.Text = "" Then txtFs4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs5.Text = "" Then txtFs5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

        End If
        If txtFs2.Text <> "" Then

            If txtFpoints2.Text = "" Then txtFpoints2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

            Try
                points = txtFpoints2.Text
            Catch
                txtFpoints2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            End Try

            If txtFcat.Text = "" Then txtFcat.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs1.Text = "" Then txtFs1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs3.Text = "" Then txtFs3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs4.Text = "" Then txtFs4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs5.Text = "" Then txtFs5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

        End If
        If txtFs3.Text <> "" Then

            If txtFpoints3.Text = "" Then txtFpoints3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

            Try
                points = txtFpoints3.Text
            Catch
                txtFpoints3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            End Try

            If txtFcat.Text = "" Then txtFcat.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs1.Text = "" Then txtFs1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs2.Text = "" Then txtFs2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs4.Text = "" Then txtFs4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs5.Text = "" Then txtFs5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

        End If
        If txtFs4.Text <> "" Then

            If txtFpoints4.Text = "" Then txtFpoints4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

            Try
                points = txtFpoints4.Text
            Catch
                txtFpoints4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            End Try

            If txtFcat.Text = "" Then txtFcat.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs1.Text = "" Then txtFs1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs2.Text = "" Then txtFs2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs3.Text = "" Then txtFs3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs5.Text = "" Then txtFs5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

        End If
        ' This is the last row block. After it no completeness check of the six categories
        ' remains, and the final round follows.
        If txtFs5.Text <> "" Then

            If txtFpoints5.Text = "" Then txtFpoints5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

            Try
                points = txtFpoints5.Text
            Catch
                txtFpoints5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            End Try

            If txtFcat.Text = "" Then txtFcat.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs1.Text = "" Then txtFs1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs2.Text = "" Then txtFs2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs3.Text = "" Then txtFs3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
            If txtFs4.Text = "" Then txtFs4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

        End If
        ' Final-round rule: category name, prompt and answer are all or nothing. If any of the
        ' three has text, the other two are required. If all three are empty, the final round
        ' passes.
        If txtGcat.Text <> "" Then
            ' Faults in the final round mark the final-round tab with its own caption instead of a
            ' category caption.
            If txtGs.Text = "" Then txtGs.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True
            ' Example: txtGcat = "Geography" with txtGs and txtGa empty marks both of those boxes
            ' here. The two blocks below do not run, because their own boxes are empty.
            If txtGa.Text = "" Then txtGa.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True
        End If
        ' Together, the three final-round blocks make each field require the other two, so their
        ' order does not change which boxes end up marked.
        If txtGs.Text <> "" Then
            ' Example: if only txtGs is filled, this block marks txtGcat and txtGa. The txtGa
            ' block below does not run, since txtGa is empty.
            If txtGcat.Text = "" Then txtGcat.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True
            If txtGa.Text = "" Then txtGa.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True
        End If
        ' With all three final-round boxes filled, none of these tests fires and the final round
        ' adds no mark. With all three empty, all three blocks are skipped.
        If txtGa.Text <> "" Then
            If txtGs.Text = "" Then txtGs.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True
            If txtGcat.Text = "" Then txtGcat.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True
        End If


        ' Content rule for prompts: the text is upper-cased before matching, so "<script",
        ' "<Script" and "<SCRIPT" are all caught, and the same goes for "<object". Upper-casing
        ' leaves the "|" separator unchanged. This rule runs whether or not the category is
        ' complete, so a prompt in a category without a name is still checked.
        If UCase(txtAs1.Text).Contains("<SCRIPT") = True Or UCase(txtAs1.Text).Contains("<OBJECT") = True Or UCase(txtAs1.Text).Contains("|") = True Then txtAs1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        ' Example: "Who wrote <Script>?" upper-cases to "WHO WROTE <SCRIPT>?", which contains
        ' "<SCRIPT", so txtAs2 is marked. "a | b" is marked for the "|" alone.
        If UCase(txtAs2.Text).Contains("<SCRIPT") = True Or UCase(txtAs2.Text).Contains("<OBJECT") = True Or UCase(txtAs2.Text).Contains("|") = True Then txtAs2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        ' Visual Basic's Or evaluates all three Contains calls, even when the first is True. The
        ' calls have no side effects, so the result is the same as stopping at the first match.
        If UCase(txtAs3.Text).Contains("<SCRIPT") = True Or UCase(txtAs3.Text).Contains("<OBJECT") = True Or UCase(txtAs3.Text).Contains("|") = True Then txtAs3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        ' UCase returns a new string, so the text in the box keeps its own case and only the
        ' comparison sees upper case.
        If UCase(txtAs4.Text).Contains("<SCRIPT") = True Or UCase(txtAs4.Text).Contains("<OBJECT") = True Or UCase(txtAs4.Text).Contains("|") = True Then txtAs4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        ' These tests run on the stripped prompt text. An empty prompt contains none of the three
        ' sequences, so an unused row never gets a content mark.
        If UCase(txtAs5.Text).Contains("<SCRIPT") = True Or UCase(txtAs5.Text).Contains("<OBJECT") = True Or UCase(txtAs5.Text).Contains("|") = True Then txtAs5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

        ' A category 2 prompt can be marked here even when all its completeness checks passed. If
        ' they failed, TabPage2 is set again to the same marked caption.
        If UCase(txtBs1.Text).Contains("<SCRIPT") = True Or UCase(txtBs1.Text).Contains("<OBJECT") = True Or UCase(txtBs1.Text).Contains("|") = True Then txtBs1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        If UCase(txtBs2.Text).Contains("<SCRIPT") = True Or UCase(txtBs2.Text).Contains("<OBJECT") = True Or UCase(txtBs2.Text).Contains("|") = True Then txtBs2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        If UCase(txtBs3.Text).Contains("<SCRIPT") = True Or UCase(txtBs3.Text).Contains("<OBJECT") = True Or UCase(txtBs3.Text).Contains("|") = True Then txtBs3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        If UCase(txtBs4.Text).Contains("<SCRIPT") = True Or UCase(txtBs4.Text).Contains("<OBJECT") = True Or UCase(txtBs4.Text).Contains("|") = True Then txtBs4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        If UCase(txtBs5.Text).Contains("<SCRIPT") = True Or UCase(txtBs5.Text).Contains("<OBJECT") = True Or UCase(txtBs5.Text).Contains("|") = True Then txtBs5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

        ' A box already marked by a completeness check stays Salmon whether or not it passes the
        ' content rule, because no check after the reset sets White.
        If UCase(txtCs1.Text).Contains("<SCRIPT") = True Or UCase(txtCs1.Text).Contains("<OBJECT") = True Or UCase(txtCs1.Text).Contains("|") = True Then txtCs1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        If UCase(txtCs2.Text).Contains("<SCRIPT") = True Or UCase(txtCs2.Text).Contains("<OBJECT") = True Or UCase(txtCs2.Text).Contains("|") = True Then txtCs2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        If UCase(txtCs3.Text).Contains("<SCRIPT") = True Or UCase(txtCs3.Text).Contains("<OBJECT") = True Or UCase(txtCs3.Text).Contains("|") = True Then txtCs3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        If UCase(txtCs4.Text).Contains("<SCRIPT") = True Or UCase(txtCs4.Text).Contains("<OBJECT") = True Or UCase(txtCs4.Text).Contains("|") = True Then txtCs4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        If UCase(txtCs5.Text).Contains("<SCRIPT") = True Or UCase(txtCs5.Text).Contains("<OBJECT") = True Or UCase(txtCs5.Text).Contains("|") = True Then txtCs5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

        ' Content faults in category 4 prompts mark TabPage4, so each mark stays on the tab that
        ' holds the box.
        If UCase(txtDs1.Text).Contains("<SCRIPT") = True Or UCase(txtDs1.Text).Contains("<OBJECT") = True Or UCase(txtDs1.Text).Contains("|") = True Then txtDs1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If UCase(txtDs2.Text).Contains("<SCRIPT") = True Or UCase(txtDs2.Text).Contains("<OBJECT") = True Or UCase(txtDs2.Text).Contains("|") = True Then txtDs2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If UCase(txtDs3.Text).Contains("<SCRIPT") = True Or UCase(txtDs3.Text).Contains("<OBJECT") = True Or UCase(txtDs3.Text).Contains("|") = True Then txtDs3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If UCase(txtDs4.Text).Contains("<SCRIPT") = True Or UCase(txtDs4.Text).Contains("<OBJECT") = True Or UCase(txtDs4.Text).Contains("|") = True Then txtDs4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If UCase(txtDs5.Text).Contains("<SCRIPT") = True Or UCase(txtDs5.Text).Contains("<OBJECT") = True Or UCase(txtDs5.Text).Contains("|") = True Then txtDs5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

        If UCase(txtEs1.Text).Contains("<SCRIPT") = True Or UCase(txtEs1.Text).Contains("<OBJECT") = True Or UCase(txtEs1.Text).Contains("|") = True Then txtEs1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If UCase(txtEs2.Text).Contains("<SCRIPT") = True Or UCase(txtEs2.Text).Contains("<OBJECT") = True Or UCase(txtEs2.Text).Contains("|") = True Then txtEs2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If UCase(txtEs3.Text).Contains("<SCRIPT") = True Or UCase(txtEs3.Text).Contains("<OBJECT") = True Or UCase(txtEs3.Text).Contains("|") = True Then txtEs3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If UCase(txtEs4.Text).Contains("<SCRIPT") = True Or UCase(txtEs4.Text).Contains("<OBJECT") = True Or UCase(txtEs4.Text).Contains("|") = True Then txtEs4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If UCase(txtEs5.Text).Contains("<SCRIPT") = True Or UCase(txtEs5.Text).Contains("<OBJECT") = True Or UCase(txtEs5.Text).Contains("|") = True Then txtEs5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

        If UCase(txtFs1.Text).Contains("<SCRIPT") = True Or UCase(txtFs1.Text).Contains("<OBJECT") = True Or UCase(txtFs1.Text).Contains("|") = True Then txtFs1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        If UCase(txtFs2.Text).Contains("<SCRIPT") = True Or UCase(txtFs2.Text).Contains("<OBJECT") = True Or UCase(txtFs2.Text).Contains("|") = True Then txtFs2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        If UCase(txtFs3.Text).Contains("<SCRIPT") = True Or UCase(txtFs3.Text).Contains("<OBJECT") = True Or UCase(txtFs3.Text).Contains("|") = True Then txtFs3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        If UCase(txtFs4.Text).Contains("<SCRIPT") = True Or UCase(txtFs4.Text).Contains("<OBJECT") = True Or UCase(txtFs4.Text).Contains("|") = True Then txtFs4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        If UCase(txtFs5.Text).Contains("<SCRIPT") = True Or UCase(txtFs5.Text).Contains("<OBJECT") = True Or UCase(txtFs5.Text).Contains("|") = True Then txtFs5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

        ' The final-round prompt follows the same content rule as the category prompts, and its
        ' faults mark the final-round tab.
        If UCase(txtGs.Text).Contains("<SCRIPT") = True Or UCase(txtGs.Text).Contains("<OBJECT") = True Or UCase(txtGs.Text).Contains("|") = True Then txtGs.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True

        ' Answers follow the same content rule as prompts. They are checked even in categories
        ' whose completeness rules were skipped.
        If UCase(txtAa1.Text).Contains("<SCRIPT") = True Or UCase(txtAa1.Text).Contains("<OBJECT") = True Or UCase(txtAa1.Text).Contains("|") = True Then txtAa1.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        ' Example: txtAa2 = "<object>" upper-cases to "<OBJECT>" and is marked. "Objection" has no
        ' "<" and passes.
        If UCase(txtAa2.Text).Contains("<SCRIPT") = True Or UCase(txtAa2.Text).Contains("<OBJECT") = True Or UCase(txtAa2.Text).Contains("|") = True Then txtAa2.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        ' Content marks on category 1 answers set TabPage1 even when txtAcat is empty, so a tab
        ' can carry an asterisk for a category that has no name.
        If UCase(txtAa3.Text).Contains("<SCRIPT") = True Or UCase(txtAa3.Text).Contains("<OBJECT") = True Or UCase(txtAa3.Text).Contains("|") = True Then txtAa3.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        If UCase(txtAa4.Text).Contains("<SCRIPT") = True Or UCase(txtAa4.Text).Contains("<OBJECT") = True Or UCase(txtAa4.Text).Contains("|") = True Then txtAa4.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        If UCase(txtAa5.Text).Contains("<SCRIPT") = True Or UCase(txtAa5.Text).Contains("<OBJECT") = True Or UCase(txtAa5.Text).Contains("|") = True Then txtAa5.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True

        ' Category 2 answers are tested here whatever txtBcat holds. An answer typed into a
        ' category without a name is never demanded, but its content is still tested.
        If UCase(txtBa1.Text).Contains("<SCRIPT") = True Or UCase(txtBa1.Text).Contains("<OBJECT") = True Or UCase(txtBa1.Text).Contains("|") = True Then txtBa1.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        If UCase(txtBa2.Text).Contains("<SCRIPT") = True Or UCase(txtBa2.Text).Contains("<OBJECT") = True Or UCase(txtBa2.Text).Contains("|") = True Then txtBa2.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        If UCase(txtBa3.Text).Contains("<SCRIPT") = True Or UCase(txtBa3.Text).Contains("<OBJECT") = True Or UCase(txtBa3.Text).Contains("|") = True Then txtBa3.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        If UCase(txtBa4.Text).Contains("<SCRIPT") = True Or UCase(txtBa4.Text).Contains("<OBJECT") = True Or UCase(txtBa4.Text).Contains("|") = True Then txtBa4.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        If UCase(txtBa5.Text).Contains("<SCRIPT") = True Or UCase(txtBa5.Text).Contains("<OBJECT") = True Or UCase(txtBa5.Text).Contains("|") = True Then txtBa5.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True

        If UCase(txtCa1.Text).Contains("<SCRIPT") = True Or UCase(txtCa1.Text).Contains("<OBJECT") = True Or UCase(txtCa1.Text).Contains("|") = True Then txtCa1.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        If UCase(txtCa2.Text).Contains("<SCRIPT") = True Or UCase(txtCa2.Text).Contains("<OBJECT") = True Or UCase(txtCa2.Text).Contains("|") = True Then txtCa2.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        If UCase(txtCa3.Text).Contains("<SCRIPT") = True Or UCase(txtCa3.Text).Contains("<OBJECT") = True Or UCase(txtCa3.Text).Contains("|") = True Then txtCa3.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        If UCase(txtCa4.Text).Contains("<SCRIPT") = True Or UCase(txtCa4.Text).Contains("<OBJECT") = True Or UCase(txtCa4.Text).Contains("|") = True Then txtCa4.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        If UCase(txtCa5.Text).Contains("<SCRIPT") = True Or UCase(txtCa5.Text).Contains("<OBJECT") = True Or UCase(txtCa5.Text).Contains("|") = True Then txtCa5.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True

        If UCase(txtDa1.Text).Contains("<SCRIPT") = True Or UCase(txtDa1.Text).Contains("<OBJECT") = True Or UCase(txtDa1.Text).Contains("|") = True Then txtDa1.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If UCase(txtDa2.Text).Contains("<SCRIPT") = True Or UCase(txtDa2.Text).Contains("<OBJECT") = True Or UCase(txtDa2.Text).Contains("|") = True Then txtDa2.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If UCase(txtDa3.Text).Contains("<SCRIPT") = True Or UCase(txtDa3.Text).Contains("<OBJECT") = True Or UCase(txtDa3.Text).Contains("|") = True Then txtDa3.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If UCase(txtDa4.Text).Contains("<SCRIPT") = True Or UCase(txtDa4.Text).Contains("<OBJECT") = True Or UCase(txtDa4.Text).Contains("|") = True Then txtDa4.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If UCase(txtDa5.Text).Contains("<SCRIPT") = True Or UCase(txtDa5.Text).Contains("<OBJECT") = True Or UCase(txtDa5.Text).Contains("|") = True Then txtDa5.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True

        If UCase(txtEa1.Text).Contains("<SCRIPT") = True Or UCase(txtEa1.Text).Contains("<OBJECT") = True Or UCase(txtEa1.Text).Contains("|") = True Then txtEa1.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If UCase(txtEa2.Text).Contains("<SCRIPT") = True Or UCase(txtEa2.Text).Contains("<OBJECT") = True Or UCase(txtEa2.Text).Contains("|") = True Then txtEa2.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If UCase(txtEa3.Text).Contains("<SCRIPT") = True Or UCase(txtEa3.Text).Contains("<OBJECT") = True Or UCase(txtEa3.Text).Contains("|") = True Then txtEa3.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If UCase(txtEa4.Text).Contains("<SCRIPT") = True Or UCase(txtEa4.Text).Contains("<OBJECT") = True Or UCase(txtEa4.Text).Contains("|") = True Then txtEa4.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If UCase(txtEa5.Text).Contains("<SCRIPT") = True Or UCase(txtEa5.Text).Contains("<OBJECT") = True Or UCase(txtEa5.Text).Contains("|") = True Then txtEa5.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True

        If UCase(txtFa1.Text).Contains("<SCRIPT") = True Or UCase(txtFa1.Text).Contains("<OBJECT") = True Or UCase(txtFa1.Text).Contains("|") = True Then txtFa1.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        If UCase(txtFa2.Text).Contains("<SCRIPT") = True Or UCase(txtFa2.Text).Contains("<OBJECT") = True Or UCase(txtFa2.Text).Contains("|") = True Then txtFa2.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        If UCase(txtFa3.Text).Contains("<SCRIPT") = True Or UCase(txtFa3.Text).Contains("<OBJECT") = True Or UCase(txtFa3.Text).Contains("|") = True Then txtFa3.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        If UCase(txtFa4.Text).Contains("<SCRIPT") = True Or UCase(txtFa4.Text).Contains("<OBJECT") = True Or UCase(txtFa4.Text).Contains("|") = True Then txtFa4.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        If UCase(txtFa5.Text).Contains("<SCRIPT") = True Or UCase(txtFa5.Text).Contains("<OBJECT") = True Or UCase(txtFa5.Text).Contains("|") = True Then txtFa5.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True

        ' txtGa is tested for content whether or not the final-round rule demanded it. A final
        ' answer holding "|" with no category or prompt gets the content mark here, and the
        ' final-round blocks above have already marked txtGs and txtGcat as missing.
        If UCase(txtGa.Text).Contains("<SCRIPT") = True Or UCase(txtGa.Text).Contains("<OBJECT") = True Or UCase(txtGa.Text).Contains("|") = True Then txtGa.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True

        ' Category names follow a stricter rule than prompts and answers: any "<" or ">" is
        ' rejected, so a name such as "A < B" is marked even though it holds no tag. No
        ' upper-casing is needed because no letters are matched.
        If txtAcat.Text.Contains("<") Or txtAcat.Text.Contains(">") Then txtAcat.BackColor = Color.Salmon : TabPage1.Text = "  Category 1*  " : invalidentry = True
        ' Example: txtBcat = "Math > Science" contains ">" and is marked, while "Math & Science"
        ' passes.
        If txtBcat.Text.Contains("<") Or txtBcat.Text.Contains(">") Then txtBcat.BackColor = Color.Salmon : TabPage2.Text = "  Category 2*  " : invalidentry = True
        ' String.Contains compares ordinally and is case-sensitive. That makes no difference here,
        ' because the two characters searched for have no case.
        If txtCcat.Text.Contains("<") Or txtCcat.Text.Contains(">") Then txtCcat.BackColor = Color.Salmon : TabPage3.Text = "  Category 3*  " : invalidentry = True
        ' An empty category name contains neither character, so an unused category never gets an
        ' angle-bracket mark.
        If txtDcat.Text.Contains("<") Or txtDcat.Text.Contains(">") Then txtDcat.BackColor = Color.Salmon : TabPage4.Text = "  Category 4*  " : invalidentry = True
        If txtEcat.Text.Contains("<") Or txtEcat.Text.Contains(">") Then txtEcat.BackColor = Color.Salmon : TabPage5.Text = "  Category 5*  " : invalidentry = True
        If txtFcat.Text.Contains("<") Or txtFcat.Text.Contains(">") Then txtFcat.BackColor = Color.Salmon : TabPage6.Text = "  Category 6*  " : invalidentry = True
        ' The final-round category name follows the same angle-bracket rule as the six category
        ' names.
        If txtGcat.Text.Contains("<") Or txtGcat.Text.Contains(">") Then txtGcat.BackColor = Color.Salmon : TabPage7.Text = "  Final Prompt*  " : invalidentry = True

        ' A board with no fault unlocks btn3 and btn4. A board with any fault locks them again, so
        ' a board that passed once loses them after an edit adds a fault, until the next click
        ' with no fault.
        If invalidentry = False Then
            ' The buttons are enabled only after every check has run, so the flag reflects all
            ' rules of this click and not just those before the first fault.
            btn3.Enabled = True
            btn4.Enabled = True
        Else
            btn3.Enabled = False
            btn4.Enabled = False
            ' ShowDialog is modal, so the lines below run only after the dialog closes. Only a Yes
            ' result goes on to save. Any other result, including closing the dialog, saves
            ' nothing here and leaves btn3 and btn4 disabled.
            ErrorDialog.ShowDialog()
            ' A dialog's DialogResult property holds the value ShowDialog returned, because it is
            ' set when the dialog closes. Reading the property here gives the same outcome as
            ' testing the return value.
            If ErrorDialog.DialogResult = Windows.Forms.DialogResult.Yes Then
                ' This assignment replaces whatever rtbLoad held. The header line marks the board
                ' as incomplete, and both lines end with a bare line feed (vbLf), not a carriage
                ' return plus line feed. Header and title are in rtbLoad before SAVEPROCEDURE is
                ' called.
                rtbLoad.Text = "[Jeoparty II 2.8.0 (Incomplete)]" + vbLf + txtTitle.Text + vbLf
                ' Reached only for a board with faults, after the author answers Yes. btn3 and
                ' btn4 stay disabled after this save.
                SAVEPROCEDURE()
            End If
        End If

    End Sub

End Class
