''' <summary>
''' The mouse game: each turn shows a flag of the chosen region and four answer buttons drawn in the
''' saved button style; a click on the right name scores 10. After the last country a top-ten score
''' is saved under the player's name.
''' </summary>
Public Class Form1
    Dim myTurns() As Integer
    Dim myTurn As Integer
    Dim myButtons() As PictureBox

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(CInt(1024 * scalingX), CInt(768 * scalingX))
        Label1.SetBounds(CInt(40 * scalingX), CInt(40 * scalingX), CInt(300 * scalingX), CInt(30 * scalingX))
        PictureBox1.SetBounds(CInt(262 * scalingX), CInt(140 * scalingX), CInt(500 * scalingX), CInt(300 * scalingX))
        myButtons = New PictureBox() {PictureBox2, PictureBox3, PictureBox4, PictureBox5}
        For i As Integer = 0 To 3
            myButtons(i).SetBounds(CInt((222 + i * 150) * scalingX), CInt(560 * scalingX), CInt(120 * scalingX), CInt(60 * scalingX))
        Next

        'the saved button style, as buttonmakerForm1 loads it
        myShapeType = My.Settings.myShapeType
        myTextureType = My.Settings.myTextureType
        myBevelType = My.Settings.myBevelType
        myHue1 = My.Settings.myHue1
        myHue2 = My.Settings.myHue2
        mySat = My.Settings.mySat
        myBrt = My.Settings.myBrt
        myOpa = My.Settings.myOpa
        myFontname = My.Settings.myFontName
        myFontFillCol = My.Settings.myFontFillCol
        myFontOtlCol = My.Settings.myFontOtlCol
        myFontOtl = My.Settings.myFontOtl
        myFontShadow = My.Settings.myFontShadow
        myFontStyle = My.Settings.myFontStyle
        myFontSize = My.Settings.myFontSize

        myScore = 0
        myTurns = makeTurns(RegionChosen)
        myTurn = 0
        nextTurn()
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        dropForm10()
    End Sub

    ''' <summary>
    ''' Shows the next country's flag with its name and three other names of the region, shuffled,
    ''' or ends the game after the last country.
    ''' </summary>
    Private Sub nextTurn()
        Label1.Text = "Score: " & myScore
        If myTurn > myTurns.GetUpperBound(0) Then
            endGame()
            Exit Sub
        End If
        Dim myCountry As Integer = myTurns(myTurn)
        drawGameFlag(PictureBox1, myCountry)
        Dim myNames As New List(Of String) From {myCountries(myCountry).name}
        For Each i As Integer In makeTurns(RegionChosen)
            If myNames.Count < 4 AndAlso Not myNames.Contains(myCountries(i).name) Then myNames.Add(myCountries(i).name)
        Next
        myNames = myNames.OrderBy(Function(n) Rnd()).ToList()
        For i As Integer = 0 To myButtons.GetUpperBound(0)
            myButtons(i).Image = DrawButton(myNames(i), False)
            myButtons(i).Tag = myNames(i)
            makeRgn(myButtons(i), myShapeType)
        Next
    End Sub

    Private Sub Answer_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp, PictureBox3.MouseUp, PictureBox4.MouseUp, PictureBox5.MouseUp
        showAnswer(Me, CStr(CType(sender, PictureBox).Tag) = myCountries(myTurns(myTurn)).name)
        myTurn = myTurn + 1
        nextTurn()
    End Sub

    Private Sub endGame()
        saveGameScore()
        Me.Close()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
