Module Module1

    ''' <summary>
    ''' The game's shared state: the clue on show, its points (or the typed wager) and the team
    ''' last picked on the clue screen.
    ''' </summary>
    Public Quest As String
    Public Amt As String
    Public LastTeam As Integer

    ''' <summary>
    ''' The final round's category, "||USED|/" once its clue is shown, and the one Final form
    ''' that the final round and the clue screen share.
    ''' </summary>
    Public FinalCat As String
    Public FinalForm As New Final

    ''' <summary>
    ''' The team scores.
    ''' </summary>
    Public Team1, Team2, Team3, Team4, Team5, Team6 As Integer

    ''' <summary>
    ''' Options: team-panel mode (0 show always, 1 show on mouse over, 2 disable), subtraction
    ''' for Incorrect, and the clue screen's time in ms.
    ''' </summary>
    Public UIsetting As Integer
    Public subtract As Boolean
    Public time As Integer = 10000
End Module
