''' <summary>
''' Stand-in for the outside HtmlEditorControl that the editor's Rich Text Dialog hosts; no
''' package registry serves it. It is a plain text box that holds the HTML source: the user types
''' the markup, InnerHtml reads it back with CRLF line ends and sets it as it is, and InnerText
''' sets text, encoded as HTML.
''' </summary>
Public Class HtmlEditorControl
    Inherits System.Windows.Forms.TextBox

    Public Sub New()
        Multiline = True
        AcceptsReturn = True
        ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    End Sub

    Public Property InnerHtml() As String
        Get
            Return Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property

    Public WriteOnly Property InnerText() As String
        Set(ByVal value As String)
            Text = System.Net.WebUtility.HtmlEncode(value)
        End Set
    End Property
End Class
