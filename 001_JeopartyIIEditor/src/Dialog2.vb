''' <summary>
''' HTML help, opened by the note picture and the "HTML Help" link.
''' </summary>
Public Class Dialog2

End Class
