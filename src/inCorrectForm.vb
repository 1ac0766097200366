Public Class inCorrectForm
    Inherits PerPixelAlphaForm

    Private useBackground As Bitmap

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        useBackground = My.Resources.incorrect1

        ' Define shape of window using the bitmap supplied above.
        SetBitmap(useBackground, 255, CorrectFormLeft, CorrectFormTop, 800, 200)

        Me.Show()

        ' Pumps pending messages so the layered window paints before the wait starts.
        System.Windows.Forms.Application.DoEvents()

        ' This section keeps the form visible for one and a half seconds.
        Dim myTimer As New Stopwatch
        myTimer.Start()
        ' Waits 1500 ms while still pumping messages, so the overlay stays drawn and input is
        ' handled, then closes itself.
        Do While myTimer.ElapsedMilliseconds < 1500 'set wait time in millisenconds to this number
            System.Windows.Forms.Application.DoEvents()
        Loop
        myTimer.Stop()
        Me.Close()
    End Sub

End Class
