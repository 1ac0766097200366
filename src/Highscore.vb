''' <summary>
''' Pairs a player name with a score. Comparison uses the score alone, so a sort orders entries
''' lowest score first and treats equal scores as equal whatever the names.
''' </summary>
Public Class Highscore
    Implements IComparable(Of Highscore)
    Public PlayerName As String
    Public PlayerScore As Integer

    Public Sub New(ByVal name As String, ByVal score As Integer)
        PlayerName = name
        PlayerScore = score
    End Sub

    Public Function CompareTo(ByVal other As Highscore) As Integer Implements IComparable(Of Highscore).CompareTo
        Dim i As Integer
        i = PlayerScore.CompareTo(other.PlayerScore)
        Return i
    End Function

    Public Overrides Function ToString() As String
        ' Pads after the colon to 20 minus the name length: "Ann" gets 17 spaces; names of 20 or
        ' more characters get none.
        Return PlayerName & ":" & Space(Math.Max(0, 20 - Len(PlayerName))) & PlayerScore.ToString
    End Function

    Public Function toMyNameArray() As String
        Return PlayerName
    End Function
    Public Function toMyScoreArray() As String
        Return CStr(PlayerScore)
    End Function

End Class
