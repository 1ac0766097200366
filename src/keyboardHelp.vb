''' <summary>
''' Shows a help window that fades in the first time it is activated, swaps the exit picture's image
''' while it is pressed, and fades out and closes when the picture is released; loading starts the
''' window transparent and scales it by scalingX.
''' </summary>
Public Class keyboardHelp

    ''' <summary>
    ''' Set before the fade-in loop, so later Activated events, including any raised while DoEvents
    ''' runs, don't restart the fade.
    ''' </summary>
    Private fadedIn As Boolean = False

    Private Sub PictureBox1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        '' Set the "exit" button to pressed.
        PictureBox1.Image = My.Resources.Resources.help_exit_on

    End Sub

    Private Sub PictureBox1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        '' If "exit" is released, set back to normal and hide the help.
        PictureBox1.Image = My.Resources.Resources.help_exit_off

        Dim i As Double
        ' Opacity drops 0.05 per step with a 5 ms pause, and DoEvents keeps the window repainting
        ' during the loop.
        For i = 1 To 0 Step -0.05
            With Me
                .Opacity = i
                .Invalidate()
                .Refresh()
                Application.DoEvents()
                Threading.Thread.Sleep(5)
            End With
        Next
        Me.Close()
    End Sub

    Private Sub keyboardHelp_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        If fadedIn Then Exit Sub
        fadedIn = True
        Dim i As Double
        For i = 0 To 1 Step 0.05
            With Me
                .Opacity = i
                .Invalidate()
                .Refresh()
                Application.DoEvents()
                Threading.Thread.Sleep(5)
            End With
        Next
    End Sub

    Private Sub keyboardHelp_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Starting transparent keeps the window from appearing at full opacity before the
        ' Activated fade begins.
        Me.Opacity = 0
        Me.Visible = True

        '' Perform appropriate scaling.
        Me.Width = CInt(600.0F * scalingX)
        ' Height also uses scalingX, which keeps the proportions; at 1.5 this gives CInt(391.5) =
        ' 392.
        Me.Height = CInt(261.0F * scalingX)
        PictureBox1.Left = CInt(507.0F * scalingX)
        PictureBox1.Top = CInt(209.0F * scalingX)
        PictureBox1.Width = CInt(77.0F * scalingX)
        PictureBox1.Height = CInt(36.0F * scalingX)

    End Sub
End Class
