''' <summary>
''' Print preview window that prints its web browser's content on request and takes its caption from
''' the title box on Form1.
''' </summary>
Public Class Form2

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        WebBrowser1.Print()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Uses Form1's default instance, so the caption is whatever that title box holds when this
        ' window loads.
        Me.Text = Form1.txtTitle.Text & " - Print Preview"
    End Sub
End Class
