Public Class correctForm2
    Inherits PerPixelAlphaForm

    Dim useBackground As Bitmap
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        useBackground = My.Resources.Resources.correct1

        SetBitmap(useBackground, 255, CorrectFormLeft, CorrectFormTop, 353, 99)
        Me.Show()
        Application.DoEvents()

        Dim sp = New Stopwatch
        sp.Start()
        ' Pumps messages for one second so the popup paints and responds; Load returns only after
        ' Close.
        Do While sp.ElapsedMilliseconds < 1000
            Application.DoEvents()
        Loop

        sp.Stop()
        Me.Close()

    End Sub

End Class
