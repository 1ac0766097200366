Imports FlagScholar.My

''' <summary>Start, main menu, help and high scores (jobs J1, J2, J7, J11).</summary>
Public Class MenuTests

    <Fact>
    Public Sub StartShowsSplashThenLicenceThenTheMenu()
        Dim menu As New mainmenu
        Dim sawSplash As Boolean
        Dim licence As String = ""
        Run(menu, New Script().Wait(Function() Open(Of showsplash)() IsNot Nothing).Act(Sub() sawSplash = True) _
            .Wait(Function() Open(Of splash1b)() IsNot Nothing AndAlso Open(Of showsplash)() Is Nothing) _
            .Act(Sub()
                     licence = Open(Of splash1b)().lblInfo.Text
                     Open(Of splash1b)().cmdRefgister.PerformClick()
                 End Sub) _
            .Wait(Function() menu.Visible) _
            .Act(Sub() Raise(menu, "mainmenu_KeyDown", Key(Keys.Escape))))
        Assert.True(sawSplash)
        Assert.NotEqual("", licence)
        Assert.NotEqual("", strMsg)
        Assert.Equal(1.0F, scalingX)
        Assert.Equal(New Size(1024, 768), menu.Size)
        Assert.True(IO.Directory.Exists(myStorageArea))
        Assert.Equal("USA", myCountries(1).name)
        Assert.False(menu.Visible)
    End Sub

    <Fact>
    Public Sub HoverSelectsAnItemAndTheTickBoxesKeepTheGameType()
        Dim menu As New mainmenu
        Run(menu, MenuScript(menu).Act(
            Sub()
                Raise(menu, "mainmenu_MouseMove", Mouse(900, 130))
                Assert.Equal("Help", Field(menu, "myRegionSelection"))
                Assert.Equal(Cursors.Hand, menu.Cursor)
                ' a colour that no item has keeps the selection
                CType(Field(menu, "myColRef"), Bitmap).SetPixel(600, 500, Color.FromArgb(255, 1, 2, 3))
                Raise(menu, "mainmenu_MouseMove", Mouse(600, 500))
                Assert.Equal("Help", Field(menu, "myRegionSelection"))
                Raise(menu, "mainmenu_MouseMove", Mouse(450, 280))
                Assert.Equal("Africa", RegionChosen)
                ' the background colour clears it
                Raise(menu, "mainmenu_MouseMove", Mouse(700, 450))
                Assert.Equal("", Field(menu, "myRegionSelection"))
                Assert.Equal(Cursors.Default, menu.Cursor)
                Raise(menu, "PictureBox3_MouseUp", Mouse(1, 1))
                Settings.Reload()
                Assert.Equal("keyboard", Settings.gameType)
                Raise(menu, "PictureBox2_MouseUp", Mouse(1, 1))
                Settings.Reload()
                Assert.Equal("mouse", Settings.gameType)
                menu.Close()
            End Sub))
    End Sub

    <Fact>
    Public Sub HelpTurnsItsPagesAndCloses()
        scalingX = 1
        Dim myHelp As New Help
        Run(myHelp, New Script().Wait(Function() myHelp.PictureBox1.Visible).Act(
            Sub()
                Assert.Equal(1, Field(myHelp, "whichPage"))
                Raise(myHelp, "PictureBox1_MouseUp", Mouse(1, 1))
                Assert.Equal(2, Field(myHelp, "whichPage"))
                Raise(myHelp, "PictureBox1_MouseUp", Mouse(1, 1))
                Assert.Equal(1, Field(myHelp, "whichPage"))
                Raise(myHelp, "PictureBox2_MouseUp", Mouse(1, 1))
            End Sub))
        Assert.False(myHelp.Visible)
    End Sub

    <Fact>
    Public Sub HighScoresShowAFileInTheFormatTheEraserWrites()
        scalingX = 1
        myStorageArea = IO.Path.Combine(IO.Path.GetTempPath(), "fs-hs-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(myStorageArea)
        Dim eraser As New editHS
        Raise(eraser, "editHS_Load")
        HighScoreList = New String(8, 9) {}
        For i As Integer = 0 To 8
            For j As Integer = 0 To 9
                HighScoreList(i, j) = ""
            Next
        Next
        HighScoreList(0, 0) = "Ann:30"
        HighScoreList(0, 1) = "Bob:50"
        HighScoreList(1, 0) = "Cy:90"
        myGame = "mouse"
        Raise(eraser, "WriteHighScores2")
        Dim board As New HighscoreShow
        ' Load fades the board in with DoEvents and starts Timer1 after that, so Close waits for the timer
        Run(board, New Script().Wait(Function() board.Visible AndAlso board.Timer1.Enabled).Act(
            Sub()
                Assert.Equal({"Bob", "Ann", Nothing}, CType(Field(board, "nameArray"), String()).Take(3))
                Assert.Equal({"50", "30"}, CType(Field(board, "scoreArray"), String()).Take(2))
                board.Button1.PerformClick()
            End Sub))
    End Sub
End Class
