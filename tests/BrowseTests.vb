''' <summary>Browse: the world map (job J6).</summary>
Public Class BrowseTests

    Private Shared Function Country(ByVal name As String) As Integer
        initCountries()
        Return Array.FindIndex(myCountries, Function(c) c.name = name)
    End Function

    ''' <summary>Moves the pointer over the world point (x, y) of the map box.</summary>
    Private Shared Sub Hover(ByVal map As mapForm, ByVal x As Integer, ByVal y As Integer)
        Dim revZoom As Double = CDbl(Field(map, "revZoom"))
        Raise(map, "PictureBox1_MouseMove", New MouseEventArgs(MouseButtons.None, 0, CInt(396 + (x - CInt(Field(map, "cmX"))) / revZoom), CInt(200 + (y - CInt(Field(map, "cmY"))) / revZoom), 0))
    End Sub

    Private Shared Function Started(ByVal map As mapForm) As Boolean
        If map Is Nothing OrElse Not map.Visible Then Return False
        If CBool(Field(map, "justStarted")) Then Raise(map, "mapForm_Activated")
        Return True
    End Function

    <Fact>
    Public Sub BrowseOpensTheMapWhereAHoveredCountryIsSelectedOnRelease()
        Dim menu As New mainmenu
        Dim map As mapForm = Nothing
        mpIndexSelected = Country("France")
        statesProvincesOn = True
        Dim myScript As Script = MenuScript(menu).Act(
            Sub()
                Raise(menu, "PictureBox5_MouseUp", Mouse(1, 1))
                Raise(menu, "mainmenu_MouseMove", Mouse(470, 170))
                Raise(menu, "mainmenu_MouseUp", Mouse(470, 170))
            End Sub) _
            .Wait(Function() Started(Open(Of mapForm)())).Act(
            Sub()
                map = Open(Of mapForm)()
                Assert.Null(myform10)
                Assert.Equal("France", map.Label1.Text)
                Dim germany As Integer = Country("Germany")
                Hover(map, myCountries(germany).centerX, myCountries(germany).centerY)
                Assert.Equal(germany, map.newCountrySelected)
                Assert.Equal(Cursors.Hand, map.Cursor)
                Raise(map, "PictureBox1_MouseUp", Mouse(1, 1))
                Assert.Equal("Germany", map.Label1.Text)
                Assert.Equal(myCountries(germany).Capital, map.Label2.Text)
            End Sub)
        ' info, map, info, map: each click returns, then the form paints
        Dim myClicks As Integer
        For i As Integer = 1 To 4
            Dim myClick As Integer = i
            myScript.Act(Sub()
                             Raise(map, If(myClick Mod 2 = 1, "PictureBox4_Click", "PictureBox5_Click"))
                             myClicks = myClick
                         End Sub) _
                .Wait(Function() myClicks = myClick).Act(
                Sub()
                    map.Refresh()
                    Assert.Same(map, Open(Of mapForm)())
                    Assert.Equal(myClick Mod 2 = 1, map.FlowLayoutPanel1.Visible)
                    Assert.True(map.PictureBox1.Visible)
                End Sub)
        Next
        Run(menu, myScript.Act(Sub() Raise(map, "Form1_KeyDown", Key(Keys.Escape))) _
            .Wait(Function() Open(Of mapForm)() Is Nothing AndAlso menu.Visible).Act(Sub() menu.Close()))
    End Sub

    <Fact>
    Public Sub OffTheMapOrOnNoCountryKeepsTheSelectionAndStatesSwitchTheTiles()
        scalingX = 1
        Dim map As New mapForm
        Dim texas As Integer = Country("Texas")
        mpIndexSelected = Country("Oklahoma")
        Run(map, New Script().Wait(Function() Started(map)).Act(
            Sub()
                Dim before As Integer = map.newCountrySelected
                statesProvincesOn = False
                Hover(map, myCountries(texas).centerX, myCountries(texas).centerY)
                Assert.Equal(before, map.newCountrySelected)
                Assert.Equal(Cursors.Default, map.Cursor)
                statesProvincesOn = True
                Hover(map, myCountries(texas).centerX, myCountries(texas).centerY)
                Assert.Equal(texas, map.newCountrySelected)
                Hover(map, myCountries(texas).centerX, 24 * 256 + 100)
                Assert.Equal(texas, map.newCountrySelected)
                Assert.Equal(Cursors.Hand, map.Cursor)
                Raise(map, "PictureBox2_MouseUp", Mouse(1, 1))
            End Sub))
    End Sub
End Class
