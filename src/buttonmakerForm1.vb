' Runs a button-designer window with rows of clickable shape, bevel and texture thumbnails,
' draggable slider knobs, font and colour pickers, seven draggable example buttons and a scrolling
' list of saved presets. Every control is placed by multiplying 1024×768 design coordinates by
' scalingX. Each choice writes to shared my* values, and the handler then repaints the examples
' through DrawButton and makeRgn. Presets live in a text file of marker lines, each followed by
' its value on the next line. readPresets writes default records when that file is missing, and
' the save and delete buttons append to it or rewrite it. Form1_Load restores the my* values from
' My.Settings and Form1_FormClosing writes them back.
Imports System.Drawing.Drawing2D

Public Class buttonmakerForm1

    ''' <summary>
    ''' Thumbnail control arrays filled in Form1_Load. ReDim Preserve replaces the declared bounds,
    ''' so the final upper bounds are UBound(myTextures), 2, 8 and 6 for textures, shapes, bevels
    ''' and examples. Each control's Tag holds its own index, and the click handlers read it to pick
    ''' the matching type.
    ''' </summary>
    Public texturePicArray(22) As PictureBox
    Public shapePicArray(3) As PictureBox
    Public bevelPicArray(8) As PictureBox
    Public examplePB(7) As PictureBox
    ''' <summary>
    ''' Preset thumbnails inside Panel4, kept parallel to myPresetButtons: entry i of both arrays
    ''' describes the same preset. Every add or delete resizes the two together to myPresetCount.
    ''' </summary>
    Private presetPics() As PictureBox

    Dim mybitmap As Object = New Bitmap(1024, 500)
    Dim myBitmapG As Graphics = Graphics.FromImage(mybitmap)
    ''' <summary>
    ''' One drag flag and grab point shared by the form, the slider knobs and the example buttons.
    ''' MouseDown stores e.X and e.Y relative to the grabbed control. That control moves with the
    ''' pointer, so e.X - msngX in MouseMove is the distance dragged since the last move. Only one
    ''' drag runs at a time because WinForms captures the mouse to the control that received
    ''' MouseDown.
    ''' </summary>
    Dim mblnMouseDown As Boolean
    Dim msngX As Single
    Dim msngY As Single
    ''' <summary>
    ''' Holds the highest valid preset index, not a count: -1 means no presets and 0 means one.
    ''' myPresetSelect is the clicked preset's index or -1. myOldPresetSelect is the one currently
    ''' drawn highlighted, or -1 when none is.
    ''' </summary>
    Dim myPresetCount As Integer
    Dim myPresetSelect As Integer
    Dim myOldPresetSelect As Integer
    ''' <summary>
    ''' Highlight bookkeeping for each thumbnail row. The *Num field is the index currently
    ''' highlighted (-1 for none), old*Image is an untouched clone of that picture, and new*Image is
    ''' a clone with a translucent green wash. Selecting another item first puts the old clone back,
    ''' so only one item per row carries the wash.
    ''' </summary>
    Dim oldShapePicArrayNum As Integer
    Dim oldShapePicArrayImage As Bitmap
    Dim newShapePicArrayImage As Bitmap
    Dim oldBevelPicArrayNum As Integer
    Dim oldBevelPicArrayImage As Bitmap
    Dim newBevelPicArrayImage As Bitmap
    Dim oldTexturePicArrayNum As Integer
    Dim oldTexturePicArrayImage As Bitmap
    Dim newTexturePicArrayImage As Bitmap
    Dim myTexture As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Copies every shared my* design value into My.Settings and saves, so the next Form1_Load
    ''' reopens on the same design. Escape, the close button and the window's own close all end up
    ''' here.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.myShapeType = myShapeType
        My.Settings.myHue1 = myHue1
        My.Settings.myHue2 = myHue2
        My.Settings.myBrt = myBrt
        My.Settings.myOpa = myOpa
        My.Settings.mySat = mySat
        My.Settings.myBevelType = myBevelType
        My.Settings.myTextureType = myTextureType
        My.Settings.myFontName = myFontname
        My.Settings.myFontFillCol = myFontFillCol
        My.Settings.myFontOtl = myFontOtl
        My.Settings.myFontOtlCol = myFontOtlCol
        My.Settings.myFontShadow = myFontShadow
        My.Settings.myFontStyle = myFontStyle
        My.Settings.myFontSize = myFontSize
        My.Settings.gameType = myGame
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Restores settings, lays out the scaled screen, builds the thumbnail rows and example
    ''' buttons, then runs readPresets, the slider setup and the highlighting. The order matters
    ''' because each later step reads values and controls created by the earlier ones.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myStr As String
        Dim i As Integer
        Dim tmpBrush As SolidBrush, tmpPen As Pen
        Dim w As Single, h As Single

        'recover settings
        myShapeType = My.Settings.myShapeType
        ' myTexture is looked up by the saved index, so a saved myTextureType beyond
        ' UBound(myTextures) raises here, before any control is built.
        myTextureType = My.Settings.myTextureType
        myTexture = myTextures(myTextureType)
        myBevelType = My.Settings.myBevelType
        myHue1 = My.Settings.myHue1
        myHue2 = My.Settings.myHue2
        mySat = My.Settings.mySat
        myBrt = My.Settings.myBrt
        myOpa = My.Settings.myOpa
        myFontname = My.Settings.myFontName
        myFontFillCol = My.Settings.myFontFillCol
        myFontOtlCol = My.Settings.myFontOtlCol
        myFontOtl = My.Settings.myFontOtl
        myFontShadow = My.Settings.myFontShadow
        myFontStyle = My.Settings.myFontStyle
        myFontSize = My.Settings.myFontSize
        ' -1 in these trackers means nothing is highlighted yet, so the first selection in each
        ' row has no earlier picture to put back.
        myPresetSelect = -1
        myOldPresetSelect = -1
        oldShapePicArrayNum = -1
        oldBevelPicArrayNum = -1
        oldTexturePicArrayNum = -1

        'screen set up
        Me.Width = CInt(1024 * scalingX)
        ' Every size and position is a 1024×768 design coordinate times scalingX, and height uses
        ' the same factor so the design's aspect is kept. With scalingX at 0.8 the window becomes
        ' 819×614, since CInt rounds 819.2 and 614.4.
        Me.Height = CInt(768 * scalingX)
        Dim tmpBit As New Bitmap(CInt(1024 * scalingX), CInt(768 * scalingX))
        Dim g As Graphics = Graphics.FromImage(tmpBit)
        Dim destRect As New Rectangle(0, 0, CInt(1024 * scalingX), CInt(768 * scalingX))
        Dim srcRect As New Rectangle(0, 0, 1024, 768)
        ' The background resource is read from its full 1024×768 source rectangle and stretched
        ' into a bitmap of the scaled size. The painted artwork then lines up with the scaled
        ' control positions that follow.
        g.DrawImage(My.Resources.customizescreen, destRect, srcRect, GraphicsUnit.Pixel)
        Me.BackgroundImage = tmpBit

        'panels
        Panel2.Left = CInt(35 * scalingX)
        ' Panel2, Panel3 and Panel1 host the shape, bevel and texture rows built further down, and
        ' Panel4 hosts the preset list.
        Panel2.Top = CInt(57 * scalingX)
        Panel2.Width = CInt(762 * scalingX)
        Panel2.Height = CInt(101 * scalingX)

        Panel3.Left = CInt(32 * scalingX)
        Panel3.Top = CInt(216 * scalingX)
        Panel3.Width = CInt(762 * scalingX)
        Panel3.Height = CInt(101 * scalingX)

        Panel4.Left = CInt(827 * scalingX)
        Panel4.Top = CInt(59 * scalingX)
        Panel4.Width = CInt(165 * scalingX)
        Panel4.Height = CInt(577 * scalingX)

        Panel1.Left = CInt(32 * scalingX)
        Panel1.Top = CInt(376 * scalingX)
        Panel1.Width = CInt(762 * scalingX)
        Panel1.Height = CInt(101 * scalingX)

        'hue
        PictureBox8.Left = CInt(30 * scalingX)
        ' Each slider is a 171-wide strip (PictureBox8 to 11) with one or two 8-wide knobs over
        ' it. The strips start at 30, 230, 428 and 626, next to the knob limits 29, 229, 427 and
        ' 627 that the MouseMove handlers and findSliderPositions use.
        PictureBox8.Top = CInt(534 * scalingX)
        PictureBox8.Width = CInt(171 * scalingX)
        PictureBox8.Height = CInt(30 * scalingX)

        PictureBox3.Left = CInt(58 * scalingX)
        PictureBox3.Top = CInt(532 * scalingX)
        PictureBox3.Width = CInt(8 * scalingX)
        PictureBox3.Height = CInt(35 * scalingX)

        PictureBox4.Left = CInt(150 * scalingX)
        PictureBox4.Top = CInt(532 * scalingX)
        PictureBox4.Width = CInt(8 * scalingX)
        PictureBox4.Height = CInt(35 * scalingX)

        'saturation
        PictureBox9.Left = CInt(230 * scalingX)
        PictureBox9.Top = CInt(534 * scalingX)
        PictureBox9.Width = CInt(171 * scalingX)
        PictureBox9.Height = CInt(30 * scalingX)

        PictureBox5.Left = CInt(248 * scalingX)
        PictureBox5.Top = CInt(532 * scalingX)
        PictureBox5.Width = CInt(8 * scalingX)
        PictureBox5.Height = CInt(35 * scalingX)

        'brightness
        PictureBox10.Left = CInt(428 * scalingX)
        PictureBox10.Top = CInt(534 * scalingX)
        PictureBox10.Width = CInt(171 * scalingX)
        PictureBox10.Height = CInt(30 * scalingX)

        PictureBox6.Left = CInt(450 * scalingX)
        PictureBox6.Top = CInt(532 * scalingX)
        PictureBox6.Width = CInt(8 * scalingX)
        PictureBox6.Height = CInt(35 * scalingX)

        'opacity
        PictureBox11.Left = CInt(626 * scalingX)
        PictureBox11.Top = CInt(534 * scalingX)
        PictureBox11.Width = CInt(171 * scalingX)
        PictureBox11.Height = CInt(30 * scalingX)

        PictureBox7.Left = CInt(649 * scalingX)
        PictureBox7.Top = CInt(532 * scalingX)
        PictureBox7.Width = CInt(8 * scalingX)
        PictureBox7.Height = CInt(35 * scalingX)

        ' PictureBox1 and PictureBox2 share one rectangle. The mouse handlers swap their
        ' visibility to show a pressed state of the close button.
        PictureBox1.Left = CInt(943 * scalingX)
        PictureBox1.Top = CInt(713 * scalingX)
        PictureBox1.Width = CInt(67 * scalingX)
        PictureBox1.Height = CInt(41 * scalingX)

        PictureBox2.Left = CInt(943 * scalingX)
        PictureBox2.Top = CInt(713 * scalingX)
        PictureBox2.Width = CInt(67 * scalingX)
        PictureBox2.Height = CInt(41 * scalingX)

        ' PictureBox17 and PictureBox16 are the save-preset and delete-preset buttons. Their
        ' handlers swap on and off images while pressed.
        PictureBox17.Left = CInt(828 * scalingX)
        PictureBox17.Top = CInt(637 * scalingX)
        PictureBox17.Width = CInt(79 * scalingX)
        PictureBox17.Height = CInt(27 * scalingX)
        PictureBox16.Left = CInt(911 * scalingX)
        PictureBox16.Top = CInt(637 * scalingX)
        PictureBox16.Width = CInt(79 * scalingX)
        PictureBox16.Height = CInt(27 * scalingX)

        'BLV
        Label1.Left = CInt(32 * scalingX)
        Label1.Top = CInt(644 * scalingX)
        Label1.Width = CInt(118 * scalingX)
        Label1.Height = CInt(20 * scalingX)
        'F
        Label2.Left = CInt(386 * scalingX)
        Label2.Top = CInt(644 * scalingX)
        Label2.Width = CInt(88 * scalingX)
        Label2.Height = CInt(20 * scalingX)

        PictureBox12.Left = CInt(341 * scalingX)
        PictureBox12.Top = CInt(642 * scalingX)
        PictureBox12.Width = CInt(26 * scalingX)
        PictureBox12.Height = CInt(25 * scalingX)

        PictureBox14.Left = CInt(528 * scalingX)
        PictureBox14.Top = CInt(647 * scalingX)
        PictureBox14.Width = CInt(14 * scalingX)
        PictureBox14.Height = CInt(14 * scalingX)

        PictureBox13.Left = CInt(550 * scalingX)
        PictureBox13.Top = CInt(642 * scalingX)
        PictureBox13.Width = CInt(26 * scalingX)
        PictureBox13.Height = CInt(25 * scalingX)

        PictureBox15.Left = CInt(681 * scalingX)
        PictureBox15.Top = CInt(647 * scalingX)
        PictureBox15.Width = CInt(14 * scalingX)
        PictureBox15.Height = CInt(14 * scalingX)

        ' The two check images follow the restored flags. PictureBox14_Click and
        ' PictureBox15_Click later flip the same flags and images together.
        If myFontOtl Then
            PictureBox14.Image = My.Resources.fontotl_check_on
        Else
            PictureBox14.Image = My.Resources.fontotl_check_off
        End If
        If myFontShadow Then
            PictureBox15.Image = My.Resources.fontotl_check_on
        Else
            PictureBox15.Image = My.Resources.fontotl_check_off
        End If

        ' Label1 shows the font as name, size and pt, for example "Arial 13 pt". Clicking it opens
        ' the font dialog.
        Label1.Text = myFontname & " " & myFontSize & " pt"
        PictureBox12.BackColor = myFontFillCol
        PictureBox13.BackColor = myFontOtlCol

        ' myHSBColor has to be built before drawSliders and findSliderPositions. Those read hue,
        ' saturation and brightness back out of it rather than from myHue1, mySat and myBrt
        ' directly.
        myHSBColor = mycoltool.HSBToLong(CLng(myHue1), CLng(mySat), CLng(myBrt))

        'create pics- shape selector
        For i = 0 To 2
            ' ReDim Preserve grows the array one slot per pass. The first pass shrinks the
            ' declared array to a single element, which only drops slots that were still empty.
            ReDim Preserve shapePicArray(i)
            shapePicArray(i) = New PictureBox
            shapePicArray(i).Name = i.ToString
            shapePicArray(i).Parent = Panel2
            shapePicArray(i).Top = CInt(10 * scalingX)
            ' Thumbnails sit 126 units apart with 120-unit widths, leaving a 6-unit gap. At
            ' scalingX 1 the third shape (i = 2) sits at Left 252.
            shapePicArray(i).Left = CInt(i * 126 * scalingX)
            shapePicArray(i).Width = CInt(120 * scalingX)
            shapePicArray(i).Height = CInt(60 * scalingX)
            shapePicArray(i).ForeColor = Color.Gray
            shapePicArray(i).BackColor = Color.Transparent
            shapePicArray(i).Visible = True
            shapePicArray(i).Tag = i

            shapePicArray(i).SizeMode = PictureBoxSizeMode.StretchImage
            ' Shape thumbnails load resource s{shape}b0_disp, which is every shape with bevel 0.
            ' GetObject returns Nothing for a name that is not in the resources, which leaves the
            ' thumbnail empty.
            myStr = "s" & i & "b" & 0 & "_disp"
            Dim preview As Bitmap = My.Resources.ResourceManager.GetObject(myStr)
            Dim pRect As New Rectangle(0, 0, CInt(120 * scalingX), CInt(60 * scalingX))
            shapePicArray(i).Image = preview
            shapePicArray(i).Invalidate()
            ' Only MouseUp is wired, so a shape is chosen when the mouse button is released, not
            ' when it is pressed.
            AddHandler shapePicArray(i).MouseUp, AddressOf shapePicArray_MouseUp

        Next i

        'create pics- bevel
        For i = 0 To 8
            ' Nine bevel thumbnails start with shape 0 art (s0b{i}_disp). shapePicArray_MouseUp
            ' and highLightElements reload them for whatever shape is chosen.
            ReDim Preserve bevelPicArray(i)
            bevelPicArray(i) = New PictureBox
            bevelPicArray(i).Name = i.ToString
            bevelPicArray(i).Parent = Panel3
            bevelPicArray(i).Top = CInt(10 * scalingX)
            bevelPicArray(i).Left = CInt(i * 126 * scalingX)
            bevelPicArray(i).Width = CInt(120 * scalingX)
            bevelPicArray(i).Height = CInt(60 * scalingX)
            bevelPicArray(i).ForeColor = Color.Gray
            bevelPicArray(i).BackColor = Color.Transparent
            bevelPicArray(i).Visible = True
            bevelPicArray(i).Tag = i

            bevelPicArray(i).SizeMode = PictureBoxSizeMode.StretchImage
            myStr = "s" & 0 & "b" & i & "_disp"
            Dim preview As Bitmap = My.Resources.ResourceManager.GetObject(myStr)
            Dim pRect As New Rectangle(0, 0, CInt(120 * scalingX), CInt(60 * scalingX))
            bevelPicArray(i).Image = preview
            bevelPicArray(i).Invalidate()
            AddHandler bevelPicArray(i).MouseUp, AddressOf bevelPicArray_MouseUp

        Next i


        'create pics- texture
        For i = 0 To UBound(myTextures)
            ' One thumbnail per entry of myTextures, whose entries are resource names. The index
            ' of the clicked one is what myTextureType stores and presets record.
            ReDim Preserve texturePicArray(i)
            texturePicArray(i) = New PictureBox
            texturePicArray(i).Name = i.ToString
            texturePicArray(i).Parent = Panel1
            texturePicArray(i).Top = CInt(10 * scalingX)
            texturePicArray(i).Left = CInt(i * 126 * scalingX)
            texturePicArray(i).Width = CInt(120 * scalingX)
            texturePicArray(i).Height = CInt(60 * scalingX)
            texturePicArray(i).ForeColor = Color.Gray
            texturePicArray(i).BackColor = Color.Transparent
            texturePicArray(i).Visible = True
            texturePicArray(i).Tag = i

            texturePicArray(i).SizeMode = PictureBoxSizeMode.StretchImage
            Dim preview As Bitmap = My.Resources.ResourceManager.GetObject(myTextures(i))
            Dim pRect As New Rectangle(0, 0, CInt(120 * scalingX), CInt(60 * scalingX))
            ' Each thumbnail starts as the blank resource with a crop of the texture drawn onto
            ' it, rather than the whole texture scaled down.
            texturePicArray(i).Image = My.Resources.blank
            texturePicArray(i).Invalidate()
            Dim g2 As Graphics = Graphics.FromImage(texturePicArray(i).Image)
            Try
                ' The crop origin is random: Rnd() in [0,1) scales the spare width, then 1 is
                ' added. For a 1024-wide texture at scalingX 1 the crop is 499.2 wide, so X falls
                ' between 1 and 525. A thumbnail can therefore not be rebuilt with the same look
                ' later, which is why the texture row restores saved clones instead of reloading.
                pRect.X = CInt(Int(((preview.Width - (120 * scalingX * 4.16)) * Rnd() + 1)))
                pRect.Y = CInt(Int(((preview.Height - (60 * scalingX * 4.16)) * Rnd() + 1)))
                ' The crop is 4.16 times the 120×60 thumbnail, CInt-rounded to 499×250 at scalingX
                ' 1. DrawImage with a source rectangle draws it unscaled at the top-left, so only
                ' the part that fits on the blank image remains.
                pRect.Width = CInt(120 * scalingX * 4.16)
                pRect.Height = CInt(60 * scalingX * 4.16)
                g2.DrawImage(preview, 0, 0, pRect, GraphicsUnit.Pixel)
            Finally
                ' The Graphics is released in Finally even when drawing throws, for example for a
                ' texture smaller than the crop or a missing resource. In those cases the
                ' exception still leaves Form1_Load.
                If g2 IsNot Nothing Then DirectCast(g2, IDisposable).Dispose()
            End Try
            AddHandler texturePicArray(i).MouseUp, AddressOf texturePicArray_MouseUp
            ' MouseDown goes to an empty handler; only MouseUp changes the texture.
            AddHandler texturePicArray(i).MouseDown, AddressOf texturePicArray_MouseDown

        Next i

        'create 7 example buttons 128x96 each
        For i = 0 To 6
            ' The seven example buttons belong to the form itself at design row 686. BringToFront
            ' keeps them above the panels and other controls, so they stay visible wherever they
            ' are dragged.
            ReDim Preserve examplePB(i)
            examplePB(i) = New PictureBox
            examplePB(i).Name = "example" & i.ToString
            examplePB(i).Parent = Me
            examplePB(i).Top = CInt(686 * scalingX)
            examplePB(i).Left = CInt((28 + (i * 126)) * scalingX)
            examplePB(i).Width = CInt(120 * scalingX)
            examplePB(i).Height = CInt(60 * scalingX)
            examplePB(i).ForeColor = Color.Gray
            examplePB(i).BackColor = Color.White
            examplePB(i).Visible = True
            examplePB(i).Tag = i

            examplePB(i).SizeMode = PictureBoxSizeMode.StretchImage
            examplePB(i).Image = My.Resources.blank
            examplePB(i).Invalidate()
            examplePB(i).BringToFront()

            ' All three mouse events are wired so the examples can be dragged around the form.
            ' They use the same drag flag and grab point as the sliders and the form.
            AddHandler examplePB(i).MouseUp, AddressOf examplepb_MouseUp
            AddHandler examplePB(i).MouseDown, AddressOf examplepb_MouseDown
            AddHandler examplePB(i).MouseMove, AddressOf examplepb_MouseMove

        Next i

        ' The following subs are depending on previous settings

        'read presets
        readPresets()

        'set the hue slider positions
        drawSliders()
        ' drawSliders paints the four strips from the restored values and findSliderPositions
        ' moves each knob to match, so the sliders show the saved design before any drag.
        findSliderPositions()

        'set example button group and highlight what is marked
        redrawButtons()
        ' highLightElements runs last because it indexes the shape, bevel and texture arrays with
        ' the restored types and washes the chosen thumbnails green.
        highLightElements()

    End Sub

    ''' <summary>
    ''' Loads every preset from presets.dat in myStorageArea, creating a myPresetButtons entry and a
    ''' thumbnail for each. A record starts at *begin with its name on the next line, each *key line
    ''' is followed by its value, and *end commits the record. If the file is missing, the Else
    ''' branch writes default records and the loop comes round to read them back.
    ''' </summary>
    Private Sub readPresets()
        Dim myLine, myStorageFile As String
        Dim i As Integer
        Dim preview As Image
        Dim objwriter As System.IO.StreamWriter

        ' may not be The First time I have executed this...
        myStorageFile = myStorageArea & "\presets.dat"
        ' The read branch always ends in Exit Do. The write branch leaves only by an exception;
        ' otherwise the loop repeats and reads the file it just created.
        Do
            If (IO.File.Exists(myStorageFile)) Then
                Dim objReader As New System.IO.StreamReader(myStorageFile)
                i = 0
                ' Empty lines and lines not starting with * are skipped. Value lines never reach
                ' this check because each Case consumes its value with its own ReadLine.
                Do While objReader.EndOfStream() = False
                    myLine = objReader.ReadLine()
                    If myLine.Length > 0 Then
                        If Strings.Left(myLine, 1) = "*" Then
                            ' Select Case compares whole lines, so a marker with trailing spaces
                            ' matches no Case. It is then ignored, and its value line is skipped
                            ' as a non-marker.
                            Select Case myLine
                                Case "*begin"
                                    myLine = objReader.ReadLine()
                                    ' Values go into the shared Pmy* fields, not a fresh record. A
                                    ' key missing from one record therefore keeps whatever the
                                    ' previous record set.
                                    pMyPresetName = myLine
                                Case "*shapetype"
                                    myLine = objReader.ReadLine()
                                    ' Int parses the text and truncates, and CInt narrows the
                                    ' result. A non-numeric value throws and ends the load with no
                                    ' further presets read.
                                    PmyShapeType = CInt(Int(myLine))
                                Case "*texturetype"
                                    myLine = objReader.ReadLine()
                                    PmyTextureType = CInt(myLine)
                                Case "*beveltype"
                                    myLine = objReader.ReadLine()
                                    PmyBevelType = CInt(myLine)
                                Case "*hue1"
                                    myLine = objReader.ReadLine()
                                    PmyHue1 = CLng(myLine)
                                Case "*hue2"
                                    myLine = objReader.ReadLine()
                                    PmyHue2 = CLng(myLine)
                                Case "*sat"
                                    myLine = objReader.ReadLine()
                                    PmySat = CLng(myLine)
                                Case "*brt"
                                    myLine = objReader.ReadLine()
                                    PmyBrt = CLng(myLine)
                                Case "*opa"
                                    myLine = objReader.ReadLine()
                                    PmyOpa = CLng(myLine)
                                Case "*fontname"
                                    myLine = objReader.ReadLine()
                                    PmyFontname = myLine
                                Case "*fontfillcol"
                                    myLine = objReader.ReadLine()
                                    ' Font colours are stored as Color.ToArgb integers and rebuilt
                                    ' with Color.FromArgb, which keeps the alpha byte as well.
                                    PmyFontFillCol = Color.FromArgb(CInt(myLine))
                                Case "*fontotlcol"
                                    myLine = objReader.ReadLine()
                                    PmyFontOtlCol = Color.FromArgb(CInt(myLine))
                                Case "*fontotl"
                                    myLine = objReader.ReadLine()
                                    PmyFontOtl = CBool(myLine)
                                Case "*fontshadow"
                                    myLine = objReader.ReadLine()
                                    PmyFontShadow = CBool(myLine)
                                Case "*fontstyle"
                                    myLine = objReader.ReadLine()
                                    PmyFontStyle = CInt(myLine)
                                Case "*fontsize"
                                    myLine = objReader.ReadLine()
                                    PmyFontSize = CInt(myLine)
                                Case "*end"
                                    ' DrawPresetButton is called right after all Pmy* fields for
                                    ' this record are filled, the same order that redrawPreset and
                                    ' the save handler use before their own calls.
                                    preview = DrawPresetButton(pMyPresetName, False)
                                    ' ReDim Preserve keeps the records already read.
                                    ' myPresetButtons and presetPics both grow to i here, so they
                                    ' stay the same length.
                                    ReDim Preserve myPresetButtons(i)
                                    'my preset buttons
                                    myPresetButtons(i).myName = pMyPresetName
                                    myPresetButtons(i).beveltype = PmyBevelType
                                    myPresetButtons(i).brt = PmyBrt
                                    myPresetButtons(i).fontfillcol = PmyFontFillCol
                                    myPresetButtons(i).fontname = PmyFontname
                                    myPresetButtons(i).fontotl = PmyFontOtl
                                    myPresetButtons(i).fontotlcol = PmyFontOtlCol
                                    myPresetButtons(i).fontshadow = PmyFontShadow
                                    myPresetButtons(i).fontsize = PmyFontSize
                                    myPresetButtons(i).fontstyle = PmyFontStyle
                                    myPresetButtons(i).hue1 = PmyHue1
                                    myPresetButtons(i).hue2 = PmyHue2
                                    myPresetButtons(i).opa = PmyOpa
                                    myPresetButtons(i).sat = PmySat
                                    myPresetButtons(i).texturetype = PmyTextureType
                                    myPresetButtons(i).shapetype = PmyShapeType

                                    ReDim Preserve presetPics(i)
                                    presetPics(i) = New PictureBox
                                    presetPics(i).Name = i.ToString
                                    presetPics(i).Parent = Panel4
                                    ' Preset thumbnails stack every 70 units inside Panel4, so
                                    ' index 3 sits at Top 210 at scalingX 1. Eight rows take 560
                                    ' units of Panel4's 577-unit height.
                                    presetPics(i).Top = CInt(i * 70 * scalingX)
                                    presetPics(i).Left = CInt(21 * scalingX)
                                    presetPics(i).Width = CInt(120 * scalingX)
                                    presetPics(i).Height = CInt(60 * scalingX)
                                    presetPics(i).ForeColor = Color.Gray
                                    presetPics(i).BackColor = Color.Transparent
                                    presetPics(i).Visible = True
                                    presetPics(i).Tag = i

                                    presetPics(i).SizeMode = PictureBoxSizeMode.StretchImage
                                    ' makeRgn is given the preset's own shape type, not
                                    ' myShapeType, so each thumbnail keeps the outline of its own
                                    ' design.
                                    makeRgn(presetPics(i), PmyShapeType)
                                    presetPics(i).Image = preview
                                    presetPics(i).Invalidate()
                                    AddHandler presetPics(i).MouseUp, AddressOf presetPics_MouseUp

                                    ' i counts committed records only; a *begin with no later *end
                                    ' never adds an entry.
                                    i = i + 1
                            End Select
                        End If
                    End If
                Loop
                ' i has gone one past the last record, so myPresetCount becomes the last index. An
                ' empty file, or one with no *end, leaves it at -1 with no thumbnails.
                myPresetCount = i - 1
                objReader.Close()
                objReader.Dispose()
                Exit Do
            Else
                'return to default
                Try
                    'If my program is updated I have to go update old preset files
                    objwriter = New System.IO.StreamWriter(myStorageFile, False)
                    ' Defaults use the same marker and value layout the reader expects. Every
                    ' default record lists every key, so none inherits values from the record
                    ' before it.
                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Galvanized1")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("26")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("5")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("359")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("60")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("35")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("75")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Panel")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("359")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("60")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("35")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("75")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Stony")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("14")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("359")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("10")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("68")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("134")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Lichen2")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("17")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("5")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("359")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("48")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("47")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("55")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Material")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("18")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("5")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("158")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("251")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("79")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("47")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("55")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Wallpaper")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("22")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("349")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("51")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("47")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("55")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Sandstone")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("23")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("349")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("51")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("47")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("55")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("CD")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("27")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("349")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("51")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("47")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("55")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Leather")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("25")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("349")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("34")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("47")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("55")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Cloth3")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("18")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("5")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("360")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("47")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("20")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("166")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Plain")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("18")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("4")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("358")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("9")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("35")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("254")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Simplewood")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("11")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("4")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("358")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("9")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("35")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("194")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Wallpaper2")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("22")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("5")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("2")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("349")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("44")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("58")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("81")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("Grunge")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("6")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("359")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("34")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("25")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("139")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                    objwriter.WriteLine("*begin")
                    objwriter.WriteLine("PlainRounded")
                    objwriter.WriteLine("*shapetype")
                    objwriter.WriteLine("1")
                    objwriter.WriteLine("*texturetype")
                    objwriter.WriteLine("26")
                    objwriter.WriteLine("*beveltype")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*hue1")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*hue2")
                    objwriter.WriteLine("359")
                    objwriter.WriteLine("*sat")
                    objwriter.WriteLine("30")
                    objwriter.WriteLine("*brt")
                    objwriter.WriteLine("35")
                    objwriter.WriteLine("*opa")
                    objwriter.WriteLine("255")
                    objwriter.WriteLine("*fontname")
                    objwriter.WriteLine("Arial")
                    objwriter.WriteLine("*fontfillcol")
                    objwriter.WriteLine("-1")
                    objwriter.WriteLine("*fontotlcol")
                    objwriter.WriteLine("-16777216")
                    objwriter.WriteLine("*fontotl")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontshadow")
                    objwriter.WriteLine("True")
                    objwriter.WriteLine("*fontstyle")
                    objwriter.WriteLine("0")
                    objwriter.WriteLine("*fontsize")
                    objwriter.WriteLine("13")
                    objwriter.WriteLine("*end")

                Catch ex As Exception
                    ' Rethrowing ends the load rather than looping back to a file that could not
                    ' be created. Finally still closes the writer when it was opened.
                    Throw
                Finally
                    If objwriter IsNot Nothing Then
                        objwriter.Close()
                        objwriter.Dispose()
                    End If
                End Try
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Redraws one preset thumbnail, with or without the highlight. It loads that record into the
    ''' Pmy* fields and calls DrawPresetButton, as readPresets does. The Pmy* fields still hold this
    ''' record afterwards.
    ''' </summary>
    Private Sub redrawPreset(ByVal whichPicbox As Integer, ByVal highlight As Boolean)
        Dim preview As Image
        pMyPresetName = myPresetButtons(whichPicbox).myName
        PmyShapeType = myPresetButtons(whichPicbox).shapetype
        PmyTextureType = myPresetButtons(whichPicbox).texturetype
        PmyBevelType = myPresetButtons(whichPicbox).beveltype
        PmyHue1 = myPresetButtons(whichPicbox).hue1
        PmyHue2 = myPresetButtons(whichPicbox).hue2
        PmySat = myPresetButtons(whichPicbox).sat
        PmyBrt = myPresetButtons(whichPicbox).brt
        PmyOpa = myPresetButtons(whichPicbox).opa
        PmyFontname = myPresetButtons(whichPicbox).fontname
        PmyFontFillCol = myPresetButtons(whichPicbox).fontfillcol
        PmyFontOtlCol = myPresetButtons(whichPicbox).fontotlcol
        PmyFontOtl = myPresetButtons(whichPicbox).fontotl
        PmyFontShadow = myPresetButtons(whichPicbox).fontshadow
        PmyFontStyle = myPresetButtons(whichPicbox).fontstyle
        PmyFontSize = myPresetButtons(whichPicbox).fontsize
        preview = DrawPresetButton(pMyPresetName, highlight)
        ' A clone is assigned, so the PictureBox holds its own copy of the returned image.
        presetPics(whichPicbox).Image = DirectCast(preview.Clone, Image)
        presetPics(whichPicbox).Invalidate()
    End Sub
    ''' <summary>
    ''' Applies a clicked preset. It unhighlights the previous one, copies the record into the live
    ''' my* values, rebuilds the examples and sliders, highlights the clicked thumbnail, and
    ''' re-marks the matching shape, bevel and texture.
    ''' </summary>
    Private Sub presetPics_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim thePicBox As PictureBox = CType(sender, PictureBox)
        Dim whichPicbox As Integer = CInt(thePicBox.Tag)

        myPresetSelect = CInt(thePicBox.Tag)

        ' myOldPresetSelect is -1 on the first pick and right after a delete, when no thumbnail is
        ' highlighted.
        If myOldPresetSelect <> -1 Then
            redrawPreset(myOldPresetSelect, False)
        End If

        'set values from the recovered preset

        myBevelType = myPresetButtons(whichPicbox).beveltype
        ' Every design value is replaced, so every control showing one must be refreshed. The
        ' sliders are handled below and the font label, swatches and checks by highLightElements.
        myBrt = myPresetButtons(whichPicbox).brt
        myFontname = myPresetButtons(whichPicbox).fontname
        myFontOtl = myPresetButtons(whichPicbox).fontotl
        myFontOtlCol = myPresetButtons(whichPicbox).fontotlcol
        myFontFillCol = myPresetButtons(whichPicbox).fontfillcol
        myFontShadow = myPresetButtons(whichPicbox).fontshadow
        myFontSize = myPresetButtons(whichPicbox).fontsize
        myFontStyle = myPresetButtons(whichPicbox).fontstyle
        myHue1 = myPresetButtons(whichPicbox).hue1
        myHue2 = myPresetButtons(whichPicbox).hue2
        myOpa = myPresetButtons(whichPicbox).opa
        mySat = myPresetButtons(whichPicbox).sat
        myTextureType = myPresetButtons(whichPicbox).texturetype
        myShapeType = myPresetButtons(whichPicbox).shapetype

        Dim i As Integer
        For i = 0 To 6
            Dim preview As Image = DrawButton("Button " & i.ToString, False)
            examplePB(i).Image = preview
            ' makeRgn reshapes each example to the preset's shape after its new image is set.
            makeRgn(examplePB(i), myShapeType)
        Next i

        ' myHSBColor is rebuilt from the preset before drawSliders and findSliderPositions, which
        ' read the knob positions back out of it.
        myHSBColor = mycoltool.HSBToLong(CLng(myHue1), CLng(mySat), CLng(myBrt))

        drawSliders()
        findSliderPositions()

        ' Clicking the already selected preset also works: it was redrawn plain above and is
        ' highlighted again here.
        redrawPreset(myPresetSelect, True)
        myOldPresetSelect = myPresetSelect
        highLightElements()
    End Sub


    ''' <summary>
    ''' Selects a texture. The previous thumbnail's saved picture is put back and the clicked one is
    ''' cloned twice. One clone gets a translucent green wash and is shown, then the examples are
    ''' redrawn with the new myTextureType.
    ''' </summary>
    Private Sub texturePicArray_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim thePicBox As PictureBox = CType(sender, PictureBox)

        myTextureType = CInt(thePicBox.Tag)

        ' The saved clone is restored instead of reloading the texture. The thumbnail was a random
        ' crop made at load time, so reloading would show a different crop.
        If oldTexturePicArrayNum <> -1 Then
            texturePicArray(oldTexturePicArrayNum).Image = oldTexturePicArrayImage
        End If
        ' Both clones come from the current, unwashed picture: old stays clean for the next
        ' restore and new gets the wash. Clicking the already highlighted texture restores it
        ' first, so the wash is never applied twice.
        oldTexturePicArrayImage = DirectCast(texturePicArray(myTextureType).Image.Clone, Bitmap)
        newTexturePicArrayImage = DirectCast(texturePicArray(myTextureType).Image.Clone, Bitmap)
        Dim g2 As Graphics = Graphics.FromImage(newTexturePicArrayImage)
        Using tmpBrush As New SolidBrush(Color.FromArgb(75, 0, 255, 0))
            ' The wash has alpha 75 of 255, about 29 percent green, over the 120×60 scaled area.
            g2.FillRectangle(tmpBrush, 0, 0, 120 * scalingX, 60 * scalingX)
        End Using
        g2.Dispose()
        ' The washed clone is shown while the clean one waits in oldTexturePicArrayImage.
        texturePicArray(myTextureType).Image = newTexturePicArrayImage
        oldTexturePicArrayNum = myTextureType

        Dim i As Integer
        For i = 0 To 6
            Dim preview As Image = DrawButton("Button " & i.ToString, False)
            examplePB(i).Image = preview
            makeRgn(examplePB(i), myShapeType)
        Next i

    End Sub
    Private Sub texturePicArray_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Selects a shape using the same restore, clone and wash steps. It then reloads all nine bevel
    ''' thumbnails, because bevel art is stored per shape, re-highlights the current bevel and
    ''' redraws the examples.
    ''' </summary>
    Private Sub shapePicArray_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim i As Integer
        Dim thePicBox As PictureBox = CType(sender, PictureBox)

        myShapeType = CInt(thePicBox.Tag)

        If oldShapePicArrayNum <> -1 Then
            shapePicArray(oldShapePicArrayNum).Image = oldShapePicArrayImage
        End If
        oldShapePicArrayImage = DirectCast(shapePicArray(myShapeType).Image.Clone, Bitmap)
        newShapePicArrayImage = DirectCast(shapePicArray(myShapeType).Image.Clone, Bitmap)
        Dim g2 As Graphics = Graphics.FromImage(newShapePicArrayImage)
        Using tmpBrush As New SolidBrush(Color.FromArgb(75, 0, 255, 0))
            g2.FillRectangle(tmpBrush, 0, 0, 120 * scalingX, 60 * scalingX)
        End Using
        g2.Dispose()
        shapePicArray(myShapeType).Image = newShapePicArrayImage
        oldShapePicArrayNum = myShapeType

        'redo types of bevel
        For i = 0 To 8
            ' The bevel image name combines shape and bevel; shape 2 with bevel 5 loads s2b5_disp.
            ' Reloading removes the bevel row's green wash, so it is reapplied below.
            Dim myStr As String = "s" & myShapeType & "b" & i & "_disp"
            Dim preview As Bitmap = My.Resources.ResourceManager.GetObject(myStr)
            Dim pRect As New Rectangle(0, 0, CInt(120 * scalingX), CInt(60 * scalingX))
            bevelPicArray(i).Image = preview
            bevelPicArray(i).Invalidate()
        Next i

        ' oldBevelPicArrayImage is now a clean copy of the freshly loaded picture. A later bevel
        ' click therefore restores the new shape's art, not the previous shape's.
        oldBevelPicArrayImage = DirectCast(bevelPicArray(myBevelType).Image.Clone, Bitmap)
        newBevelPicArrayImage = DirectCast(bevelPicArray(myBevelType).Image.Clone, Bitmap)
        g2 = Graphics.FromImage(newBevelPicArrayImage)
        Using tmpBrush As New SolidBrush(Color.FromArgb(75, 0, 255, 0))
            g2.FillRectangle(tmpBrush, 0, 0, 120 * scalingX, 60 * scalingX)
        End Using
        bevelPicArray(myBevelType).Image = newBevelPicArrayImage
        oldBevelPicArrayNum = myBevelType
        g2.Dispose()
        'redo buttons
        For i = 0 To 6
            ' Examples are redrawn and reshaped with makeRgn because both outline and bevel art
            ' follow myShapeType.
            Dim preview As Image = DrawButton("Button " & i.ToString, False)
            examplePB(i).Image = preview
            makeRgn(examplePB(i), myShapeType)
        Next i
    End Sub
    ''' <summary>
    ''' Selects a bevel with the same restore-then-wash steps as the texture row. The shape row is
    ''' left alone because a bevel change does not alter shape thumbnails.
    ''' </summary>
    Private Sub bevelPicArray_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim i As Integer
        Dim thePicBox As PictureBox = CType(sender, PictureBox)
        myBevelType = CInt(thePicBox.Tag)

        If oldBevelPicArrayNum <> -1 Then
            bevelPicArray(oldBevelPicArrayNum).Image = oldBevelPicArrayImage
        End If
        oldBevelPicArrayImage = DirectCast(bevelPicArray(myBevelType).Image.Clone, Bitmap)
        newBevelPicArrayImage = DirectCast(bevelPicArray(myBevelType).Image.Clone, Bitmap)
        Dim g2 As Graphics = Graphics.FromImage(newBevelPicArrayImage)
        Using tmpBrush As New SolidBrush(Color.FromArgb(75, 0, 255, 0))
            g2.FillRectangle(tmpBrush, 0, 0, 120 * scalingX, 60 * scalingX)
        End Using
        g2.Dispose()
        bevelPicArray(myBevelType).Image = newBevelPicArrayImage
        oldBevelPicArrayNum = myBevelType


        For i = 0 To 6
            Dim preview As Image = DrawButton("Button " & i.ToString, False)
            examplePB(i).Image = preview
            makeRgn(examplePB(i), myShapeType)
        Next i
    End Sub

    ''' <summary>
    ''' Escape closes the form, which still runs Form1_FormClosing and saves the settings.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Pressing on bare form background starts a window drag. Child controls receive their own
    ''' MouseDown, so this fires only outside them.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        mblnMouseDown = True
        msngX = e.X
        msngY = e.Y
        Me.Cursor = Cursors.SizeAll
    End Sub

    ''' <summary>
    ''' Releasing ends the drag by clearing the shared flag and restores the default cursor.
    ''' </summary>
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        mblnMouseDown = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' e.X is measured from the form, which moves with each step, so e.X - msngX is the pointer
    ''' travel since the last event. Grabbing at x 100 and moving to 110 shifts the window 10 pixels
    ''' right, and the next event measures again from 100.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If mblnMouseDown Then
            Me.Left = CInt(Me.Left + (e.X - msngX))
            Me.Top = CInt(Me.Top + (e.Y - msngY))
        End If
    End Sub

    ' closes the form
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Pressed state: PictureBox2 takes PictureBox1's place at the same spot until MouseUp.
        PictureBox1.Visible = False
        PictureBox2.Visible = True
    End Sub
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        ' MouseUp restores the unpressed picture and closes the form, even when the pointer is
        ' released outside the button.
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        Me.Close()
    End Sub

#Region "Sliders"
    ''' <summary>
    ''' Left hue knob: MouseDown records the grab offset inside the knob, MouseMove drags it and
    ''' MouseUp repaints the examples.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        mblnMouseDown = True
        msngX = e.X
        msngY = e.Y
        PictureBox3.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        mblnMouseDown = False
        PictureBox3.Cursor = Cursors.Default
        ' The examples are redrawn once, on release; during the drag only the knob and its value
        ' change.
        redrawButtons()
    End Sub
    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        Dim multi As Single
        If mblnMouseDown Then
            ' Three cases. Past the strip start the knob clamps to 29. Where it would overlap the
            ' right knob it stops 8 units (one knob width) before it. Otherwise it moves by the
            ' drag distance, which keeps the left knob before the right one while dragging.
            If (PictureBox3.Left + (e.X - msngX)) < (29 * scalingX) Then
                PictureBox3.Left = CInt(29 * scalingX)
            ElseIf ((PictureBox3.Left + (e.X - msngX)) + (8 * scalingX)) > PictureBox4.Left Then
                PictureBox3.Left = CInt(PictureBox4.Left - (8 * scalingX))
            Else
                PictureBox3.Left = CInt(PictureBox3.Left + (e.X - msngX))
                ' Invalidate followed by Application.DoEvents repaints the strip straight away
                ' while the drag goes on.
                PictureBox8.Invalidate()
                Application.DoEvents()
            End If
            ' Hue spans 360 over the 171-unit strip, so at scalingX 1 the multiplier is about
            ' 2.105. A knob at Left 114 (85 past 29) gives CLng(178.9) = 179, and the far end at
            ' 200 gives 360.
            multi = CSng((360) / (171.0 * scalingX)) 'multiplier
            myHue1 = CLng(((PictureBox3.Left - (29 * scalingX)) * multi))
        End If
    End Sub

    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        mblnMouseDown = True
        msngX = e.X
        msngY = e.Y
        PictureBox4.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp
        mblnMouseDown = False
        PictureBox4.Cursor = Cursors.Default
        redrawButtons()
    End Sub
    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        Dim multi As Single
        If mblnMouseDown Then
            ' The right hue knob clamps at 200 on the right and 8 units past the left knob,
            ' mirroring PictureBox3.
            If (PictureBox4.Left + (e.X - msngX)) > (200 * scalingX) Then
                PictureBox4.Left = CInt(200 * scalingX)
            ElseIf (PictureBox4.Left + (e.X - msngX)) < (PictureBox3.Left + (8 * scalingX)) Then
                PictureBox4.Left = CInt(PictureBox3.Left + (8 * scalingX))
            Else
                PictureBox4.Left = CInt(PictureBox4.Left + (e.X - msngX))
                PictureBox8.Invalidate()
                Application.DoEvents()
            End If
            multi = CSng((360) / (171.0 * scalingX)) 'multiplier
            ' myHue2 uses the same 29 origin and multiplier as myHue1, so both share one 0 to 360
            ' scale.
            myHue2 = CLng(((PictureBox4.Left - (29 * scalingX)) * multi))
        End If
    End Sub

    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        mblnMouseDown = True
        msngX = e.X
        msngY = e.Y
        PictureBox5.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        mblnMouseDown = False
        PictureBox5.Cursor = Cursors.Default
        redrawButtons()
    End Sub

    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        Dim multi As Single
        If mblnMouseDown Then
            ' The mySat knob is clamped to 229..400, a 171-unit span.
            If (PictureBox5.Left + (e.X - msngX)) > (400 * scalingX) Then
                PictureBox5.Left = CInt(400 * scalingX)
            ElseIf (PictureBox5.Left + (e.X - msngX)) < (229 * scalingX) Then
                PictureBox5.Left = CInt(229 * scalingX)
            Else
                PictureBox5.Left = CInt(PictureBox5.Left + (e.X - msngX))
                PictureBox9.Invalidate()
                Application.DoEvents()
            End If
            ' The 100/171 multiplier maps the span to 0..100: Left 314 gives CLng(85 × 0.585) =
            ' CLng(49.7) = 50.
            multi = CSng((100) / (171 * scalingX)) 'multiplier
            mySat = CLng(((PictureBox5.Left - (229 * scalingX)) * multi))
            ' Unlike the hue knobs, this drag rebuilds myHSBColor and calls drawSliders and
            ' findSliderPositions on every move. The other strips recolour live, and the knob is
            ' re-placed from the value read back out of myHSBColor.
            myHSBColor = mycoltool.HSBToLong(CLng(myHue1), CLng(mySat), CLng(myBrt))
            drawSliders()
            findSliderPositions()
        End If
    End Sub

    Private Sub PictureBox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        mblnMouseDown = True
        msngX = e.X
        msngY = e.Y
        PictureBox6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseUp
        mblnMouseDown = False
        PictureBox6.Cursor = Cursors.Default
        redrawButtons()
    End Sub
    ''' <summary>
    ''' The myBrt knob works like the mySat one over 427..598, also mapped to 0..100 and also
    ''' refreshing the strips on each move.
    ''' </summary>
    Private Sub PictureBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseMove
        Dim multi As Single
        If mblnMouseDown Then
            If (PictureBox6.Left + (e.X - msngX)) > (598 * scalingX) Then
                PictureBox6.Left = CInt(598 * scalingX)
            ElseIf (PictureBox6.Left + (e.X - msngX)) < (427 * scalingX) Then
                PictureBox6.Left = CInt(427 * scalingX)
            Else
                PictureBox6.Left = CInt(PictureBox6.Left + (e.X - msngX))
                PictureBox10.Invalidate()
                Application.DoEvents()
            End If
            multi = CSng((100) / (171 * scalingX)) 'multiplier
            myBrt = CLng(((PictureBox6.Left - (427 * scalingX)) * multi))
            myHSBColor = mycoltool.HSBToLong(CLng(myHue1), CLng(mySat), CLng(myBrt))
            drawSliders()
            findSliderPositions()
        End If
    End Sub

    Private Sub PictureBox7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        mblnMouseDown = True
        msngX = e.X
        msngY = e.Y
        PictureBox7.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseUp
        mblnMouseDown = False
        PictureBox7.Cursor = Cursors.Default
        redrawButtons()
    End Sub
    ''' <summary>
    ''' The myOpa knob spans 627..797, 170 units, with a multiplier of 255/171. The far end gives
    ''' CLng(170 × 1.491) = CLng(253.5) = 254.
    ''' </summary>
    Private Sub PictureBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove
        Dim multi As Single
        If mblnMouseDown Then
            If (PictureBox7.Left + (e.X - msngX)) > (797 * scalingX) Then
                PictureBox7.Left = CInt(797 * scalingX)
            ElseIf (PictureBox7.Left + (e.X - msngX)) < (627 * scalingX) Then
                PictureBox7.Left = CInt(627 * scalingX)
            Else
                PictureBox7.Left = CInt(PictureBox7.Left + (e.X - msngX))

                PictureBox11.Invalidate()
                Application.DoEvents()
            End If
            multi = CSng((255) / (171 * scalingX))
            myOpa = CLng(((PictureBox7.Left - (627 * scalingX)) * multi))
            ' myOpa becomes the alpha byte in Color.FromArgb, which throws outside 0..255, so it
            ' is clamped to that range.
            If myOpa > 255 Then
                myOpa = 255
            End If
            If myOpa < 0 Then
                myOpa = 0
            End If
            ' Only drawSliders runs: the strips repaint with the new alpha. myHSBColor and the
            ' knob positions are not recomputed because myOpa is not part of that value.
            drawSliders()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Example buttons can be dragged anywhere; no bounds are applied and dropping one redraws
    ''' nothing.
    ''' </summary>
    Private Sub examplepb_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim thisPic As PictureBox = DirectCast(sender, PictureBox)
        mblnMouseDown = True
        msngX = e.X
        msngY = e.Y
        thisPic.Cursor = Cursors.Hand
    End Sub
    Private Sub examplepb_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim thisPic As PictureBox = DirectCast(sender, PictureBox)
        mblnMouseDown = False
        thisPic.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Same delta rule as the form drag, applied to the example's Left and Top inside the form.
    ''' </summary>
    Private Sub examplepb_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim thisPic As PictureBox = DirectCast(sender, PictureBox)
        If mblnMouseDown Then
            thisPic.Left = CInt(thisPic.Left + (e.X - msngX))
            thisPic.Top = CInt(thisPic.Top + (e.Y - msngY))
        End If
    End Sub

    ''' <summary>
    ''' Paints the four slider strips as one-pixel columns. The colour strips are drawn with the
    ''' current opacity and the opacity strip ramps from clear to opaque, so the strips show
    ''' translucency as well as colour.
    ''' </summary>
    Private Sub drawSliders()
        Dim multi As Single
        ' Each column index becomes a value through a fixed multiplier: 360/171 per unit for the
        ' hue strip and 100/171 for the mySat and myBrt strips at scalingX 1.
        multi = CSng((360) / (171 * scalingX)) 'multiplier
        Dim tmpHSB As Long, tmpColLong As Long
        Dim i As Integer
        Dim j As Long
        Dim k As Long  'sat
        Dim l As Long  'brt
        Dim tmpPen As Pen
        Dim satMulti As Single = CSng(100 / (171 * scalingX))
        Dim brtMulti As Single

        brtMulti = CSng(100 / (171 * scalingX))
        ' One scratch bitmap is reused for all four strips. Each finished strip is cloned into its
        ' PictureBox because the Using block disposes tmpBit at the end.
        Using tmpBit As New Bitmap(CInt(171 * scalingX), CInt(30 * scalingX))
            Using g2 As Graphics = Graphics.FromImage(tmpBit)
                With mycoltool
                    k = mySat
                    l = myBrt
                    ' Hue strip: column i gets hue CInt(i × multi) with the current mySat and
                    ' myBrt, so column 85 at scalingX 1 is CInt(178.9) = 179. Every colour carries
                    ' alpha myOpa.
                    For i = 0 To CInt(171 * scalingX)
                        j = CInt(i * multi)
                        tmpHSB = .HSBToLong(j, k, l)
                        tmpColLong = .HSBToRGB(tmpHSB)
                        ' A new Pen per column is disposed right after its line, so the repaints
                        ' on each slider move do not accumulate GDI objects.
                        tmpPen = New Pen(Color.FromArgb(CInt(myOpa), CInt(.red(tmpColLong)), CInt(.green(tmpColLong)), CInt(.blue(tmpColLong))), 1)
                        g2.DrawLine(tmpPen, i, 0, i, 30)
                        tmpPen.Dispose()
                    Next i
                    PictureBox8.Image = DirectCast(tmpBit.Clone, Image)
                    PictureBox8.Invalidate()

                    ' Clearing to opaque dark grey before each strip gives the translucent columns
                    ' a fixed backdrop instead of the previous strip's colours.
                    g2.Clear(Color.FromArgb(255, 32, 32, 32))
                    ' The mySat strip keeps the hue from myHSBColor and the current myBrt, and
                    ' varies the second argument as CInt(i × 100/171).
                    j = .Hue(myHSBColor)
                    For i = 0 To CInt(171 * scalingX)
                        tmpHSB = .HSBToLong(j, CInt(i * satMulti), l)
                        tmpColLong = .HSBToRGB(tmpHSB)
                        tmpPen = New Pen(Color.FromArgb(CInt(myOpa), CInt(.red(tmpColLong)), CInt(.green(tmpColLong)), CInt(.blue(tmpColLong))), 1)
                        g2.DrawLine(tmpPen, i, 0, i, 30)
                        tmpPen.Dispose()
                    Next i
                    PictureBox9.Image = DirectCast(tmpBit.Clone, Image)
                    PictureBox9.Invalidate()


                    g2.Clear(Color.FromArgb(255, 32, 32, 32))
                    ' The myBrt strip varies the third argument the same way, keeping the hue
                    ' taken above and the current mySat.
                    For i = 0 To CInt(255 * scalingX)
                        tmpHSB = .HSBToLong(j, k, CInt(i * brtMulti))
                        tmpColLong = .HSBToRGB(tmpHSB)
                        tmpPen = New Pen(Color.FromArgb(CInt(myOpa), CInt(.red(tmpColLong)), CInt(.green(tmpColLong)), CInt(.blue(tmpColLong))), 1)
                        g2.DrawLine(tmpPen, i, 0, i, 30)
                        tmpPen.Dispose()
                    Next i
                    PictureBox10.Image = DirectCast(tmpBit.Clone, Image)
                    PictureBox10.Invalidate()

                    g2.Clear(Color.FromArgb(255, 32, 32, 32))
                    j = .Hue(myHSBColor)
                    ' One colour for the whole opacity strip; only the alpha changes per column.
                    tmpHSB = .HSBToLong(j, k, l)
                    tmpColLong = .HSBToRGB(tmpHSB)
                    ' Alpha ramps with the column: i × 255 / 171 at scalingX 1. Column 0 is fully
                    ' clear, column 85 is CInt(126.75) = 127 and column 171 is 255; Math.Min caps
                    ' it at 255.
                    For i = 0 To CInt(171 * scalingX)
                        tmpPen = New Pen(Color.FromArgb(CInt(Math.Min(255, i * 255 / (171 * scalingX))), CInt(.red(tmpColLong)), CInt(.green(tmpColLong)), CInt(.blue(tmpColLong))), 1)
                        g2.DrawLine(tmpPen, i, 0, i, 30)
                        tmpPen.Dispose()
                    Next i
                    PictureBox11.Image = DirectCast(tmpBit.Clone, Image)
                    PictureBox11.Invalidate()
                End With
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Inverse of the drag formulas: each knob's Left is its strip origin plus the value's share of
    ''' 171 units, truncated by Int. Hue 179 gives Int(171 × 179/360) = Int(85.03) = 85, so the left
    ''' knob lands at 114, which the drag formula maps back to 179.
    ''' </summary>
    Sub findSliderPositions()
        Dim tmpJ As Integer
        With mycoltool
            ' The left knob reads its hue out of myHSBColor. The right knob below uses myHue2
            ' directly because myHSBColor holds only one hue.
            tmpJ = CInt(Int(171.0 * scalingX * (.Hue(myHSBColor) / 360)))
            PictureBox3.Left = CInt(29 * scalingX + tmpJ)
            tmpJ = CInt(Int(171.0 * scalingX * (myHue2 / 360)))
            PictureBox4.Left = CInt(29 * scalingX + tmpJ)
            tmpJ = CInt(Int(171.0 * scalingX * (.Saturation(myHSBColor) / 100)))
            PictureBox5.Left = CInt(229 * scalingX + tmpJ)
            tmpJ = CInt(Int(171.0 * scalingX * (.Brightness(myHSBColor) / 100)))
            PictureBox6.Left = CInt(427 * scalingX + tmpJ)
            ' myOpa maps over 255: a value of 128 gives Int(171 × 0.502) = 85, placing the knob at
            ' 712.
            tmpJ = CInt(Int(171.0 * scalingX * (myOpa / 255)))
            PictureBox7.Left = CInt(627 * scalingX + tmpJ)
        End With
    End Sub
    ''' <summary>
    ''' Repaints all seven examples from the current my* values and reshapes each with makeRgn for
    ''' myShapeType. It runs after a slider release and after any font, colour or check change.
    ''' </summary>
    Private Sub redrawButtons()
        Dim i As Integer
        For i = 0 To 6
            Dim preview As Image = DrawButton("Button " & i.ToString, False)
            examplePB(i).Image = preview
            makeRgn(examplePB(i), myShapeType)
        Next i
    End Sub
    ' fonts
    Private Sub Label1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseUp
        ' The dialog opens on the current font name and size. Colour, apply, effects and help are
        ' hidden, so only family, style and size can change.
        Dim tmpFD As New FontDialog
        tmpFD.ShowColor = False
        tmpFD.ShowApply = False
        tmpFD.ShowEffects = False
        tmpFD.ShowHelp = False

        Dim myInitFont As Font = New Font(myFontname, myFontSize)
        tmpFD.Font = myInitFont

        If tmpFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myFontname = tmpFD.Font.Name
            ' CInt rounds the dialog's Single size to whole points, so 12.75 becomes 13; sizes are
            ' stored as integers in settings and presets.
            myFontSize = CInt(tmpFD.Font.Size)
            ' The FontStyle flags are stored as one integer: bold (1) plus italic (2) is saved as
            ' 3.
            myFontStyle = CInt(tmpFD.Font.Style)
            Label1.Text = myFontname & " " & CStr(myFontSize) & " pt"
            redrawButtons()
        End If
    End Sub

    ' colors
    Private Sub PictureBox12_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseUp
        ' A fresh ColorDialog opens each time. Cancelling leaves the colour, the swatch and the
        ' examples unchanged.
        Dim tmpCD As New ColorDialog()
        If tmpCD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myFontFillCol = tmpCD.Color
            PictureBox12.BackColor = myFontFillCol
            redrawButtons()
        End If

    End Sub
    Private Sub PictureBox13_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseUp
        Dim tmpCD As New ColorDialog()
        If tmpCD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myFontOtlCol = tmpCD.Color
            PictureBox13.BackColor = myFontOtlCol
            redrawButtons()
        End If
    End Sub

    ''' <summary>
    ''' Toggles myFontOtl and its check image together, then repaints. PictureBox15_Click does the
    ''' same for myFontShadow.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Select Case myFontOtl
            Case True
                PictureBox14.Image = My.Resources.fontotl_check_off
                myFontOtl = False
                redrawButtons()
            Case False
                PictureBox14.Image = My.Resources.fontotl_check_on
                myFontOtl = True
                redrawButtons()
        End Select
    End Sub
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Select Case myFontShadow
            Case True
                PictureBox15.Image = My.Resources.fontotl_check_off
                myFontShadow = False
                redrawButtons()
            Case False
                PictureBox15.Image = My.Resources.fontotl_check_on
                myFontShadow = True
                redrawButtons()
        End Select
    End Sub
    ''' <summary>
    ''' Pressing only swaps the image; the save itself runs on MouseUp.
    ''' </summary>
    Private Sub PictureBox17_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseDown
        PictureBox17.Image = My.Resources.preset_save_on
    End Sub

    ''' <summary>
    ''' Saves the current design as a new preset. It asks for a name through ButtonName, appends a
    ''' record to presets.dat, and adds the matching myPresetButtons entry and thumbnail at the end
    ''' of Panel4 without rereading the file.
    ''' </summary>
    Private Sub PictureBox17_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseUp
        PictureBox17.Image = My.Resources.preset_save_off
        'show dialog box
        'ask for name of button preset
        pMyPresetName = ""
        ' pMyPresetName is emptied and didCancel cleared before the ButtonName dialog. Once the
        ' dialog closes, didCancel decides whether to continue and pMyPresetName becomes the
        ' record name.
        Dim myStorageAreaName As String
        didCancel = False
        Dim tmpBN As New ButtonName()
        tmpBN.Left = CInt(Me.Left + (810 * scalingX))
        tmpBN.Top = CInt(Me.Top + (637 * scalingX))
        tmpBN.ShowDialog()
        If didCancel = True Then
            Exit Sub
        End If
        myStorageAreaName = myStorageArea & "\presets.dat"

        Dim objWriter As System.IO.StreamWriter
        Try
            ' True opens presets.dat for appending, so existing records stay and the new one
            ' follows in the marker and value layout that readPresets parses.
            objWriter = New System.IO.StreamWriter(myStorageAreaName, True)
            objWriter.WriteLine("*begin")
            objWriter.WriteLine(pMyPresetName)
            objWriter.WriteLine("*shapetype")
            objWriter.WriteLine(CStr(myShapeType))
            objWriter.WriteLine("*texturetype")
            objWriter.WriteLine(CStr(myTextureType))
            objWriter.WriteLine("*beveltype")
            objWriter.WriteLine(CStr(myBevelType))
            objWriter.WriteLine("*hue1")
            objWriter.WriteLine(CStr(myHue1))
            objWriter.WriteLine("*hue2")
            objWriter.WriteLine(CStr(myHue2))
            objWriter.WriteLine("*sat")
            objWriter.WriteLine(CStr(mySat))
            objWriter.WriteLine("*brt")
            objWriter.WriteLine(CStr(myBrt))
            objWriter.WriteLine("*opa")
            objWriter.WriteLine(CStr(myOpa))
            objWriter.WriteLine("*fontname")
            objWriter.WriteLine(myFontname)
            objWriter.WriteLine("*fontfillcol")
            objWriter.WriteLine(CStr(myFontFillCol.ToArgb))
            objWriter.WriteLine("*fontotlcol")
            objWriter.WriteLine(CStr(myFontOtlCol.ToArgb))
            objWriter.WriteLine("*fontotl")
            objWriter.WriteLine(CStr(myFontOtl))
            objWriter.WriteLine("*fontshadow")
            objWriter.WriteLine(CStr(myFontShadow))
            objWriter.WriteLine("*fontstyle")
            objWriter.WriteLine(CStr(myFontStyle))
            objWriter.WriteLine("*fontsize")
            objWriter.WriteLine(CStr(myFontSize))
            objWriter.WriteLine("*end")

            ' The Pmy* fields are filled from the live design before DrawPresetButton, the same
            ' state readPresets and redrawPreset set up before their calls.
            PmyBevelType = myBevelType
            PmyBrt = myBrt
            PmyFontFillCol = myFontFillCol
            PmyFontname = myFontname
            PmyFontOtl = myFontOtl
            PmyFontOtlCol = myFontOtlCol
            PmyFontShadow = myFontShadow
            PmyFontSize = myFontSize
            PmyFontStyle = myFontStyle
            PmyHue1 = myHue1
            PmyHue2 = myHue2
            PmyOpa = myOpa
            PmySat = mySat
            PmyTextureType = myTextureType
            PmyShapeType = myShapeType
            'this is probably enough to fool the program:)

            Dim preview As Image = DrawPresetButton(pMyPresetName, False)

            'add to the presets structure, too:)
            myPresetCount = myPresetCount + 1
            ' myPresetCount was just incremented, so it is the new last index; both arrays grow to
            ' it together.
            ReDim Preserve myPresetButtons(myPresetCount)
            myPresetButtons(myPresetCount).myName = pMyPresetName
            myPresetButtons(myPresetCount).beveltype = myBevelType
            myPresetButtons(myPresetCount).brt = myBrt
            myPresetButtons(myPresetCount).fontfillcol = myFontFillCol
            myPresetButtons(myPresetCount).fontname = myFontname
            myPresetButtons(myPresetCount).fontotl = myFontOtl
            myPresetButtons(myPresetCount).fontotlcol = myFontOtlCol
            myPresetButtons(myPresetCount).fontshadow = myFontShadow
            myPresetButtons(myPresetCount).fontsize = myFontSize
            myPresetButtons(myPresetCount).fontstyle = myFontStyle
            myPresetButtons(myPresetCount).hue1 = myHue1
            myPresetButtons(myPresetCount).hue2 = myHue2
            myPresetButtons(myPresetCount).opa = myOpa
            myPresetButtons(myPresetCount).sat = mySat
            myPresetButtons(myPresetCount).texturetype = myTextureType
            myPresetButtons(myPresetCount).shapetype = myShapeType

            ReDim Preserve presetPics(myPresetCount)
            presetPics(myPresetCount) = New PictureBox
            presetPics(myPresetCount).Name = myPresetCount.ToString
            presetPics(myPresetCount).Parent = Panel4
            ' The new thumbnail goes one 70-unit row below the last. Top is measured in the
            ' scrolled view, so Panel4.VerticalScroll.Value is subtracted to line it up with rows
            ' placed at load. With the panel scrolled by 100 at scalingX 1, index 4 gets Top 280 -
            ' 100 = 180.
            presetPics(myPresetCount).Top = CInt((myPresetCount * (70 * scalingX)) - (Panel4.VerticalScroll.Value))
            presetPics(myPresetCount).Left = CInt(21 * scalingX)
            presetPics(myPresetCount).Width = CInt(120 * scalingX)
            presetPics(myPresetCount).Height = CInt(60 * scalingX)
            presetPics(myPresetCount).ForeColor = Color.Gray
            presetPics(myPresetCount).BackColor = Color.Transparent
            presetPics(myPresetCount).Visible = True
            presetPics(myPresetCount).Tag = myPresetCount

            presetPics(myPresetCount).SizeMode = PictureBoxSizeMode.StretchImage
            makeRgn(presetPics(myPresetCount), PmyShapeType)
            presetPics(myPresetCount).Image = preview
            presetPics(myPresetCount).Invalidate()
            ' The new thumbnail gets the same MouseUp handler, so it can be picked and deleted
            ' like those read at load.
            AddHandler presetPics(myPresetCount).MouseUp, AddressOf presetPics_MouseUp

        Catch ex As Exception
            Throw
        Finally
            objWriter.Close()
            objWriter.Dispose()
        End Try
    End Sub

    Private Sub PictureBox16_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseDown
        PictureBox16.Image = My.Resources.preset_delete_on
    End Sub

    ''' <summary>
    ''' Deletes the selected preset. Later presets slide up one place, the last thumbnail is
    ''' disposed, both arrays shrink, and presets.dat is rewritten from myPresetButtons.
    ''' </summary>
    Private Sub PictureBox16_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseUp
        PictureBox16.Image = My.Resources.preset_delete_off
        'if no preset selected exit
        'remove a preset and all those after It, then lower the counter
        'rewrite file

        If myPresetSelect = -1 Then
            ' With nothing selected (-1), including right after a delete, the button only resets
            ' its image.
            Exit Sub
        End If
        Dim removePic As PictureBox
        Dim myStorageFile As String
        Dim i As Integer

        'reindex button >> picture box array AND preset array
        For i = myPresetSelect To myPresetCount - 1
            ' The PictureBoxes stay put and only their content moves: image, region and record
            ' shift down one. Deleting index 1 of 0..3 copies 2 to 1 and 3 to 2, then disposes box
            ' 3, so each remaining box's Tag still equals its index.
            presetPics(i).Image = presetPics(i + 1).Image
            makeRgn(presetPics(i), myPresetButtons(i + 1).shapetype)
            myPresetButtons(i) = myPresetButtons(i + 1)
        Next i

        'get receiving picture box
        removePic = presetPics(myPresetCount)

        'Try to de-allocate picture box from panel
        Controls.Remove(removePic)
        ' The last box's content has already moved up, so that box is taken out of the controls
        ' and disposed.
        removePic.Dispose()
        ' ReDim Preserve to myPresetCount - 1 drops the last slot of both arrays; after the
        ' decrement myPresetCount again names the last index.
        ReDim Preserve presetPics(myPresetCount - 1)
        ReDim Preserve myPresetButtons(myPresetCount - 1)
        myPresetCount = myPresetCount - 1

        ' Both selections are cleared, so the next preset click has no highlight to undo and
        ' another delete needs a new selection.
        myOldPresetSelect = -1
        myPresetSelect = -1

        myStorageFile = myStorageArea & "\presets.dat"
        Dim objWriter As System.IO.StreamWriter
        Try

            ' False overwrites the file, which ends up holding exactly the remaining records in
            ' their new order.
            objWriter = New System.IO.StreamWriter(myStorageFile, False)
            ' The loop runs to the already decremented myPresetCount, the new last index.
            For i = 0 To myPresetCount
                objWriter.WriteLine("*begin")
                objWriter.WriteLine(myPresetButtons(i).myName)
                objWriter.WriteLine("*shapetype")
                objWriter.WriteLine(CStr(myPresetButtons(i).shapetype))
                objWriter.WriteLine("*texturetype")
                objWriter.WriteLine(CStr(myPresetButtons(i).texturetype))
                objWriter.WriteLine("*beveltype")
                objWriter.WriteLine(CStr(myPresetButtons(i).beveltype))
                objWriter.WriteLine("*hue1")
                objWriter.WriteLine(CStr(myPresetButtons(i).hue1))
                objWriter.WriteLine("*hue2")
                objWriter.WriteLine(CStr(myPresetButtons(i).hue2))
                objWriter.WriteLine("*sat")
                objWriter.WriteLine(CStr(myPresetButtons(i).sat))
                objWriter.WriteLine("*brt")
                objWriter.WriteLine(CStr(myPresetButtons(i).brt))
                objWriter.WriteLine("*opa")
                objWriter.WriteLine(CStr(myPresetButtons(i).opa))
                objWriter.WriteLine("*fontname")
                objWriter.WriteLine(myPresetButtons(i).fontname)
                objWriter.WriteLine("*fontfillcol")
                objWriter.WriteLine(CStr(myPresetButtons(i).fontfillcol.ToArgb))
                objWriter.WriteLine("*fontotlcol")
                objWriter.WriteLine(CStr(myPresetButtons(i).fontotlcol.ToArgb))
                objWriter.WriteLine("*fontotl")
                objWriter.WriteLine(CStr(myPresetButtons(i).fontotl))
                objWriter.WriteLine("*fontshadow")
                objWriter.WriteLine(CStr(myPresetButtons(i).fontshadow))
                objWriter.WriteLine("*fontstyle")
                objWriter.WriteLine(CStr(myPresetButtons(i).fontstyle))
                objWriter.WriteLine("*fontsize")
                objWriter.WriteLine(CStr(myPresetButtons(i).fontsize))
                objWriter.WriteLine("*end")
            Next i
        Catch ex As Exception
            Throw
        Finally
            objWriter.Close()
            objWriter.Dispose()
        End Try
    End Sub
    ' highlight what I have last selected
    Private Sub highLightElements()
        ' Resets and re-marks the shape, bevel and texture rows for the current types and redraws
        ' the examples. It then syncs the font label, swatches and check images with the my*
        ' values. Form1_Load and presetPics_MouseUp call it after setting those values.
        Dim myStr As String
        Dim preview As Bitmap
        Dim pRect As Rectangle
        Dim i As Integer
        ' Shape and bevel rows are reloaded from resources rather than restored from old*Image,
        ' which clears any earlier wash in one pass. The bevel row uses myShapeType so its art
        ' matches the chosen shape.
        For i = 0 To 2
            myStr = "s" & i & "b" & 0 & "_disp"
            preview = My.Resources.ResourceManager.GetObject(myStr)
            pRect = New Rectangle(0, 0, CInt(120 * scalingX), CInt(60 * scalingX))
            shapePicArray(i).Image = preview
            shapePicArray(i).Invalidate()
        Next i

        For i = 0 To 8
            myStr = "s" & myShapeType & "b" & i & "_disp"
            preview = My.Resources.ResourceManager.GetObject(myStr)
            pRect = New Rectangle(0, 0, CInt(120 * scalingX), CInt(60 * scalingX))
            bevelPicArray(i).Image = preview
            bevelPicArray(i).Invalidate()
        Next i

        For i = 0 To 6
            Dim preview1 As Image = DrawButton("Button " & i.ToString, False)
            examplePB(i).Image = preview1
            makeRgn(examplePB(i), myShapeType)
        Next i

        Dim g2 As Graphics

        ' The clones are taken after the reload, so old*Image is clean and the Num fields point at
        ' the newly washed items.
        oldShapePicArrayImage = DirectCast(shapePicArray(myShapeType).Image.Clone, Bitmap)
        newShapePicArrayImage = DirectCast(shapePicArray(myShapeType).Image.Clone, Bitmap)
        g2 = Graphics.FromImage(newShapePicArrayImage)
        Using tmpBrush As New SolidBrush(Color.FromArgb(75, 0, 255, 0))
            g2.FillRectangle(tmpBrush, 0, 0, 120 * scalingX, 60 * scalingX)
        End Using
        shapePicArray(myShapeType).Image = newShapePicArrayImage
        oldShapePicArrayNum = myShapeType
        g2.Dispose()

        oldBevelPicArrayImage = DirectCast(bevelPicArray(myBevelType).Image.Clone, Bitmap)
        newBevelPicArrayImage = DirectCast(bevelPicArray(myBevelType).Image.Clone, Bitmap)
        g2 = Graphics.FromImage(newBevelPicArrayImage)
        Using tmpBrush As New SolidBrush(Color.FromArgb(75, 0, 255, 0))
            g2.FillRectangle(tmpBrush, 0, 0, 120 * scalingX, 60 * scalingX)
        End Using
        bevelPicArray(myBevelType).Image = newBevelPicArrayImage
        oldBevelPicArrayNum = myBevelType
        g2.Dispose()

        ' Texture thumbnails cannot be reloaded without a new random crop. The previously washed
        ' one is therefore restored from its saved clone before the current one is washed.
        If oldTexturePicArrayNum <> -1 Then
            texturePicArray(oldTexturePicArrayNum).Image = oldTexturePicArrayImage
        End If
        oldTexturePicArrayImage = DirectCast(texturePicArray(myTextureType).Image.Clone, Bitmap)
        newTexturePicArrayImage = DirectCast(texturePicArray(myTextureType).Image.Clone, Bitmap)
        g2 = Graphics.FromImage(newTexturePicArrayImage)
        Using tmpBrush As New SolidBrush(Color.FromArgb(75, 0, 255, 0))
            g2.FillRectangle(tmpBrush, 0, 0, 120 * scalingX, 60 * scalingX)
        End Using
        texturePicArray(myTextureType).Image = newTexturePicArrayImage
        oldTexturePicArrayNum = myTextureType

        g2.Dispose()

        ' The font controls are updated here because presetPics_MouseUp changes the font values
        ' without touching these controls.
        Label1.Text = myFontname & " " & CStr(myFontSize) & " pt"
        PictureBox12.BackColor = myFontFillCol
        Select Case myFontOtl
            Case True
                PictureBox14.Image = My.Resources.fontotl_check_on
            Case False
                PictureBox14.Image = My.Resources.fontotl_check_off
        End Select
        PictureBox13.BackColor = myFontOtlCol

        Select Case myFontShadow
            Case True
                PictureBox15.Image = My.Resources.fontotl_check_on
            Case False
                PictureBox15.Image = My.Resources.fontotl_check_off
        End Select
    End Sub


    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click

    End Sub
End Class
