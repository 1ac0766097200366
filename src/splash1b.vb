''' <summary>
''' The licence dialog. mainmenu fills lblInfo, the progress bar and the button texts before it
''' shows the dialog; either button closes it.
''' </summary>
Public Class splash1b

    Private Sub splash1b_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(CInt(320 * scalingX), CInt(160 * scalingX))
        lblInfo.Left = CInt(12 * scalingX)
        lblInfo.Top = CInt(12 * scalingX)
        lblInfo.Width = CInt(296 * scalingX)
        lblInfo.Height = CInt(70 * scalingX)
        ProgressBar1.Left = CInt(12 * scalingX)
        ProgressBar1.Top = CInt(86 * scalingX)
        ProgressBar1.Width = CInt(296 * scalingX)
        ProgressBar1.Height = CInt(16 * scalingX)
        cmdTry.Top = CInt(115 * scalingX)
        cmdTry.Width = CInt(142 * scalingX)
        cmdTry.Height = CInt(30 * scalingX)
        cmdRefgister.Top = CInt(115 * scalingX)
        cmdRefgister.Width = CInt(142 * scalingX)
        cmdRefgister.Height = CInt(30 * scalingX)
    End Sub

    Private Sub cmdTry_Click(sender As Object, e As System.EventArgs) Handles cmdTry.Click
        Me.Close()
    End Sub

    Private Sub cmdRefgister_Click(sender As Object, e As System.EventArgs) Handles cmdRefgister.Click
        Me.Close()
    End Sub
End Class
