''' <summary>
''' Runs a quiz board of six categories by five rows, loaded from a plain-text presentation file.
''' Form1_Load calls LoadRoutine, which reads the file into the rtbLoad box, checks the header line
''' and parses later lines into the QDB array and the final-round fields. Each board button looks up
''' its cell, writes the question into a small HTML file in the Internet cache folder and shows it
''' in a modal Form2 browser, then stays disabled. The shared Quest and Module1.Amt values carry the
''' current question and amount to the dialogs opened afterwards. Panel1_Click sends the board
''' state, team names, timer and scoring options through one reused Dialog1 and applies them back
''' only when the dialog returns OK, while Form1_Activated keeps the team labels matched to the
''' shared Team values.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A single Dialog1 instance is created with the form and reused for every Panel1 click, so its
    ''' controls keep whatever state they had after the last opening; Panel1_Click overwrites every
    ''' value it reads back before each ShowDialog.
    ''' </summary>
    Dim optionsDialog As New Dialog1
    ''' <summary>
    ''' Upper bounds 5, 4 and 1 give six categories by five rows by two fields. The first index maps
    ''' the button letter a to f onto 0 to 5, and the second maps the digit 1 to 5 onto 0 to 4.
    ''' Field 0 holds the question text, which may carry a "DD " prefix, and field 1 holds the text
    ''' before the first pipe, used as the button caption and amount. LoadRoutine fills all 30
    ''' cells, so the click handlers never read an unset entry after a successful load.
    ''' </summary>
    Private QDB(5, 4, 1) As String
    Public FinalQ As String

    ''' <summary>
    ''' Load runs before the form first appears, so when LoadRoutine ends the application over a
    ''' missing, incomplete or invalid file, the board is never shown.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadRoutine()
    End Sub

    ''' <summary>
    ''' Shows the question in cell QDB(0, 0) and retires the button. The question is wrapped in a
    ''' fixed HTML prefix and saved as jp2_view.htm in the Internet cache folder, and a fresh Form2
    ''' is pointed at that file. A question starting with "DD " has the prefix removed, clears
    ''' Module1.Amt and opens Fishsticks first; any other question passes the button caption on as
    ''' Module1.Amt. The other 29 board handlers repeat this flow with their own cell and button.
    ''' </summary>
    Private Sub a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a1.Click
        ' Quest is shared with the dialogs opened below, so it has to be set before either of them
        ' is shown.
        Quest = QDB(0, 0, 0)
        ' Assigning Text replaces whatever rtbLoad held, including the loaded presentation, which
        ' LoadRoutine has finished using by now. The body and table tags are never closed and the
        ' question is appended as is, so any markup inside question text is rendered by the
        ' browser.
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            ' Mid is 1-based, so starting at 4 drops exactly the three prefix characters: "DD What
            ' is X" becomes "What is X", and a bare "DD " becomes an empty string.
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        ' Saving as PlainText writes the raw characters with no RTF wrapper, so the file contains
        ' valid HTML text for the browser to read.
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        ' A new Form2 is built on every click, so no browser state is carried over from the
        ' previous question.
        Dim form2 As New Form2
        ' Navigate runs after SaveFile so the browser loads this question rather than the previous
        ' content of the same file.
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        ' The button is disabled before any modal dialog opens, so the cell is used up however the
        ' dialogs are closed.
        Me.a1.Enabled = False
        ' StartsWith is tested a second time because the prefix decides both what text is shown
        ' and how the amount is set.
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            ' ShowDialog is modal, so Fishsticks has to close before Form2 opens; Module1.Amt is
            ' already empty at that point.
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.a1.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a2.Click
        Quest = QDB(0, 1, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.a2.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.a2.Text
            form2.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Cell QDB(0, 2). Because a3 is disabled before Form2 is shown modally, the button is already
    ''' greyed out whether or not the question is answered.
    ''' </summary>
    Private Sub a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a3.Click
        Quest = QDB(0, 2, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        ' Every handler writes to this same path, so each question overwrites the HTML file of the
        ' one before.
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.a3.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.a3.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a4.Click
        Quest = QDB(0, 3, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.a4.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.a4.Text
            form2.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Cell QDB(0, 4), the last row of the first category. After this cell LoadRoutine's loop
    ''' advanced the first index to 1, so the b buttons read QDB(1, x).
    ''' </summary>
    Private Sub a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a5.Click
        Quest = QDB(0, 4, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.a5.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.a5.Text
            form2.ShowDialog()
        End If
    End Sub

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        Quest = QDB(1, 0, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        ' Only the exact three characters "DD " count; "DD" without the space, or a lower-case "dd
        ' ", is shown as plain question text with the button amount.
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.b1.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.b1.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        Quest = QDB(1, 1, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.b2.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.b2.Text
            form2.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Cell QDB(1, 2). A daily-double question here shows Fishsticks with an empty Module1.Amt,
    ''' leaving the amount to be set by that dialog or a later one.
    ''' </summary>
    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        Quest = QDB(1, 2, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.b3.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            ' The blank amount set just above is what Fishsticks sees, unlike a regular cell,
            ' which passes the button caption.
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.b3.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        Quest = QDB(1, 3, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.b4.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.b4.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        Quest = QDB(1, 4, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.b5.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.b5.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub c1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c1.Click
        Quest = QDB(2, 0, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            ' Non-prefixed text is appended unchanged, so a question that merely contains "DD "
            ' later in the string is still treated as a regular cell.
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.c1.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.c1.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c2.Click
        Quest = QDB(2, 1, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.c2.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.c2.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c3.Click
        Quest = QDB(2, 2, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        ' Once disabled here, c3 can only become usable again through Panel1_Click, which
        ' re-enables any button whose dialog counterpart is not DarkGray.
        Me.c3.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.c3.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub c4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c4.Click
        Quest = QDB(2, 3, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.c4.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.c4.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub c5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c5.Click
        Quest = QDB(2, 4, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.c5.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.c5.Text
            form2.ShowDialog()
        End If
    End Sub

    Private Sub d1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles d1.Click
        Quest = QDB(3, 0, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        ' The modal Form2 opened below starts from whatever the browser has loaded by then, so
        ' this call comes before ShowDialog.
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.d1.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.d1.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub d2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles d2.Click
        Quest = QDB(3, 1, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.d2.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.d2.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub d3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles d3.Click
        Quest = QDB(3, 2, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.d3.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.d3.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub d4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles d4.Click
        Quest = QDB(3, 3, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.d4.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.d4.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub d5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles d5.Click
        Quest = QDB(3, 4, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.d5.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.d5.Text
            form2.ShowDialog()
        End If
    End Sub

    Private Sub e1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e1.Click
        Quest = QDB(4, 0, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        ' The Internet cache folder is looked up on every call rather than stored, so the path
        ' follows the current user's setting.
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.e1.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.e1.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub e2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e2.Click
        Quest = QDB(4, 1, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.e2.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.e2.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub e3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e3.Click
        Quest = QDB(4, 2, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.e3.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.e3.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub e4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e4.Click
        Quest = QDB(4, 3, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.e4.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.e4.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub e5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e5.Click
        Quest = QDB(4, 4, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.e5.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.e5.Text
            form2.ShowDialog()
        End If
    End Sub

    Private Sub f1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f1.Click
        Quest = QDB(5, 0, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.f1.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.f1.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub f2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f2.Click
        Quest = QDB(5, 1, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.f2.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.f2.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub f3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f3.Click
        Quest = QDB(5, 2, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.f3.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.f3.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub f4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f4.Click
        Quest = QDB(5, 3, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.f4.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.f4.Text
            form2.ShowDialog()
        End If
    End Sub
    Private Sub f5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f5.Click
        Quest = QDB(5, 4, 0)
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        If Quest.StartsWith("DD ") = True Then
            rtbLoad.AppendText(Mid(Quest, 4))
        Else
            rtbLoad.AppendText(Quest)
        End If
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        Dim form2 As New Form2
        form2.WebBrowser1.Navigate(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm")
        Me.f5.Enabled = False
        If Quest.StartsWith("DD ") = True Then
            Module1.Amt = ""
            Fishsticks.ShowDialog()
            form2.ShowDialog()
        Else
            Module1.Amt = Me.f5.Text
            form2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Copies the shared Team1 to Team6 values into the t1 to t6 labels. It runs on Activated and
    ''' on EnabledChanged, so values changed while a modal dialog owned focus show up when the board
    ''' regains focus.
    ''' </summary>
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.EnabledChanged
        t1.Text = Team1
        t2.Text = Team2
        t3.Text = Team3
        t4.Text = Team4
        t5.Text = Team5
        t6.Text = Team6
    End Sub

    ''' <summary>
    ''' Opens the options dialog with the current board state and, only when it returns OK, writes
    ''' the edited state back. Board buttons and dialog buttons are paired by name (a1 to btnA1 and
    ''' so on), and their state travels as a colour: LightGray for enabled and DarkGray for used.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.Click
        ' An enabled board button is shown as LightGray and a disabled one as DarkGray; the
        ' read-back below treats only DarkGray as disabled.
        If a1.Enabled = True Then
            Me.optionsDialog.btnA1.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnA1.BackColor = Color.DarkGray
        End If
        If a2.Enabled = True Then
            Me.optionsDialog.btnA2.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnA2.BackColor = Color.DarkGray
        End If
        If a3.Enabled = True Then
            Me.optionsDialog.btnA3.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnA3.BackColor = Color.DarkGray
        End If
        If a4.Enabled = True Then
            Me.optionsDialog.btnA4.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnA4.BackColor = Color.DarkGray
        End If
        If a5.Enabled = True Then
            Me.optionsDialog.btnA5.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnA5.BackColor = Color.DarkGray
        End If
        If b1.Enabled = True Then
            Me.optionsDialog.btnB1.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnB1.BackColor = Color.DarkGray
        End If
        If b2.Enabled = True Then
            Me.optionsDialog.btnB2.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnB2.BackColor = Color.DarkGray
        End If
        If b3.Enabled = True Then
            Me.optionsDialog.btnB3.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnB3.BackColor = Color.DarkGray
        End If
        If b4.Enabled = True Then
            Me.optionsDialog.btnB4.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnB4.BackColor = Color.DarkGray
        End If
        If b5.Enabled = True Then
            Me.optionsDialog.btnB5.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnB5.BackColor = Color.DarkGray
        End If
        If c1.Enabled = True Then
            Me.optionsDialog.btnC1.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnC1.BackColor = Color.DarkGray
        End If
        If c2.Enabled = True Then
            Me.optionsDialog.btnC2.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnC2.BackColor = Color.DarkGray
        End If
        If c3.Enabled = True Then
            Me.optionsDialog.btnC3.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnC3.BackColor = Color.DarkGray
        End If
        If c4.Enabled = True Then
            Me.optionsDialog.btnC4.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnC4.BackColor = Color.DarkGray
        End If
        If c5.Enabled = True Then
            Me.optionsDialog.btnC5.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnC5.BackColor = Color.DarkGray
        End If
        If d1.Enabled = True Then
            Me.optionsDialog.btnD1.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnD1.BackColor = Color.DarkGray
        End If
        If d2.Enabled = True Then
            Me.optionsDialog.btnD2.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnD2.BackColor = Color.DarkGray
        End If
        If d3.Enabled = True Then
            Me.optionsDialog.btnD3.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnD3.BackColor = Color.DarkGray
        End If
        If d4.Enabled = True Then
            Me.optionsDialog.btnD4.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnD4.BackColor = Color.DarkGray
        End If
        If d5.Enabled = True Then
            Me.optionsDialog.btnD5.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnD5.BackColor = Color.DarkGray
        End If
        If e1.Enabled = True Then
            Me.optionsDialog.btnE1.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnE1.BackColor = Color.DarkGray
        End If
        If e2.Enabled = True Then
            Me.optionsDialog.btnE2.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnE2.BackColor = Color.DarkGray
        End If
        If e3.Enabled = True Then
            Me.optionsDialog.btnE3.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnE3.BackColor = Color.DarkGray
        End If
        If e4.Enabled = True Then
            Me.optionsDialog.btnE4.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnE4.BackColor = Color.DarkGray
        End If
        If e5.Enabled = True Then
            Me.optionsDialog.btnE5.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnE5.BackColor = Color.DarkGray
        End If
        If f1.Enabled = True Then
            Me.optionsDialog.btnF1.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnF1.BackColor = Color.DarkGray
        End If
        If f2.Enabled = True Then
            Me.optionsDialog.btnF2.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnF2.BackColor = Color.DarkGray
        End If
        If f3.Enabled = True Then
            Me.optionsDialog.btnF3.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnF3.BackColor = Color.DarkGray
        End If
        If f4.Enabled = True Then
            Me.optionsDialog.btnF4.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnF4.BackColor = Color.DarkGray
        End If
        If f5.Enabled = True Then
            Me.optionsDialog.btnF5.BackColor = Color.LightGray
        Else
            Me.optionsDialog.btnF5.BackColor = Color.DarkGray
        End If
        ' Team names go into the dialog's text boxes so they can be edited; they are copied back
        ' only on OK.
        Me.optionsDialog.t1.Text = Team1
        Me.optionsDialog.t2.Text = Team2
        Me.optionsDialog.t3.Text = Team3
        Me.optionsDialog.t4.Text = Team4
        Me.optionsDialog.t5.Text = Team5
        Me.optionsDialog.t6.Text = Team6
        ' Module1.time is held in milliseconds and shown in seconds, so 30000 appears as 30 and
        ' 2500 as 2.5.
        Me.optionsDialog.time.Text = Module1.time / 1000
        ' The subtract flag chooses which of the two radio buttons starts checked; one of them is
        ' always set.
        If subtract = True Then
            Me.optionsDialog.rdoSubtract.Checked = True
        Else
            Me.optionsDialog.rdoDisable.Checked = True
        End If
        ' UIsetting 0, 1 and 2 map to the three radio buttons. Each is set or cleared separately,
        ' so a value outside 0 to 2 leaves all three unchecked.
        If UIsetting = 0 Then
            Me.optionsDialog.rdoUIshowalways.Checked = True
        Else
            Me.optionsDialog.rdoUIshowalways.Checked = False
        End If
        If UIsetting = 1 Then
            Me.optionsDialog.rdoUIshowonmouse.Checked = True
        Else
            Me.optionsDialog.rdoUIshowonmouse.Checked = False
        End If
        If UIsetting = 2 Then
            Me.optionsDialog.rdoUIdisable.Checked = True
        Else
            Me.optionsDialog.rdoUIdisable.Checked = False
        End If
        ' Any result other than OK, including closing the dialog, leaves the board, teams, timer
        ' and settings exactly as they were.
        If optionsDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The read-back tests only for DarkGray, so any other colour the dialog leaves on btnA1
        ' re-enables a1, including a button whose question has already been shown.
        If optionsDialog.btnA1.BackColor = Color.DarkGray Then
            a1.Enabled = False
        Else
            a1.Enabled = True
        End If
        If optionsDialog.btnA2.BackColor = Color.DarkGray Then
            a2.Enabled = False
        Else
            a2.Enabled = True
        End If
        If optionsDialog.btnA3.BackColor = Color.DarkGray Then
            a3.Enabled = False
        Else
            a3.Enabled = True
        End If
        If optionsDialog.btnA4.BackColor = Color.DarkGray Then
            a4.Enabled = False
        Else
            a4.Enabled = True
        End If
        If optionsDialog.btnA5.BackColor = Color.DarkGray Then
            a5.Enabled = False
        Else
            a5.Enabled = True
        End If
        If optionsDialog.btnB1.BackColor = Color.DarkGray Then
            b1.Enabled = False
        Else
            b1.Enabled = True
        End If
        If optionsDialog.btnB2.BackColor = Color.DarkGray Then
            b2.Enabled = False
        Else
            b2.Enabled = True
        End If
        If optionsDialog.btnB3.BackColor = Color.DarkGray Then
            b3.Enabled = False
        Else
            b3.Enabled = True
        End If
        If optionsDialog.btnB4.BackColor = Color.DarkGray Then
            b4.Enabled = False
        Else
            b4.Enabled = True
        End If
        If optionsDialog.btnB5.BackColor = Color.DarkGray Then
            b5.Enabled = False
        Else
            b5.Enabled = True
        End If
        If optionsDialog.btnC1.BackColor = Color.DarkGray Then
            c1.Enabled = False
        Else
            c1.Enabled = True
        End If
        If optionsDialog.btnC2.BackColor = Color.DarkGray Then
            c2.Enabled = False
        Else
            c2.Enabled = True
        End If
        If optionsDialog.btnC3.BackColor = Color.DarkGray Then
            c3.Enabled = False
        Else
            c3.Enabled = True
        End If
        If optionsDialog.btnC4.BackColor = Color.DarkGray Then
            c4.Enabled = False
        Else
            c4.Enabled = True
        End If
        If optionsDialog.btnC5.BackColor = Color.DarkGray Then
            c5.Enabled = False
        Else
            c5.Enabled = True
        End If
        If optionsDialog.btnD1.BackColor = Color.DarkGray Then
            d1.Enabled = False
        Else
            d1.Enabled = True
        End If
        If optionsDialog.btnD2.BackColor = Color.DarkGray Then
            d2.Enabled = False
        Else
            d2.Enabled = True
        End If
        If optionsDialog.btnD3.BackColor = Color.DarkGray Then
            d3.Enabled = False
        Else
            d3.Enabled = True
        End If
        If optionsDialog.btnD4.BackColor = Color.DarkGray Then
            d4.Enabled = False
        Else
            d4.Enabled = True
        End If
        If optionsDialog.btnD5.BackColor = Color.DarkGray Then
            d5.Enabled = False
        Else
            d5.Enabled = True
        End If
        If optionsDialog.btnE1.BackColor = Color.DarkGray Then
            e1.Enabled = False
        Else
            e1.Enabled = True
        End If
        If optionsDialog.btnE2.BackColor = Color.DarkGray Then
            e2.Enabled = False
        Else
            e2.Enabled = True
        End If
        If optionsDialog.btnE3.BackColor = Color.DarkGray Then
            e3.Enabled = False
        Else
            e3.Enabled = True
        End If
        If optionsDialog.btnE4.BackColor = Color.DarkGray Then
            e4.Enabled = False
        Else
            e4.Enabled = True
        End If
        If optionsDialog.btnE5.BackColor = Color.DarkGray Then
            e5.Enabled = False
        Else
            e5.Enabled = True
        End If
        If optionsDialog.btnF1.BackColor = Color.DarkGray Then
            f1.Enabled = False
        Else
            f1.Enabled = True
        End If
        If optionsDialog.btnF2.BackColor = Color.DarkGray Then
            f2.Enabled = False
        Else
            f2.Enabled = True
        End If
        If optionsDialog.btnF3.BackColor = Color.DarkGray Then
            f3.Enabled = False
        Else
            f3.Enabled = True
        End If
        If optionsDialog.btnF4.BackColor = Color.DarkGray Then
            f4.Enabled = False
        Else
            f4.Enabled = True
        End If
        If optionsDialog.btnF5.BackColor = Color.DarkGray Then
            f5.Enabled = False
        Else
            f5.Enabled = True
        End If
        ' The shared Team values are updated before the labels are refreshed below, so
        ' Form1_Activated later shows the same names.
        Team1 = optionsDialog.t1.Text
        Team2 = optionsDialog.t2.Text
        Team3 = optionsDialog.t3.Text
        Team4 = optionsDialog.t4.Text
        Team5 = optionsDialog.t5.Text
        Team6 = optionsDialog.t6.Text
        ' The seconds text is converted implicitly and scaled back to milliseconds: "20" gives
        ' 20000 and "1.5" gives 1500; text that cannot convert to a number raises a conversion
        ' error at this line.
        Module1.time = optionsDialog.time.Text * 1000
        ' Unchecking rdoSubtract stores False, which matches rdoDisable being checked, since the
        ' dialog is opened with one of the two set.
        If optionsDialog.rdoSubtract.Checked = True Then
            Module1.subtract = True
        Else
            Module1.subtract = False
        End If
        ' These three separate checks leave UIsetting unchanged if none of the radios is checked,
        ' for example after opening the dialog with a value outside 0 to 2.
        If optionsDialog.rdoUIshowalways.Checked = True Then
            UIsetting = 0
        End If
        If optionsDialog.rdoUIshowonmouse.Checked = True Then
            UIsetting = 1
        End If
        If optionsDialog.rdoUIdisable.Checked = True Then
            UIsetting = 2
        End If
        ' The labels are set here directly because closing the dialog may not raise the Activated
        ' event before the form repaints.
        t1.Text = Team1
        t2.Text = Team2
        t3.Text = Team3
        t4.Text = Team4
        t5.Text = Team5
        t6.Text = Team6
        ' Refresh repaints at once so the re-enabled or disabled buttons and new names appear
        ' immediately.
        Me.Refresh()
    End Sub

    Private Sub LoadRoutine()
        ' The relative name is resolved against the current working directory, so default.jp2 is
        ' found only when the program starts in the folder that holds it.
        Dim fi As New IO.FileInfo("default.jp2")
        If fi.Exists Then
            ' Loading as PlainText keeps each file line as one entry of rtbLoad.Lines, which the
            ' parsing below indexes by number.
            rtbLoad.LoadFile("default.jp2", RichTextBoxStreamType.PlainText)
        Else
            ' Without a default file, the user picks one; cancelling the picker ends the
            ' application because there is nothing to show.
            Dim ofd As New OpenFileDialog
            ofd.Filter = "Jeoparty Presentation|*.jp2"
            If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                rtbLoad.LoadFile(ofd.FileName, RichTextBoxStreamType.PlainText)
            Else
                End
            End If
        End If
        ' A header ending in "(Incomplete)]" is rejected before the exact-version check, so it
        ' gets its own message instead of the generic invalid-file one.
        If rtbLoad.Lines(0).EndsWith("(Incomplete)]") Then
            MsgBox("Incomplete Presentation File.  Please complete this presentation using the Jeoparty II Editor and try again.", MsgBoxStyle.Exclamation, "Sorry")
            End
        End If
        ' Only an exact match of the header string is accepted; anything else, including older
        ' headers, shows the message and ends the program.
        If rtbLoad.Lines(0) = "[Jeoparty II 2.8.0]" Then
            Text = rtbLoad.Lines(1) & " - Jeoparty!"
        Else
            MsgBox("Invalid Presentation File.  If you are using a presentation from an earlier version of Jeoparty (2.2.0 or 2.3.0), you may upgrade it inside the Jeoparty II Editor.", MsgBoxStyle.Exclamation, "Sorry")
            End
        End If
        Button1.Text = rtbLoad.Lines(2)
        Button2.Text = rtbLoad.Lines(3)
        Button3.Text = rtbLoad.Lines(4)
        Button4.Text = rtbLoad.Lines(5)
        Button5.Text = rtbLoad.Lines(6)
        Button6.Text = rtbLoad.Lines(7)
        ' An empty category name disables all five buttons in its column, so an unused category
        ' cannot be opened; those cells are still parsed and filled below.
        If Button1.Text = "" Then
            a1.Enabled = False
            a2.Enabled = False
            a3.Enabled = False
            a4.Enabled = False
            a5.Enabled = False
        End If
        If Button2.Text = "" Then
            b1.Enabled = False
            b2.Enabled = False
            b3.Enabled = False
            b4.Enabled = False
            b5.Enabled = False
        End If
        If Button3.Text = "" Then
            c1.Enabled = False
            c2.Enabled = False
            c3.Enabled = False
            c4.Enabled = False
            c5.Enabled = False
        End If
        If Button4.Text = "" Then
            d1.Enabled = False
            d2.Enabled = False
            d3.Enabled = False
            d4.Enabled = False
            d5.Enabled = False
        End If
        If Button5.Text = "" Then
            e1.Enabled = False
            e2.Enabled = False
            e3.Enabled = False
            e4.Enabled = False
            e5.Enabled = False
        End If
        If Button6.Text = "" Then
            f1.Enabled = False
            f2.Enabled = False
            f3.Enabled = False
            f4.Enabled = False
            f5.Enabled = False
        End If
        ' i4 is the row within a category, i5 the category index, i2 the first single pipe, i3 the
        ' first double pipe and i6 the pipe on the final line. i5 starts at its default of 0.
        Dim i, i2, i3, i4, i5, i6 As Integer
        ' Starting i4 at -1 lets the increment at the top of each pass produce rows 0 to 4.
        i4 = -1
        For i = 8 To 37
            i4 += 1
            ' IndexOf is zero-based, so i2 equals the number of characters before the first pipe.
            i2 = rtbLoad.Lines(i).IndexOf("|")
            i3 = rtbLoad.Lines(i).IndexOf("||")
            ' The question starts two characters after the first pipe and runs up to the double
            ' pipe. For "200|xABC||rest", i2 = 3 and i3 = 8, so Mid(line, 6, 3) gives "ABC"; text
            ' after the double pipe is not used here. A line with no single character between the
            ' two pipe markers gives a negative length, which Mid rejects.
            QDB(i5, i4, 0) = Mid(rtbLoad.Lines(i), i2 + 3, i3 - i2 - 2)
            ' Because i2 counts the characters before the pipe, Mid from position 1 with length i2
            ' returns exactly that prefix: "200" in the example above.
            QDB(i5, i4, 1) = Mid(rtbLoad.Lines(i), 1, i2)
            ' After the fifth row the category index moves on and the row resets, so each category
            ' gets exactly five cells.
            If i4 = 4 Then
                i5 += 1
                i4 = -1
            End If
        Next
        ' The final line uses the same layout as a cell: the text before the first pipe is the
        ' final category, and the question sits between two characters past that pipe and the
        ' double pipe.
        i6 = rtbLoad.Lines(38).IndexOf("|")
        FinalCat = Mid(rtbLoad.Lines(38), 1, i6)
        i2 = rtbLoad.Lines(38).IndexOf("||")
        ' With "Cat|xQ||", i6 = 3 and i2 = 6, so Mid(line, 6, 1) gives "Q".
        FinalQ = Mid(rtbLoad.Lines(38), i6 + 3, i2 - (i6 + 2))
        ' The final-round button is hidden only when both the category and the question are empty;
        ' one of them alone keeps it visible.
        If FinalQ = "" And FinalCat = "" Then
            Button7.Visible = False
        End If

        ' Each button caption is the text before the first pipe of its cell line, which the click
        ' handlers also pass on as Module1.Amt.
        a1.Text = QDB(0, 0, 1)
        a2.Text = QDB(0, 1, 1)
        a3.Text = QDB(0, 2, 1)
        a4.Text = QDB(0, 3, 1)
        a5.Text = QDB(0, 4, 1)
        b1.Text = QDB(1, 0, 1)
        b2.Text = QDB(1, 1, 1)
        b3.Text = QDB(1, 2, 1)
        b4.Text = QDB(1, 3, 1)
        b5.Text = QDB(1, 4, 1)
        c1.Text = QDB(2, 0, 1)
        c2.Text = QDB(2, 1, 1)
        c3.Text = QDB(2, 2, 1)
        c4.Text = QDB(2, 3, 1)
        c5.Text = QDB(2, 4, 1)
        d1.Text = QDB(3, 0, 1)
        d2.Text = QDB(3, 1, 1)
        d3.Text = QDB(3, 2, 1)
        d4.Text = QDB(3, 3, 1)
        d5.Text = QDB(3, 4, 1)
        e1.Text = QDB(4, 0, 1)
        e2.Text = QDB(4, 1, 1)
        e3.Text = QDB(4, 2, 1)
        e4.Text = QDB(4, 3, 1)
        e5.Text = QDB(4, 4, 1)
        f1.Text = QDB(5, 0, 1)
        f2.Text = QDB(5, 1, 1)
        f3.Text = QDB(5, 2, 1)
        f4.Text = QDB(5, 3, 1)
        f5.Text = QDB(5, 4, 1)
    End Sub

    ''' <summary>
    ''' Opens the fixed web address through the shell's default handler for that kind of link.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://jordanellis.example/?jeoparty")
    End Sub

    ''' <summary>
    ''' Acts as a one-shot: the first tick disposes PictureBox1 and stops the timer, so the disposed
    ''' control is never touched again by a later tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox1.Dispose()
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Starts the final round: Quest takes the final question parsed by LoadRoutine, the button is
    ''' disabled so the round runs once, and Module1.Amt is cleared before the modal
    ''' Module1.FinalForm opens, as with a daily-double cell.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Quest = FinalQ
        Button7.Enabled = False
        Module1.Amt = ""
        Module1.FinalForm.ShowDialog()
    End Sub

End Class
