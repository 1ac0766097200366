''' <summary>The keyboard game (job J5).</summary>
Public Class KeyboardGameTests

    Private Shared Sub Type(ByVal game As keyboardForm, ByVal text As String)
        game.TextBox1.Text = text
        Raise(game, "TextBox1_KeyDown", Key(Keys.Enter), game.TextBox1)
    End Sub

    Private Shared Function Answer(ByVal game As keyboardForm) As String
        Return myCountries(CType(Field(game, "myTurns"), Integer())(CInt(Field(game, "myTurn")))).name
    End Function

    <Fact>
    Public Sub TypedNamesAreJudgedAndTheScoreGoesToTheKeyboardFile()
        Dim menu As New mainmenu
        Dim game As keyboardForm = Nothing
        Dim myScript As Script = MenuScript(menu).Act(
            Sub()
                Raise(menu, "PictureBox3_MouseUp", Mouse(1, 1))
                Raise(menu, "mainmenu_MouseMove", Mouse(200, 140))
                Raise(menu, "mainmenu_MouseUp", Mouse(200, 140))
            End Sub) _
            .Wait(Function() Open(Of keyboardForm)() IsNot Nothing AndAlso Open(Of keyboardForm)().Visible) _
            .Act(Sub()
                     game = Open(Of keyboardForm)()
                     Raise(game, "keyboardForm_Activated")
                     Type(game, UCase(Answer(game)))
                 End Sub) _
            .Wait(Function() CInt(Field(game, "myTurn")) = 1) _
            .Act(Sub()
                     Assert.Equal(10, myScore)
                     Assert.Null(Open(Of correctForm2)())
                     Type(game, "Atlantis")
                 End Sub) _
            .SeesPopup(Of inCorrectForm)() _
            .Wait(Function() CInt(Field(game, "myTurn")) = 2) _
            .Act(Sub()
                     Assert.Equal(10, myScore)
                     Assert.Null(Open(Of inCorrectForm)())
                     Type(game, "")
                     Assert.Equal(2, Field(game, "myTurn"))
                     Raise(game, "keyboardForm_KeyDown", Key(Keys.F1))
                 End Sub) _
            .Wait(Function() Open(Of keyboardHelp)() IsNot Nothing AndAlso Open(Of keyboardHelp)().Visible) _
            .Act(Sub() Raise(Open(Of keyboardHelp)(), "PictureBox1_MouseUp", Mouse(1, 1))) _
            .Wait(Function() Open(Of keyboardHelp)() Is Nothing)
        For k As Integer = 2 To flagCanada.Length - 1
            Dim myTurn As Integer = k
            myScript.Act(Sub() Type(game, Answer(game))).Wait(Function() CInt(Field(game, "myTurn")) = myTurn + 1 OrElse Open(Of ButtonName)() IsNot Nothing)
        Next
        myScript.Wait(Function() Open(Of ButtonName)() IsNot Nothing).Act(
            Sub()
                Open(Of ButtonName)().TextBox1.Text = "keys"
                Open(Of ButtonName)().Button1.PerformClick()
            End Sub) _
            .Wait(Function() Open(Of keyboardForm)() Is Nothing AndAlso menu.Visible) _
            .Act(Sub() menu.Close())
        Run(menu, myScript)
        Dim score As Integer = (flagCanada.Length - 1) * 10

        Dim eraser As New editHS
        Raise(eraser, "editHS_Load")
        myGame = "keyboard"
        Raise(eraser, "ReadHighScores2")
        Assert.Equal("keys:" & score, HighScoreList(1, 0))
        myGame = "mouse"
        Raise(eraser, "ReadHighScores2")
        Assert.DoesNotContain(HighScoreList.Cast(Of String)(), Function(l) l.StartsWith("keys"))
    End Sub
End Class
