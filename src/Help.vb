''' <summary>
''' Shows a two-page help screen on a scaled background bitmap, with a draggable header strip
''' (PictureBox4), a page-toggle button (PictureBox1) and an exit button (PictureBox2). Load draws
''' page 1, sizes the form and buttons by scalingX, and sets opacity to 0. Shown then fades the form
''' in over 0.75 seconds and only afterwards makes the three picture boxes visible. Page switches
''' repaint the same bitmap through one kept Graphics object, so whichPage must stay in step with
''' the page drawn. Closing runs a blocking fade-out.
''' </summary>
Public Class Help


#Region "*************************************************************** PRIVATE VARIABLES  ***************************************************************"

    ''' <summary>
    ''' Drag state, set on a header press: msngX and msngY are the grab point in PictureBox4
    ''' coordinates, not screen coordinates.
    ''' </summary>
    Private mblnMouseDown As Boolean
    Private msngX As Single
    Private msngY As Single
    Private showtime As Integer
    ''' <summary>
    ''' Only 1 or 2; picks the button image shown on press and the page drawn on release.
    ''' </summary>
    Private whichPage As Integer
    Private myBackground As Bitmap
    Private myBackgroundGraphics As Graphics
    ''' <summary>
    ''' The destination is the scaled form size; the source is the full 1024x768 pixel area of each
    ''' help image.
    ''' </summary>
    Private mydestRect As Rectangle
    Private mySourceRect As Rectangle

#End Region

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf Help_Load
    End Sub

    ''' <summary>
    ''' Draws page 1 into myBackground and sizes the form by scalingX. The form starts invisible;
    ''' Shown fades it in.
    ''' </summary>
    Private Sub Help_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Keeps the form invisible until the fade-in started by Shown.
        Me.Opacity = 0
        Me.Width = CInt(1024 * scalingX)
        Me.Height = CInt(768 * scalingX)
        ' With scalingX = 0.75 this is 768x576, so the 1024x768 art is shrunk to fit.
        mydestRect = New Rectangle(0, 0, CInt(1024 * scalingX), CInt(768 * scalingX))
        mySourceRect = New Rectangle(0, 0, 1024, 768)
        myBackground = New Bitmap(mydestRect.Width, mydestRect.Height)
        ' Kept for the whole form's life so page switches can redraw into the same bitmap.
        myBackgroundGraphics = Graphics.FromImage(myBackground)
        myBackgroundGraphics.DrawImage(My.Resources.Help1, mydestRect, mySourceRect, GraphicsUnit.Pixel)
        Me.BackgroundImage = myBackground
        whichPage = 1
        PictureBox4.Width = CInt(1024 * scalingX)
        PictureBox4.Height = CInt(14 * scalingX)
        ' Button positions are in 1024x768 design units, scaled like the background so they stay
        ' over their artwork.
        PictureBox1.Left = CInt(836 * scalingX)
        PictureBox1.Top = CInt(714 * scalingX)
        PictureBox1.Width = CInt(77 * scalingX)
        PictureBox1.Height = CInt(36 * scalingX)
        PictureBox2.Left = CInt(922 * scalingX)
        PictureBox2.Top = CInt(714 * scalingX)
        PictureBox2.Width = CInt(77 * scalingX)
        PictureBox2.Height = CInt(36 * scalingX)
    End Sub

    Private Sub Help_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Blocks the UI thread for about 9 x 50 ms before the close completes.
        fade_out()
    End Sub
    Private Sub Help_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    Private Sub Help_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Cursor = Cursors.Default
    End Sub

#Region "**************************************************************  HEADER HANDLERS  *************************************************************"

    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        mblnMouseDown = True
        msngX = e.X
        msngY = e.Y
        Cursor = Cursors.SizeAll
    End Sub
    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        If mblnMouseDown Then
            ' e.X is relative to PictureBox4, which moves with the form, so the grab point stays
            ' under the cursor: grabbed at X=100, pointer at 130 moves the form 30 pixels right.
            Left = CInt(Left + (e.X - msngX))
            Top = CInt(Top + (e.Y - msngY))
        End If
    End Sub
    Private Sub PictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp
        mblnMouseDown = False
        Cursor = Cursors.Default
    End Sub

#End Region

#Region "************************************************************** BOOLEANS  *************************************************************"

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Shows the pressed image of the action the button offers: next on page 1, previous on
        ' page 2.
        Select Case whichPage
            Case 1
                PictureBox1.Image = My.Resources.help_next_on
            Case 2
                PictureBox1.Image = My.Resources.help_prev_on
        End Select
    End Sub
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        ' Release does the page change and shows the unpressed image of the opposite action,
        ' because the button's meaning flips with the page.
        Select Case whichPage
            Case 1
                PictureBox1.Image = My.Resources.help_prev_off
                myBackgroundGraphics.DrawImage(My.Resources.Help2, mydestRect, mySourceRect, GraphicsUnit.Pixel)
                ' The bitmap was drawn in place, so the form is reassigned and invalidated to
                ' force a repaint.
                Me.BackgroundImage = myBackground
                Me.Invalidate()
                whichPage = 2
            Case 2
                PictureBox1.Image = My.Resources.help_next_off
                myBackgroundGraphics.DrawImage(My.Resources.Help1, mydestRect, mySourceRect, GraphicsUnit.Pixel)
                Me.BackgroundImage = myBackground
                Me.Invalidate()
                whichPage = 1
        End Select
    End Sub
    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.Image = My.Resources.help_exit_on
    End Sub
    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.Image = My.Resources.help_exit_off
        Me.Close()
    End Sub
#End Region

#Region "**************************************************************** FADE ROUTINES  ***************************************************************"

    Public Sub fade_out()
        ' Opacity steps 0.9, 0.8 … 0.1, nine steps of 50 ms each.
        For i As Int32 = 90 To 10 Step -10
            Opacity = i / 100
            Threading.Thread.Sleep(50)
        Next
    End Sub
    ''' <summary>
    ''' Opacity grows linearly as elapsed seconds divided by TotalSeconds; the loop blocks the UI
    ''' thread, sleeping 10 ms between updates.
    ''' </summary>
    Private Sub FadeForm(ByVal TotalSeconds As Single)
        Dim NewOpacity As Double
        Dim StartTime As Double
        ' If there is no time for fading then just
        ' set the opacity and exit the procedure.
        If TotalSeconds = 0 Then
            Me.Opacity = 1.0
            Exit Sub
        End If
        ' Store the start time.
        StartTime = Microsoft.VisualBasic.DateAndTime.Timer
        ' Cycle until TotalSeconds is reached.
        Do While NewOpacity < 1
            Me.Opacity = NewOpacity
            ' With TotalSeconds 0.75, 0.3 s after the start this gives 0.4; the first pass assigns
            ' 0 because NewOpacity starts at 0.
            NewOpacity = (Microsoft.VisualBasic.DateAndTime.Timer - StartTime) / TotalSeconds
            System.Threading.Thread.Sleep(10)
        Loop
        ' The loop exits on a ratio of 1 or more without assigning it, so full opacity is set
        ' here.
        Me.Opacity = 1.0
    End Sub
    Private Sub Help_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        FadeForm(0.75)
        ' The buttons appear only after the fade-in has finished.
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox4.Visible = True
    End Sub
#End Region

End Class
