''' <summary>
''' The loading window that mainmenu places and shows while a game window opens. The game window
''' fades it out and drops it when it first activates.
''' </summary>
Public Class Form10

    Private Sub Form10_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(CInt(My.Resources.loading.Width * scalingX), CInt(My.Resources.loading.Height * scalingX))
    End Sub
End Class
