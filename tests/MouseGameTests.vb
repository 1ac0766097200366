''' <summary>The mouse game, its high-score save and the trial count (jobs J3, J4).</summary>
Public Class MouseGameTests

    Private Shared Sub ClickAnswer(ByVal game As Form1, ByVal right As Boolean)
        Dim myName As String = myCountries(CType(Field(game, "myTurns"), Integer())(CInt(Field(game, "myTurn")))).name
        Dim myBox As PictureBox = CType(Field(game, "myButtons"), PictureBox()).First(Function(b) (CStr(b.Tag) = myName) = right)
        Raise(game, "Answer_MouseUp", Mouse(5, 5), myBox)
    End Sub

    <Fact>
    Public Sub ARegionOpensTheGameWhichScoresAndSavesAHighScore()
        Dim menu As New mainmenu
        Dim game As Form1 = Nothing
        Dim turns As Integer
        Dim myScript As Script = MenuScript(menu).Act(
            Sub()
                Raise(menu, "PictureBox2_MouseUp", Mouse(1, 1))
                Raise(menu, "mainmenu_MouseMove", Mouse(200, 140))
                Raise(menu, "mainmenu_MouseUp", Mouse(200, 140))
            End Sub) _
            .Wait(Function() Open(Of Form1)() IsNot Nothing AndAlso Open(Of Form1)().Visible) _
            .Act(Sub()
                     game = Open(Of Form1)()
                     Dim loading As Form10 = myform10
                     Raise(game, "Form1_Activated")
                     Assert.DoesNotContain(loading, Application.OpenForms.Cast(Of Form)())
                     turns = CType(Field(game, "myTurns"), Integer()).Length
                     Assert.Equal(flagCanada.OrderBy(Function(c) c), CType(Field(game, "myTurns"), Integer()).OrderBy(Function(c) c))
                     ClickAnswer(game, True)
                 End Sub) _
            .SeesPopup(Of correctForm2)() _
            .Wait(Function() CInt(Field(game, "myTurn")) = 1) _
            .Act(Sub()
                     Assert.Equal(10, myScore)
                     Assert.Null(Open(Of correctForm2)())
                     ClickAnswer(game, False)
                 End Sub) _
            .Wait(Function() CInt(Field(game, "myTurn")) = 2) _
            .Act(Sub()
                     Assert.Equal(10, myScore)
                     Assert.Null(Open(Of inCorrectForm)())
                 End Sub)
        For k As Integer = 2 To flagCanada.Length - 1
            Dim myTurn As Integer = k
            myScript.Act(Sub() ClickAnswer(game, True)).Wait(Function() CInt(Field(game, "myTurn")) = myTurn + 1 OrElse Open(Of ButtonName)() IsNot Nothing)
        Next
        myScript.Wait(Function() Open(Of ButtonName)() IsNot Nothing).Act(
            Sub()
                Open(Of ButtonName)().TextBox1.Text = "tester"
                Open(Of ButtonName)().Button1.PerformClick()
            End Sub) _
            .Wait(Function() Open(Of Form1)() Is Nothing AndAlso menu.Visible) _
            .Act(Sub() menu.Close())
        Run(menu, myScript)
        Dim score As Integer = (turns - 1) * 10
        Assert.Equal(score, myScore)

        Dim board As New HighscoreShow
        Run(board, New Script().Wait(Function() board.Visible).Act(
            Sub()
                Raise(board, "Timer1_Tick")
                Assert.Equal("tester", CType(Field(board, "nameArray"), String())(0))
                Assert.Equal(CStr(score), CType(Field(board, "scoreArray"), String())(0))
                board.Close()
            End Sub))
    End Sub

    <Fact>
    Public Sub TheSaveKeepsTheTenBestOfOneRegionInOneMode()
        myStorageArea = IO.Path.Combine(IO.Path.GetTempPath(), "fs-save-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(myStorageArea)
        myGame = "keyboard"
        RegionChosen = "USA"
        saveHighScore("Kim", 70)
        myGame = "mouse"
        RegionChosen = "World"
        saveHighScore("Wu", 5)
        RegionChosen = "USA"
        For i As Integer = 1 To 11
            saveHighScore("P" & i, i * 10)
        Next
        Assert.False(isHighScore(15))
        Assert.True(isHighScore(25))

        Dim eraser As New editHS
        Raise(eraser, "editHS_Load")
        Raise(eraser, "ReadHighScores2")
        Assert.Equal("P11:110", HighScoreList(0, 0))
        Assert.Equal("P2:20", HighScoreList(0, 9))
        Assert.Equal("Wu:5", HighScoreList(8, 0))
        myGame = "keyboard"
        Raise(eraser, "ReadHighScores2")
        Assert.Equal("Kim:70", HighScoreList(0, 0))
        Assert.Equal("", HighScoreList(0, 1))
    End Sub

    <Fact>
    Public Sub ThreePlaysOfARegionPassAndTheFourthIsRefused()
        Dim menu As New mainmenu
        Dim refused As String = ""
        Run(menu, MenuScript(menu).Act(
            Sub()
                Raise(menu, "PictureBox2_MouseUp", Mouse(1, 1))
                Raise(menu, "mainmenu_MouseMove", Mouse(150, 200))
                Assert.Equal("USA", Field(menu, "myRegionSelection"))
                Assert.True(menu.RunsGoodHiddenFolder())
                Assert.True(menu.RunsGoodHiddenFolder())
                Assert.True(menu.RunsGoodHiddenFolder())
                Assert.False(menu.RunsGoodHiddenFolder())
                Raise(menu, "mainmenu_MouseUp", Mouse(150, 200))
            End Sub) _
            .Wait(Function() Open(Of splash1b)() IsNot Nothing).Act(
            Sub()
                refused = Open(Of splash1b)().lblInfo.Text
                Open(Of splash1b)().cmdTry.PerformClick()
            End Sub) _
            .Wait(Function() menu.Visible AndAlso Open(Of splash1b)() Is Nothing).Act(
            Sub()
                Assert.Null(Open(Of Form1)())
                Assert.Null(Open(Of Form10)())
                Raise(menu, "mainmenu_MouseMove", Mouse(470, 170))
                Assert.Equal("Europe", Field(menu, "myRegionSelection"))
                Assert.True(menu.RunsGoodHiddenFolder())
                menu.Close()
            End Sub))
        Assert.NotEqual("", refused)
    End Sub
End Class
