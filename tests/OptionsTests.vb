Imports FlagScholar.My

''' <summary>Options, the button maker and the high-score eraser (jobs J8, J9, J10).</summary>
Public Class OptionsTests

    ''' <summary>Presses a button of the open message box by its text.</summary>
    Private Shared Function Answer(ByVal text As String) As Boolean
        For Each f As Form In System.Windows.Forms.Application.OpenForms
            Dim myButton As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = text)
            If myButton IsNot Nothing Then
                myButton.PerformClick()
                Return True
            End If
        Next
        Return False
    End Function

    <Fact>
    Public Sub OptionsOpensTheButtonMakerAndTheEraserAndTogglesStates()
        Dim menu As New mainmenu
        Dim options As Form4 = Nothing
        Dim wasOn As Boolean = statesProvincesOn
        Run(menu, MenuScript(menu).Act(
            Sub()
                Raise(menu, "mainmenu_MouseMove", Mouse(50, 130))
                Raise(menu, "mainmenu_MouseUp", Mouse(50, 130))
            End Sub) _
            .Wait(Function() Open(Of Form4)() IsNot Nothing AndAlso Open(Of Form4)().Visible).Act(
            Sub()
                options = Open(Of Form4)()
                Raise(options, "PictureBox3_MouseUp", Mouse(1, 1))
                Assert.Equal(Not wasOn, statesProvincesOn)
                Raise(options, "PictureBox1_MouseUp", Mouse(1, 1))
            End Sub) _
            .Wait(Function() Open(Of buttonmakerForm1)() IsNot Nothing AndAlso Open(Of buttonmakerForm1)().Visible).Act(
            Sub()
                Dim maker As buttonmakerForm1 = Open(Of buttonmakerForm1)()
                Assert.Equal(myFontname & " " & myFontSize & " pt", maker.Label1.Text)
                ' a fast drag past the start of the opacity track still reads the knob's end
                Raise(maker, "PictureBox7_MouseDown", Mouse(4, 4))
                Raise(maker, "PictureBox7_MouseMove", Mouse(-400, 4))
                Raise(maker, "PictureBox7_MouseUp", Mouse(-400, 4))
                Assert.Equal(0L, myOpa)
                Raise(maker, "shapePicArray_MouseUp", Mouse(1, 1), maker.shapePicArray(2))
                Raise(maker, "texturePicArray_MouseUp", Mouse(1, 1), maker.texturePicArray(3))
                Raise(maker, "bevelPicArray_MouseUp", Mouse(1, 1), maker.bevelPicArray(4))
                Raise(maker, "Form1_KeyDown", Key(Keys.Escape))
            End Sub) _
            .Wait(Function() Open(Of buttonmakerForm1)() Is Nothing).Act(Sub() Raise(options, "PictureBox2_MouseUp", Mouse(1, 1))) _
            .Wait(Function() Open(Of editHS)() IsNot Nothing AndAlso Open(Of editHS)().Visible).Act(Sub() Open(Of editHS)().Button2.PerformClick()) _
            .Wait(Function() Open(Of editHS)() Is Nothing).Act(Sub() Raise(options, "PictureBox4_MouseUp", Mouse(1, 1))) _
            .Wait(Function() Open(Of Form4)() Is Nothing).Act(Sub() menu.Close()))
        Settings.Reload()
        Assert.Equal(2, Settings.myShapeType)
        Assert.Equal(3, Settings.myTextureType)
        Assert.Equal(4, Settings.myBevelType)
    End Sub

    <Fact>
    Public Sub APresetIsSavedUnderANameReadBackAndDeleted()
        scalingX = 1
        myStorageArea = IO.Path.Combine(IO.Path.GetTempPath(), "fs-preset-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(myStorageArea)
        Dim presets As String = myStorageArea & "/presets.dat"
        Dim maker As New buttonmakerForm1
        Run(maker, New Script().Wait(Function() maker.Visible).Act(
            Sub()
                Raise(maker, "shapePicArray_MouseUp", Mouse(1, 1), maker.shapePicArray(1))
                Raise(maker, "PictureBox17_MouseUp", Mouse(1, 1))
            End Sub) _
            .Wait(Function() Open(Of ButtonName)() IsNot Nothing AndAlso Open(Of ButtonName)().Visible).Act(
            Sub()
                Dim myName As ButtonName = Open(Of ButtonName)()
                myName.TextBox1.Text = "blue sky"
                myName.TextBox1.SelectionStart = 8
                myName.TextBox1.SelectedText = "!"
                Assert.Equal("blue sky", myName.TextBox1.Text)
                myName.Button1.PerformClick()
            End Sub) _
            .Wait(Function() Open(Of ButtonName)() Is Nothing).Act(Sub() maker.Close()))
        Assert.Contains("blue sky", IO.File.ReadAllLines(presets))

        myShapeType = 0
        maker = New buttonmakerForm1
        Run(maker, New Script().Wait(Function() maker.Visible).Act(
            Sub()
                Dim myPresets() As PresetButtons = myPresetButtons
                Dim k As Integer = Array.FindIndex(myPresets, Function(p) p.myName = "blue sky")
                Assert.Equal(1, myPresets(k).shapetype)
                Raise(maker, "presetPics_MouseUp", Mouse(1, 1), CType(Field(maker, "presetPics"), PictureBox())(k))
                Assert.Equal(1, myShapeType)
                Raise(maker, "PictureBox16_MouseUp", Mouse(1, 1))
                maker.Close()
            End Sub))
        Assert.DoesNotContain("blue sky", IO.File.ReadAllLines(presets))
    End Sub

    <Fact>
    Public Sub TheEraserClearsOneRegionOfOneModeOnOkOnly()
        myStorageArea = IO.Path.Combine(IO.Path.GetTempPath(), "fs-erase-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(myStorageArea)
        myGame = "keyboard"
        RegionChosen = "USA"
        saveHighScore("kim", 70)
        myGame = "mouse"
        saveHighScore("ann", 30)
        RegionChosen = "Canada"
        saveHighScore("cy", 90)
        Dim mouseFile As Byte() = IO.File.ReadAllBytes(myStorageArea & "/gamedata.dat")

        Dim eraser As New editHS
        Run(eraser, New Script().Wait(Function() eraser.Visible).Act(Sub() eraser.Button4.PerformClick()) _
            .Wait(Function() Answer("Yes")).Wait(Function() HighScoreList(1, 0) = "").Act(Sub() eraser.Button2.PerformClick()))
        Assert.Equal(mouseFile, IO.File.ReadAllBytes(myStorageArea & "/gamedata.dat"))

        eraser = New editHS
        Run(eraser, New Script().Wait(Function() eraser.Visible).Act(Sub() eraser.Button3.PerformClick()) _
            .Wait(Function() Answer("Yes")).Wait(Function() HighScoreList(0, 0) = "").Act(Sub() eraser.Button1.PerformClick()))
        Assert.Equal("mouse", myGame)
        RegionChosen = "USA"
        Assert.True(isHighScore(0))
        Dim reader As New editHS
        Raise(reader, "editHS_Load")
        Raise(reader, "ReadHighScores2")
        Assert.Equal("", HighScoreList(0, 0))
        Assert.Equal("cy:90", HighScoreList(1, 0))
        myGame = "keyboard"
        Raise(reader, "ReadHighScores2")
        Assert.Equal("kim:70", HighScoreList(0, 0))
    End Sub
End Class
