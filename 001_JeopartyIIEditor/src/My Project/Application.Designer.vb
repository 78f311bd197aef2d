Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Jeoparty_II_Editor.Form1
            AddHandler System.Windows.Forms.Application.Idle, AddressOf EnableAfterModal
        End Sub

        ''' <summary>
        ''' Mono leaves the other forms disabled when a modal form is hidden rather than closed, as
        ''' the clue screen is, so they are enabled again once no modal form shows.
        ''' </summary>
        Private Sub EnableAfterModal(ByVal sender As Object, ByVal e As System.EventArgs)
            For Each f As System.Windows.Forms.Form In OpenForms
                If f.Modal AndAlso f.Visible Then Return
            Next
            For Each f As System.Windows.Forms.Form In OpenForms
                f.Enabled = True
            Next
        End Sub
    End Class
End Namespace
