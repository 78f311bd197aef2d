''' <summary>
''' Rewrites the HTML from the editor control into a smaller tag set and stores it in RTFrefer, and
''' whenever the Cancel button's visibility changes, the editor is reloaded from that text. OK runs
''' HTMLReform before closing. Cancel closes without it, so RTFrefer keeps its earlier text. Both
''' buttons set DialogResult to None before closing.
''' </summary>
Public Class HTMLDialog
    Private Sub HTMLReform()
        RTFrefer.Text = HtmlEditorControl1.InnerHtml
        ' STRONG becomes B and EM becomes I; the loops repeat until the opening tag no longer
        ' appears.
        Do While RTFrefer.Text.Contains("<STRONG>")
            RTFrefer.Text = RTFrefer.Text.Replace("<STRONG>", "<B>")
            RTFrefer.Text = RTFrefer.Text.Replace("</STRONG>", "</B>")
        Loop
        Do While RTFrefer.Text.Contains("<EM>")
            RTFrefer.Text = RTFrefer.Text.Replace("<EM>", "<I>")
            RTFrefer.Text = RTFrefer.Text.Replace("</EM>", "</I>")
        Loop
        ' Each alignment loop replaces only the first opening tag, then turns the first "</P>"
        ' after that position into the matching closing tag. Mid is 1-based, so Mid(text, 1,
        ' endArea) keeps the text before "</P>", and endArea + 5 skips its four characters. For
        ' example, "<P align=left>x</P>" becomes "<LEFT>x</P>" with endArea 7, giving
        ' "<LEFT>x</LEFT>".
        Do While RTFrefer.Text.Contains("<P align=left>")
            Dim strArea As Integer = RTFrefer.Text.IndexOf("<P align=left>")
            RTFrefer.Text = Replace(RTFrefer.Text, "<P align=left>", "<LEFT>", 1, 1)
            Dim endArea As Integer = RTFrefer.Text.IndexOf("</P>", strArea)
            RTFrefer.Text = Mid(RTFrefer.Text, 1, endArea) + "</LEFT>" + Mid(RTFrefer.Text, endArea + 5)
        Loop
        Do While RTFrefer.Text.Contains("<P align=center>")
            Dim strArea As Integer = RTFrefer.Text.IndexOf("<P align=center>")
            RTFrefer.Text = Replace(RTFrefer.Text, "<P align=center>", "<CENTER>", 1, 1)
            Dim endArea As Integer = RTFrefer.Text.IndexOf("</P>", strArea)
            RTFrefer.Text = Mid(RTFrefer.Text, 1, endArea) + "</CENTER>" + Mid(RTFrefer.Text, endArea + 5)
        Loop
        Do While RTFrefer.Text.Contains("<P align=right>")
            Dim strArea As Integer = RTFrefer.Text.IndexOf("<P align=right>")
            RTFrefer.Text = Replace(RTFrefer.Text, "<P align=right>", "<RIGHT>", 1, 1)
            Dim endArea As Integer = RTFrefer.Text.IndexOf("</P>", strArea)
            RTFrefer.Text = Mid(RTFrefer.Text, 1, endArea) + "</RIGHT>" + Mid(RTFrefer.Text, endArea + 5)
        Loop
        ' The paired "</P>" plus newline plus "<P>" is replaced first, so each paragraph boundary
        ' yields one "<BR>" rather than two.
        Do While RTFrefer.Text.Contains("</P>" + vbCrLf + "<P>")
            RTFrefer.Text = RTFrefer.Text.Replace("</P>" + vbCrLf + "<P>", "<BR>" + vbCrLf)
        Loop
        Do While RTFrefer.Text.Contains("</P>" + vbCrLf)
            RTFrefer.Text = RTFrefer.Text.Replace("</P>" + vbCrLf, "<BR>" + vbCrLf)
        Loop
        Do While RTFrefer.Text.Contains(vbCrLf + "<P>")
            RTFrefer.Text = RTFrefer.Text.Replace(vbCrLf + "<P>", "<BR>" + vbCrLf)
        Loop
        ' Mid from position 4 drops a leading "<P>", and the next step drops a trailing "</P>".
        If RTFrefer.Text.StartsWith("<P>") Then
            RTFrefer.Text = Mid(RTFrefer.Text, 4)
        End If
        If RTFrefer.Text.EndsWith("</P>") Then
            RTFrefer.Text = Mid(RTFrefer.Text, 1, RTFrefer.TextLength - 4)
        End If

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        HTMLReform()
        Me.DialogResult = Windows.Forms.DialogResult.None
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.None
        Close()
    End Sub

    Private Sub Cancel_Button_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.VisibleChanged
        ' Clearing the editor before assigning makes it reload the converted text.
        HtmlEditorControl1.InnerHtml = ""
        HtmlEditorControl1.InnerHtml = RTFrefer.Text
    End Sub

    Private Sub HTMLDialog_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        HtmlEditorControl1.Focus()
    End Sub
End Class
