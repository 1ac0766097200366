''' <summary>
''' Base of the answer pop-ups: a borderless window that shows one bitmap at a given opacity.
''' </summary>
Public Class PerPixelAlphaForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = FormStartPosition.Manual
        Me.ShowInTaskbar = False
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Places the window at (left, top) with the given size and shows the bitmap stretched over it.
    ''' An opacity of 255 is fully opaque.
    ''' </summary>
    Public Sub SetBitmap(ByVal bitmap As Bitmap, ByVal opacity As Byte, ByVal left As Integer, ByVal top As Integer, ByVal width As Integer, ByVal height As Integer)
        Me.Bounds = New Rectangle(left, top, width, height)
        Me.BackgroundImage = bitmap
        Me.BackgroundImageLayout = ImageLayout.Stretch
        Me.Opacity = opacity / 255
        ' Under Mono the window is already Visible while its Load runs, so the Show that follows
        ' would not map it until Load returns: hidden here, that Show puts it on screen at once.
        If Me.Visible Then Me.Visible = False
    End Sub
End Class
