''' <summary>
''' The error dialog that Check shows when the board has faults. Yes saves the board as
''' incomplete; No saves nothing.
''' </summary>
Public Class Dialog1

End Class
