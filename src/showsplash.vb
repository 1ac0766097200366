''' <summary>
''' The splash shown at start. It closes itself after Timer1's interval or on a click.
''' </summary>
Public Class showsplash

    Private Sub showsplash_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = My.Resources.Splash2
        Me.Width = CInt(My.Resources.Splash2.Width * scalingX)
        Me.Height = CInt(My.Resources.Splash2.Height * scalingX)
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub showsplash_Click(sender As Object, e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub
End Class
