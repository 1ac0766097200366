''' <summary>
''' The keyboard game: the same turns as Form1, but the player types the country's name and presses
''' Enter. F1 or the help button opens keyboardHelp.
''' </summary>
Public Class keyboardForm
    Dim myTurns() As Integer
    Dim myTurn As Integer

    Private Sub keyboardForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(CInt(1024 * scalingX), CInt(768 * scalingX))
        Label1.SetBounds(CInt(40 * scalingX), CInt(40 * scalingX), CInt(300 * scalingX), CInt(30 * scalingX))
        PictureBox1.SetBounds(CInt(262 * scalingX), CInt(140 * scalingX), CInt(500 * scalingX), CInt(300 * scalingX))
        TextBox1.SetBounds(CInt(312 * scalingX), CInt(520 * scalingX), CInt(400 * scalingX), CInt(30 * scalingX))
        Button1.SetBounds(CInt(880 * scalingX), CInt(700 * scalingX), CInt(100 * scalingX), CInt(30 * scalingX))
        myScore = 0
        myTurns = makeTurns(RegionChosen)
        myTurn = 0
        nextTurn()
    End Sub

    Private Sub keyboardForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        dropForm10()
    End Sub

    Private Sub nextTurn()
        Label1.Text = "Score: " & myScore
        TextBox1.Text = ""
        If myTurn > myTurns.GetUpperBound(0) Then
            saveGameScore()
            Me.Close()
            Exit Sub
        End If
        drawGameFlag(PictureBox1, myTurns(myTurn))
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Enter judges the typed name against the country's, case ignored; an empty entry is no answer.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode <> Keys.Enter Or TextBox1.Text = "" Then Exit Sub
        e.SuppressKeyPress = True
        showAnswer(Me, String.Compare(TextBox1.Text, myCountries(myTurns(myTurn)).name, True) = 0)
        myTurn = myTurn + 1
        nextTurn()
    End Sub

    Private Sub keyboardForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.F1 Then showHelp()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        showHelp()
    End Sub

    Private Sub showHelp()
        Dim myHelp As New keyboardHelp
        myHelp.ShowDialog()
    End Sub
End Class
