''' <summary>
''' The options screen: opens the button maker and the high-score eraser, toggles the states and
''' provinces that the map shows, and closes.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(CInt(1024 * scalingX), CInt(768 * scalingX))
        PictureBox1.SetBounds(CInt(412 * scalingX), CInt(250 * scalingX), CInt(200 * scalingX), CInt(50 * scalingX))
        PictureBox2.SetBounds(CInt(412 * scalingX), CInt(330 * scalingX), CInt(200 * scalingX), CInt(50 * scalingX))
        PictureBox3.SetBounds(CInt(412 * scalingX), CInt(410 * scalingX), CInt(38 * scalingX), CInt(38 * scalingX))
        Label1.SetBounds(CInt(460 * scalingX), CInt(418 * scalingX), CInt(250 * scalingX), CInt(24 * scalingX))
        PictureBox4.SetBounds(CInt(412 * scalingX), CInt(500 * scalingX), CInt(200 * scalingX), CInt(50 * scalingX))
        PictureBox3.Image = If(statesProvincesOn, My.Resources.check_on, My.Resources.check_off)
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.Image = My.Resources.options_custom_on
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        PictureBox1.Image = My.Resources.options_custom_off
        Dim myButtonMaker As New buttonmakerForm1
        myButtonMaker.ShowDialog()
    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.Image = My.Resources.options_highscores_on
    End Sub

    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.Image = My.Resources.options_highscores_off
        Dim myEraser As New editHS
        myEraser.ShowDialog()
    End Sub

    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        statesProvincesOn = Not statesProvincesOn
        PictureBox3.Image = If(statesProvincesOn, My.Resources.check_on, My.Resources.check_off)
    End Sub

    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        PictureBox4.Image = My.Resources.options_exit_on
    End Sub

    Private Sub PictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp
        PictureBox4.Image = My.Resources.options_exit_off
        Me.Close()
    End Sub

    Private Sub Form4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
