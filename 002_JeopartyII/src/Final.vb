' Shows the final-round category on load; clicking it marks the category used, writes Quest into
' an HTML page in the internet cache folder, shows that page in a modal Form2 browser, then
' closes.
Option Strict On
Option Explicit On

Public Class Final
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        'used
        FinalCat = "||USED|/"
        Dim loadForm As Form2 = New Form2

        ' build display
        rtbLoad.Text = "<body bgcolor='000080'><center><table height='100%' width='100%'><tr><td valign='middle'><font face='Microsoft Sans Serif' size='45pt' color='FFFF80'><center>"
        rtbLoad.AppendText(Quest)

        ' actually save file
        rtbLoad.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm", RichTextBoxStreamType.PlainText)
        loadForm.WebBrowser1.Navigate((Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\jp2_view.htm"))

        ' show form
        loadForm.ShowDialog()
        loadForm.Dispose()

        Me.Close()
    End Sub

    Private Sub Final_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = FinalCat 'get category for game
    End Sub
End Class
