' Shows a pannable, zoomable world map built from a 45 by 24 grid of 256-pixel tile resources,
' centred on the country at mpIndexSelected, and highlights that country. A pan or zoom changes
' the world-pixel centre cmX/cmY or gridSize, runs checkBounds and then drawMap, and DrawToBitmap
' then copies the fresh map into mydestbmp. Timer2 repaints mydestbmp on each tick and draws a
' pulsing shape or reticle over it, so mydestbmp must be refreshed before Timer2 is re-enabled.
' Hovering reads per-tile colour-reference bitmaps to find the country under the cursor, and a
' click without dragging selects it. Timer1 applies the keyboard flags that KeyDown and KeyUp set.
Imports System.Drawing.Imaging

Public Class mapForm
    'Objective:
    '---To show a map of the world in which the user can navigate and zoom into different countries

    'Declare Variables
    Dim zoom As Double 'we'll use this to calculate how much the image is to be zoomed in on
    Dim mX1 As Integer
    Dim mY1 As Integer
    Dim screenWidth As Integer
    Dim tileWidth As Integer
    Dim numTiles As Integer
    Dim tileHeight As Integer
    ''' <summary>
    ''' Measured in unscaled world pixels, where one tile is 256 wide, so the whole map spans 45*256
    ''' = 11520 by 24*256 = 6144.
    ''' </summary>
    Dim cmX As Integer 'always indicates absolute middle position of screen
    Dim cmY As Integer 'always indicates absolute middle position of screen
    Dim minGridSize As Double
    ''' <summary>
    ''' On-screen size in pixels of one 256-pixel tile; zoom = gridSize/256, and every zoom path
    ''' keeps gridSize between minimumGrid and 256, so zoom never exceeds 1.
    ''' </summary>
    Dim gridSize As Integer
    Dim mySprite As Integer
    ''' <summary>
    ''' Screen pixels times revZoom gives world pixels; at gridSize 128, zoom is 0.5 and revZoom is
    ''' 2.
    ''' </summary>
    Dim revZoom As Double
    Dim smX As Long 'tmp - starting coordinate for drawing the starting coordinate on the mainmap
    Dim smY As Long
    Dim startX As Long 'tmp - starting coordinate for drawing the starting coordinate on the mainmap
    Dim startY As Long
    Dim Xpos As Integer
    Dim Ypos As Integer
    Dim Xoffset As Integer 'offset of the map if tilewidth*256<control.box.width 
    Dim Yoffset As Integer 'offset of the map if tileheight*256<control.box.height 

    'Customized buttonIDs 
    Dim AddDown As Boolean
    ''' <summary>
    ''' KeyDown sets these flags and KeyUp clears them; Timer1 applies one step per tick while a
    ''' flag stays set, so holding a key repeats the move.
    ''' </summary>
    Dim subtractDown As Boolean
    Dim rightDown As Boolean
    Dim leftDown As Boolean
    Dim upDown As Boolean
    Dim downDown As Boolean

    Dim myCoords(339) As Point 'one for every country 
    Dim myST(339) As Integer 'one for every country 
    Dim countryNames(339) As String 'one for every country 
    Dim MouseIsDown As Boolean
    Dim mouseX As Integer
    Dim mouseY As Integer
    Dim oldMouseX As Integer
    Dim oldMouseY As Integer
    Dim minimumGrid As Integer
    Dim formLoading As Boolean
    Dim path As String
    Dim backRect As Rectangle
    Dim OrigBackRect As Rectangle
    Dim mousemoved As Boolean
    Dim myMapGraphics As Graphics
    Dim mydestbmp As Bitmap
    Dim mydestInfoBmp As Bitmap
    ''' <summary>
    ''' myAlpha, myInc and myCnt drive Timer2's pulse: the alpha rises and falls by myInc, and myCnt
    ''' counts frames until Timer2 switches itself off.
    ''' </summary>
    Dim myInc As Single
    ''' <summary>
    ''' Per-tick change in the reticle size and the reticle's extra size in pixels; Timer2 uses
    ''' these in place of alpha for small countries.
    ''' </summary>
    Dim myIncrement As Integer
    Dim myReticleSize As Integer
    Dim myStart As Single
    Dim myEnd As Single
    Dim myCnt As Integer
    Dim myAlpha As Single
    ''' <summary>
    ''' Lets Activated run its start-up only once; later activations skip it.
    ''' </summary>
    Dim justStarted As Boolean
    Public myCountriesNum As Long
    ''' <summary>
    ''' Index of the last country found under the cursor while hovering; a click without dragging
    ''' copies it to mpIndexSelected.
    ''' </summary>
    Public newCountrySelected As Integer
    ''' <summary>
    ''' ARGB value of the last colour-reference pixel under the cursor; the country search reruns
    ''' only when this value changes.
    ''' </summary>
    Dim oldHover As Long
    ''' <summary>
    ''' True during loading, so hover lookups are skipped until the first map is drawn.
    ''' </summary>
    Dim dontHover As Boolean
    Dim myShpName As String
    Dim myStartTile As Integer

    'Declare info panel information 
    Dim myBackground As Bitmap
    Dim myInfoBmp As Bitmap
    Dim myBackgroundGraphics As Graphics

    'Mouse Information
    Dim mblnMouseDown As System.Boolean   ' True when user is holding down the mouse button 
    ''' <summary>
    ''' Anchor for dragging; each MouseMove pans by the difference from this point and then moves
    ''' the anchor.
    ''' </summary>
    Dim msngX As Single                   ' Current Mouse X Location 
    Dim msngY As Single                   ' Current Mouse Y Location 

    ''' <summary>
    ''' True while the info image is shown in place of the map; the info and map buttons check it so
    ''' they cannot repeat their swap.
    ''' </summary>
    Dim infoIsVisible As Boolean

    Public Sub New()
        InitializeComponent()
        ' Load is wired here rather than through Handles; Form1_Load must run before Activated,
        ' which uses the bitmaps it creates.
        AddHandler Me.Load, AddressOf Form1_Load
    End Sub

    ''' <summary>
    ''' Sets up the 45 x 24 tile map, the zoom, the map and info bitmaps and the sizes of the form and
    ''' its boxes by scalingX. Activated then fades the form in and draws the first map.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each size and position here is a design value multiplied by scalingX, so the whole
        ' layout scales together.
        Me.ClientSize = New Size(CInt(851 * scalingX), CInt(725 * scalingX))
        PictureBox1.SetBounds(CInt(31 * scalingX), CInt(229 * scalingX), CInt(792 * scalingX), CInt(401 * scalingX))
        Label1.SetBounds(CInt(31 * scalingX), CInt(85 * scalingX), CInt(415 * scalingX), CInt(23 * scalingX))
        Label2.SetBounds(CInt(31 * scalingX), CInt(172 * scalingX), CInt(415 * scalingX), CInt(23 * scalingX))
        PictureBox2.SetBounds(CInt(759 * scalingX), CInt(678 * scalingX), CInt(78 * scalingX), CInt(36 * scalingX))
        PictureBox3.SetBounds(CInt(23 * scalingX), CInt(678 * scalingX), CInt(33 * scalingX), CInt(32 * scalingX))
        PictureBox4.SetBounds(CInt(73 * scalingX), CInt(681 * scalingX), CInt(90 * scalingX), CInt(26 * scalingX))
        PictureBox5.SetBounds(CInt(174 * scalingX), CInt(681 * scalingX), CInt(90 * scalingX), CInt(26 * scalingX))
        FlowLayoutPanel1.SetBounds(CInt(23 * scalingX), CInt(221 * scalingX), CInt(808 * scalingX), CInt(413 * scalingX))

        tileWidth = 45
        tileHeight = 24
        ' The smallest tile size at which 45 tiles still fill the map box width, so zooming out
        ' never leaves a gap at the sides; for example, a 792-pixel box gives ceil(792/45) = 18.
        minimumGrid = CInt(Math.Ceiling(PictureBox1.Width / tileWidth))
        ' Start at half size: each 256-pixel tile is drawn 128 pixels square.
        gridSize = 128
        zoom = gridSize / 256
        revZoom = 1 / zoom
        ' myMap is the visible composite. mydestbmp receives a copy of the plain map (tiles and
        ' capital star), and Timer2 and the fades redraw from that copy.
        myMap = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        myMapGraphics = Graphics.FromImage(myMap)
        mydestbmp = New Bitmap(PictureBox1.Width, PictureBox1.Height)

        ' The background resource is stretched from its own size to the whole client area;
        ' drawTheFlag repeats this draw to wipe out the previous flag.
        OrigBackRect = New Rectangle(0, 0, My.Resources.countryInfo_background.Width, My.Resources.countryInfo_background.Height)
        backRect = New Rectangle(0, 0, Me.ClientSize.Width, Me.ClientSize.Height)
        myBackground = New Bitmap(backRect.Width, backRect.Height)
        myBackgroundGraphics = Graphics.FromImage(myBackground)
        myBackgroundGraphics.DrawImage(My.Resources.countryInfo_background, backRect, OrigBackRect, GraphicsUnit.Pixel)
        Me.BackgroundImage = myBackground

        ' These flags hold back Activated's one-time set-up and the hover lookups until the first
        ' map exists.
        justStarted = True
        formLoading = True
        dontHover = True
        infoIsVisible = False
    End Sub

    ''' <summary>
    ''' On the first activation only, fades the form in, centres the map on the selected country,
    ''' draws the map and the flag, and starts both timers.
    ''' </summary>
    Private Sub mapForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Code that initializes the Form
        If justStarted = True Then
            Dim i As Integer
            'Fade form in
            Me.Opacity = 0.01
            Me.TopMost = True
            Me.Visible = True
            ' Opacity goes 0, 0.1 ... 1.0 in eleven steps with a pause of about 10 ms each;
            ' Refresh and DoEvents let the form repaint between steps.
            For i = 0 To 100 Step 10
                Me.Opacity = (i / 100)
                Me.Refresh()
                Threading.Thread.Sleep(10)
                Application.DoEvents()
            Next i

            'Close form 10
            dropForm10()

            justStarted = False
            ' The view starts centred on the selected country's centre, in world pixels.
            cmX = myCountries(mpIndexSelected).centerX
            cmY = myCountries(mpIndexSelected).centerY
            ' Reset Timer2's pulse, so the highlight starts fully transparent and builds up.
            myAlpha = 0.0!
            myInc = 0.1!
            myCnt = 0
            ' For a small country, the reticle starts at its base size and grows by 2 pixels per
            ' tick.
            If isSmallCountry(mpIndexSelected) Then
                myIncrement = 2
                myReticleSize = 0
            End If
            ' drawMap must run before DrawToBitmap so that mydestbmp receives this view; Timer2
            ' then paints over a copy of it on every tick.
            drawMap()
            Timer1.Enabled = True
            PictureBox1.Focus()
            formLoading = False
            dontHover = False
            PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)

            'Draw flag

            drawTheFlag()
            Label1.Text = myCountries(mpIndexSelected).name
            Label2.Text = myCountries(mpIndexSelected).Capital
            Timer2.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Redraws the form background with the selected country's flag. The flag is sized from its
    ''' flagRatio, has its right edge at 825*scalingX and is centred vertically on 110*scalingX.
    ''' </summary>
    Private Sub drawTheFlag()
        Dim mywidth As Integer
        Dim myheight As Integer
        Dim myRatio As Double
        Dim myRatioString As String
        Dim mySplitString() As String
        myRatioString = myCountries(mpIndexSelected).flagRatio
        mySplitString = Split(myRatioString, ":")
        ' flagRatio has the form "a:b", and myRatio = a/b is used as height over width; for
        ' example, "2:3" gives 0.667. A string without a colon, or with parts that are not
        ' numbers, throws here.
        myRatio = CDbl(mySplitString(0)) / CDbl(mySplitString(1))

        ' The flag is first tried at 400 wide; if its height would exceed 190, it is capped at 190
        ' high instead. At scalingX 1, a ratio of 2:3 would be 267 high, so the flag becomes 190
        ' high and 190*1.5 = 285 wide, while 1:3 fits at 400 by 133.
        If 400 * scalingX * myRatio > 190 * scalingX Then
            myheight = 190 * scalingX
            mywidth = 190 * scalingX * (1 / myRatio)
        Else
            mywidth = 400 * scalingX
            myheight = 400 * scalingX * myRatio
        End If
        Dim myXpos As Integer
        Dim myYpos As Integer
        ' Right-aligned: whatever the flag's width, its right edge stays at 825*scalingX.
        myXpos = 825 * scalingX - mywidth
        myYpos = 110 * scalingX - myheight / 2

        Dim myCountryNameModified As String
        Dim myFlag As Bitmap
        myCountryNameModified = prepFlagName(myCountries(mpIndexSelected).name)
        ' Flag bitmaps are resources named by prepFlagName; if no flag is found, the method
        ' returns before the background is redrawn, so the previous background stays.
        myFlag = My.Resources.ResourceManager.GetObject(myCountryNameModified)

        If IsNothing(myFlag) Then
            Exit Sub
        End If

        Dim mysource As Rectangle
        Dim mydest As Rectangle

        ' DrawImage takes the destination rectangle before the source, so mysource is where the
        ' flag lands on the form and mydest covers the whole flag image.
        mysource = New Rectangle(myXpos, myYpos, mywidth, myheight)
        mydest = New Rectangle(0, 0, myFlag.Width, myFlag.Height)

        'Draw Background 
        myBackgroundGraphics.DrawImage(My.Resources.countryInfo_background, backRect, OrigBackRect, GraphicsUnit.Pixel)

        'Draw flag onto background
        myBackgroundGraphics.DrawImage(myFlag, mysource, mydest, GraphicsUnit.Pixel)
        ' Reassigning the image and invalidating the form make it repaint with the new flag.
        Me.BackgroundImage = myBackground
        Me.Invalidate()
    End Sub
    ''' <summary>
    ''' Clears the movement flag for a released key, so Timer1 stops applying that key.
    ''' </summary>
    Private Sub Form1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Dim minc As Keys
        minc = e.KeyCode
        Select Case minc
            Case Keys.Add
                AddDown = False
            Case Keys.Subtract
                subtractDown = False
            Case Keys.Right
                rightDown = False
            Case Keys.Left
                leftDown = False
            Case Keys.Up
                upDown = False
            Case Keys.Down
                downDown = False
        End Select
    End Sub
    ''' <summary>
    ''' Esc closes the form. The other keys only set flags that Timer1 acts on, so movement speed
    ''' follows Timer1's interval, not the key-repeat rate.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

        Dim minc As Keys
        minc = e.KeyCode
        Select Case minc
            Case Keys.Add
                AddDown = True
            Case Keys.Subtract
                subtractDown = True
            Case Keys.Right
                rightDown = True
            Case Keys.Left
                leftDown = True
            Case Keys.Up
                upDown = True
            Case Keys.Down
                downDown = True
        End Select
    End Sub

    ''' <summary>
    ''' Starts a possible drag. mousemoved stays False unless MouseMove sees movement, and MouseUp
    ''' uses it to tell a click from a drag.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Set the State of the Mouse Button to Down.  
        mousemoved = False
        mblnMouseDown = True

        ' Set the Current Mouse Coordinates 
        msngX = e.X
        msngY = e.Y

        ' Change the Mouse Pointer to the move pointer 
        Me.Cursor = Cursors.SizeAll
    End Sub
    ''' <summary>
    ''' Each wheel event changes the tile size by 20 pixels, within minimumGrid..256, then
    ''' recomputes zoom and redraws. The centre stays at cmX/cmY, so zooming is about the middle of
    ''' the view, not the cursor.
    ''' </summary>
    Private Sub PictureBox1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseWheel
        'To zoom in, add to the tilesize variable tile
        If e.Delta > 0 Then ' zoom in. 
            gridSize = gridSize + 20
            If gridSize > 256 Then gridSize = 256
            zoom = gridSize / 256
            revZoom = 1 / zoom
            'calculate new mouse position...
            checkBounds()
            ' Timer2 is paused so none of its overlay ticks paint while myMap and mydestbmp are
            ' being rebuilt; it then resumes over the new copy.
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
                Application.DoEvents()
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Application.DoEvents()
            End If
        Else 'zoom out. 
            gridSize = gridSize - 20
            ' For example, 28 - 20 = 8 is raised back to a minimumGrid of 18.
            If gridSize < minimumGrid Then gridSize = minimumGrid
            zoom = gridSize / 256
            revZoom = 1 / zoom
            'calculate new mouse position...
            checkBounds()
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
                Application.DoEvents()
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Application.DoEvents()
            End If
        End If
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If mblnMouseDown = True Then ' If the User is Pressing the Mouse Button Down 
            'Calculate Difference of Mouse X and Y Locations 
            'Calculate New Map Location 
            mousemoved = True
            ' Drag distance in screen pixels, turned into world pixels by revZoom. The map follows
            ' the cursor, so dragging right lowers cmX: a 10-pixel drag at zoom 0.5 moves the
            ' centre 20 world pixels left.
            mouseX = e.X - msngX
            mouseY = e.Y - msngY
            cmX = cmX - mouseX * revZoom
            cmY = cmY - mouseY * revZoom
            ' Move the anchor so that the next event adds only the new movement.
            msngX = e.X
            msngY = e.Y
            Application.DoEvents()
            'draw the new map
            checkBounds()
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
                Application.DoEvents()
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Application.DoEvents()
            End If
        Else 'If the user is not pressing the mouse button down. He/she is hovering.
            If dontHover Then
                Exit Sub
            End If
            Dim myColor As Color
            Dim newColor As Long
            Dim difX As Integer
            Dim difY As Integer
            Dim newMouseX As Integer
            Dim newMouseY As Integer
            Dim spritext As Integer
            ' Offset of the cursor from the map box centre, using the box's design size times
            ' scalingX.
            difX = e.X - (792 * scalingX / 2)
            difY = e.Y - (401 * scalingX / 2)

            ' World pixel under the cursor; for example, cmX 5000, difX 100 and revZoom 2 give
            ' 5200.
            newMouseX = cmX + difX * revZoom
            newMouseY = cmY + difY * revZoom
            ' Tile numbers are 1-based and run row by row, 45 per row. World point (5200, 3000) is
            ' column 20, row 11, so it is tile 20 + 11*45 + 1 = 516.
            spritext = Int(newMouseX / 256) + Int(newMouseY / 256) * 45 + 1

            ' Pixel inside that tile. Mod keeps the sign, so a negative world coordinate leaves a
            ' negative remainder, and both values are then reset to the tile's corner.
            newMouseX = newMouseX Mod 256
            newMouseY = newMouseY Mod 256

            If newMouseX < 0 Or newMouseY < 0 Then
                newMouseY = 0
                newMouseX = 0
            End If
            Dim myPrefix As String
            ' Two sets of colour-reference tiles exist, and statesProvincesOn chooses which set is
            ' sampled.
            If statesProvincesOn = True Then
                myPrefix = "wm_colref_"
            Else
                myPrefix = "wm_colref2_"
            End If
            ' The grid has 45*24 = 1080 tiles; any number outside 1..1080 has no tile and is
            ' ignored.
            If spritext >= 1 And spritext <= 1080 Then
                myColor = CType(My.Resources.map.ResourceManager.GetObject(myPrefix & spritext), Bitmap).GetPixel(newMouseX, newMouseY)
                newColor = myColor.ToArgb 'Long
                ' The country search runs only when the colour changes. If no country matches,
                ' newCountrySelected keeps its earlier value while the cursor returns to the
                ' default.
                If newColor <> oldHover Then
                    oldHover = newColor
                    myShpName = ""
                    myStartTile = -1

                    Dim t As Integer
                    ' Checks indexes 0 through NUMCOUNTRIES inclusive; if two countries share a
                    ' colour, the later one wins.
                    For t = 0 To NUMCOUNTRIES
                        If myCountries(t).Colour = newColor Then
                            newCountrySelected = t
                            myShpName = myCountries(t).name
                            myStartTile = myCountries(t).startingTileNo
                        End If
                    Next
                    ' A hand cursor shows that the pointer is over a known country.
                    If myShpName <> "" Then
                        Me.Cursor = Cursors.Hand
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A release with no movement since MouseDown counts as a click that selects the hovered
    ''' country; after a drag, only the cursor is restored.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        MouseIsDown = False
        mblnMouseDown = False
        Me.Cursor = Cursors.Default
        If Not mousemoved Then
            'Show panel with country info. 
            Timer2.Enabled = False
            mpIndexSelected = newCountrySelected
            drawMap()
            Timer1.Enabled = True
            formLoading = False
            dontHover = False
            ' Capture the new plain map before Timer2 restarts; these steps match the start-up in
            ' Activated.
            PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)

            'Draw flag

            drawTheFlag()
            Label1.Text = myCountries(mpIndexSelected).name
            Label2.Text = myCountries(mpIndexSelected).Capital
            ' Restart the pulse from transparent for the newly selected country.
            myAlpha = 0.0!
            myInc = 0.1!
            myCnt = 0
            If isSmallCountry(mpIndexSelected) Then
                myIncrement = 2
                myReticleSize = 0
            End If
            Timer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Renders the visible part of the tile grid into myMap and shows it in PictureBox1. smX/smY
    ''' are the world coordinates of the view's top-left corner. From there, tiles are scaled to
    ''' gridSize and placed from startX/startY, which are zero or negative so that the first tile
    ''' can be partly cut off.
    ''' </summary>
    Private Sub drawMap()
        Dim mySrcBmp As New Bitmap(gridSize, gridSize)
        Dim mySrcBmpGraphics As Graphics
        mySrcBmpGraphics = Graphics.FromImage(mySrcBmp)
        Dim sPicRect As New Rectangle(0, 0, 256, 256)
        Dim sDestRect As New Rectangle(0, 0, gridSize, gridSize)
        Dim tmpImage1 As Bitmap
        Dim starSpriteNo As Integer
        Dim xloop, yloop As Integer
        Dim tmpsourcerect As Rectangle
        Dim increX As Integer
        Dim increY As Integer

        tmpsourcerect = New Rectangle(0, 0, 256, 256)

        ' For example, cmX 5000 with a 792-wide box at revZoom 2 gives smX = 5000 - 792 = 4208.
        smX = cmX - CLng(PictureBox1.Width / 2 * revZoom) 'convert to screen coordinates and center map
        smY = cmY - CLng(PictureBox1.Height / 2 * revZoom)
        ' Shift left by the part of the first tile that lies off-screen: 4208 Mod 256 = 112 world
        ' pixels, which at zoom 0.5 is -56 screen pixels.
        startX = (smX Mod 256) * -1 * zoom 'calculate draw-start position
        ' When smY is not positive, rows start at the top of the box and Yoffset does the vertical
        ' centring.
        If smY > 0 Then
            startY = (smY Mod 256) * -1 * zoom 'calculate draw-start position
        Else
            startY = 0
        End If

        ' First visible tile, 1-based and row by row; for example, smX 4208 and smY 1000 give 3*45
        ' + 16 + 1 = 152. Int rounds down.
        starSpriteNo = Int((smY) / 256) * 45 + Int((smX) / 256) + 1
        Dim mywidth As Integer
        Dim myheight As Integer
        Dim teststring As String

        ' Enough tiles to cover the box, plus one. Because the loops run 0 To this count, they
        ' draw one further row and column as well, which covers the partly visible tiles at the
        ' edges.
        myheight = Int(PictureBox1.Height / gridSize) + 1
        mywidth = Int(PictureBox1.Width / gridSize) + 1
        For yloop = 0 To myheight ' draws the whole screen
            For xloop = 0 To mywidth
                mySprite = starSpriteNo + (yloop * 45) + xloop
                ' Tile numbers outside 1..1080 have no resource and are skipped.
                If mySprite < 1 Or mySprite > 1080 Then Continue For
                teststring = "WM_" & mySprite
                tmpImage1 = CType(My.Resources.map.ResourceManager.GetObject(teststring), Bitmap)
                ' Each 256-pixel tile is first scaled onto the reused gridSize-square bitmap,
                ' which is then copied into myMap at its screen position.
                mySrcBmpGraphics.DrawImage(tmpImage1, sDestRect)
                Xpos = startX + xloop * gridSize 'calculate bitmap position
                Ypos = Yoffset + startY + yloop * gridSize
                sPicRect.X = Xpos 'set source position
                sPicRect.Y = Ypos
                sPicRect.Width = 256 'set width sprite
                sPicRect.Height = 256 'set height sprite
                ' Copies the gridSize square of mySrcBmp that sDestRect selects to (Xpos, Ypos) in
                ' myMap.
                myMapGraphics.DrawImage(mySrcBmp, Xpos, Ypos, sDestRect, GraphicsUnit.Pixel) 'draw sprite
            Next
        Next
        mySrcBmpGraphics.Dispose()
        mySrcBmp.Dispose()

        'Draw other on-screen information. 
        If isSmallCountry(mpIndexSelected) Then
            'Do Nothing
        Else
            'Show capital
            Dim myStar As Bitmap = My.Resources.star

            'Calculate drawing position. 
            'Step1. Get difference between screen-center coordinates and capitals coordinates
            increX = cmX - myCountries(mpIndexSelected).capitalsX
            increY = cmY - myCountries(mpIndexSelected).capitalsY
            'Step2. Multiply the difference with the gridsize vs. Tile width (256)
            increX = increX * zoom
            increY = increY * zoom
            'step3. Add the center coordinates of the screen
            increX = (mydestbmp.Width / 2) - increX
            increY = (mydestbmp.Height / 2) - increY
            'Step4. Subtract half the width and half the height of the star. 
            'Draw.
            Dim myDestRect As New Rectangle(increX - 14, increY - 14, 27, 27)
            ' The star is always 27 pixels square, whatever the zoom. For example, a capital 100
            ' world pixels right of centre at zoom 0.5 lands 50 pixels right of the box centre.
            myMapGraphics.DrawImage(My.Resources.star, myDestRect, 0, 0, myStar.Width, myStar.Height, GraphicsUnit.Pixel)
        End If
        ' myMap now holds only tiles and the star; callers copy it into mydestbmp with
        ' DrawToBitmap before Timer2 paints over it.
        PictureBox1.Image = myMap 'show on screen
        PictureBox1.Invalidate()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Applies each held key once per tick: + and - change the tile size by 10 within
    ''' minimumGrid..256, and the arrow keys move the centre by 100 world pixels. Each change is
    ''' followed by checkBounds and a redraw with Timer2 paused, so several held keys mean several
    ''' redraws in one tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Move the map accordingly 
        If AddDown Then
            gridSize = gridSize + 10
            If gridSize > 256 Then gridSize = 256
            zoom = gridSize / 256
            revZoom = 1 / zoom
            'calculate new mouse position...

            checkBounds()
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
            End If
        End If
        If subtractDown Then
            subtractDown = True
            gridSize = gridSize - 10
            If gridSize < minimumGrid Then gridSize = minimumGrid
            zoom = gridSize / 256
            revZoom = 1 / zoom
            'calculate new mouse position...
            checkBounds()
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)

            End If
        End If
        If rightDown Then
            rightDown = True
            ' 100 world pixels is 50 screen pixels at zoom 0.5, and 100 at full size.
            cmX = cmX + 100
            checkBounds()
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)

            End If
        End If
        If leftDown Then
            leftDown = True
            cmX = cmX - 100
            checkBounds()
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)

            End If
        End If
        If upDown Then
            upDown = True
            cmY = cmY - 100
            checkBounds()
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
            End If
        End If
        If downDown Then
            downDown = True
            cmY = cmY + 100
            checkBounds()
            If Timer2.Enabled Then
                Timer2.Enabled = False
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
                Timer2.Enabled = True
            Else
                drawMap()
                PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
            End If
        End If
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Keeps the centre inside the 11520 by 6144 world, and centres the map through offsets when it
    ''' is smaller than the box. It must run after any change to cmX, cmY or zoom, and before
    ''' drawMap.
    ''' </summary>
    Private Sub checkBounds()
        ' The centre may come no closer than half a box width, in world pixels, to either side. A
        ' 792-wide box at revZoom 2 keeps cmX between 792 and 11520 - 792 = 10728.
        If cmX < (PictureBox1.Width / 2) * revZoom Then cmX = (PictureBox1.Width / 2) * revZoom
        If cmX > (tileWidth * 256) - (PictureBox1.Width / 2) * revZoom Then
            cmX = (tileWidth * 256) - (PictureBox1.Width / 2) * revZoom
        End If
        ' The vertical limits apply only while the scaled map is taller than the box; otherwise
        ' cmY is left free.
        If cmY < (PictureBox1.Height / 2) * revZoom And (tileHeight * 256) * zoom > PictureBox1.Height Then
            cmY = (PictureBox1.Height / 2) * revZoom
        End If
        If cmY > (tileHeight * 256) - (PictureBox1.Height / 2) * revZoom And (tileHeight * 256) * zoom > PictureBox1.Height Then
            cmY = (tileHeight * 256) - (PictureBox1.Height / 2) * revZoom
        End If
        ' Yoffset is half the spare height: (box height - 6144*zoom) / 2.
        If (tileHeight * 256) * zoom < PictureBox1.Height Then ' if picturebox1.height > vertical map height
            Yoffset = (PictureBox1.Height - tileHeight * 256 * zoom) / 2 'set map in the middle of the screen vertically
        End If
        ' When the whole map fits both ways, the centre is forced to the world's middle, (5760,
        ' 3072).
        If (tileHeight * 256 * zoom < PictureBox1.Height) And (tileWidth * 256 * zoom < PictureBox1.Width) Then 'if image completely smaller than screen
            Yoffset = (PictureBox1.Height - tileHeight * 256 * zoom) / 2 'set map in the middle of the screen vertically
            Xoffset = (PictureBox1.Width - tileWidth * 256 * zoom) / 2 'set map in the middle of the screen horizontally
            'calculate new mouse position...
            cmX = tileWidth * 256 / 2
            cmY = tileHeight * 256 / 2
        End If
    End Sub

    ''' <summary>
    ''' Paints one frame of the selection highlight over a fresh copy of mydestbmp, then advances
    ''' the pulse, and switches itself off after 41 counted frames. Small countries get a reticle
    ''' that grows and shrinks. The nine listed large countries get their shape drawn from a grid of
    ''' tile images, and other countries get a single shape image; both shape paths fade the alpha
    ''' up and down.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'Draws the shape of the selected country on screen over the map.
        If amRendering Then Exit Sub
        ' amRendering blocks re-entry, since DoEvents inside a tick can let another tick start;
        ' each return path below clears it again.
        amRendering = True
        Dim tmpx, tmpy, oldCenterX, oldCenterY, tmpMap, mWidth, tileNo As Integer
        Dim destRect As Rectangle
        Dim tmpImageName As String
        Dim CountryImageName As String
        Dim mHeight As Integer
        Dim flagXpos As Integer
        Dim flagYpos As Integer

        If isSmallCountry(mpIndexSelected) Then
            'Draw reticle. 
            oldCenterX = myCountries(mpIndexSelected).centerX
            oldCenterY = myCountries(mpIndexSelected).centerY
            ' Screen position of the country centre, found by the same offset-times-zoom steps
            ' drawMap uses for the capital star.
            flagXpos = cmX - oldCenterX
            flagYpos = cmY - oldCenterY
            'Multiply the difference with the gridsize vs. Tile width (256)
            flagXpos = flagXpos * zoom
            flagYpos = flagYpos * zoom
            'Add the center coordinates of the screen
            flagXpos = (mydestbmp.Width / 2) - flagXpos
            flagYpos = (mydestbmp.Height / 2) - flagYpos
            tmpImageName = "Reticle"
            Using tmpImage As Bitmap = My.Resources.ResourceManager.GetObject(tmpImageName)
                ' The reticle is scaled with the map, enlarged by myReticleSize and centred on
                ' that point.
                destRect.X = flagXpos - (((tmpImage.Width * (gridSize / 256)) + myReticleSize) / 2)
                destRect.Y = flagYpos - (((tmpImage.Height * (gridSize / 256)) + myReticleSize) / 2)
                destRect.Width = (tmpImage.Width * (gridSize / 256)) + myReticleSize
                destRect.Height = (tmpImage.Height * (gridSize / 256)) + myReticleSize
                ' Redraw the plain map first, so the previous frame's reticle disappears.
                myMapGraphics.DrawImage(mydestbmp, 0, 0, mydestbmp.Width, mydestbmp.Height)
                myMapGraphics.DrawImage(tmpImage, destRect, 0, 0, tmpImage.Width, tmpImage.Height, GraphicsUnit.Pixel)
                PictureBox1.Image = myMap 'show on screen
                PictureBox1.Invalidate()
                Application.DoEvents()
            End Using
            myCnt = myCnt + 1
            If myCnt > 40 Then
                Timer2.Enabled = False
            End If

            ' The size changes by myIncrement on each tick, and the direction flips every 10
            ' ticks. Starting from 0 with a step of 2, the size goes 2 ... 20, then 18 ... 0, and
            ' then grows again.
            myReticleSize = myReticleSize + myIncrement
            If myCnt Mod 10 = 0 Then
                myIncrement = myIncrement * -1
            End If
            amRendering = False
            Exit Sub
        End If
        ' These nine names use the tiled path further down, because their shapes are stored as
        ' grids of tile images.
        If myCountries(mpIndexSelected).name = "Russia" Or myCountries(mpIndexSelected).name = "USA" Or myCountries(mpIndexSelected).name = "Canada" _
        Or myCountries(mpIndexSelected).name = "China" Or myCountries(mpIndexSelected).name = "Nunavut" Or myCountries(mpIndexSelected).name = "Indonesia" Or myCountries(mpIndexSelected).name = "Alaska" _
        Or myCountries(mpIndexSelected).name = "Brazil" Or myCountries(mpIndexSelected).name = "Australia" Then
            'Large countries are drawn tile by tile below.
        Else
            Dim clrMatrix As ColorMatrix
            Dim alphaAttributes As ImageAttributes
            Dim ColorMatrixElements As Single()()
            ' An identity colour matrix except for the alpha scale, so the shape is drawn at
            ' myAlpha opacity.
            ColorMatrixElements = New Single()() {New Single() {1, 0, 0, 0, 0}, New Single() {0, 1, 0, 0, 0}, New Single() {0, 0, 1, 0, 0}, New Single() {0, 0, 0, myAlpha, 0}, New Single() {0, 0, 0, 0, 1}}
            clrMatrix = New ColorMatrix(ColorMatrixElements)
            alphaAttributes = New ImageAttributes()
            alphaAttributes.SetColorMatrix(clrMatrix, ColorMatrixFlag.[Default], ColorAdjustType.Bitmap)

            ' Resource name: the lower-case country name with spaces, hyphens and apostrophes
            ' turned into underscores, plus "_shp"; for example, "Costa Rica" becomes
            ' "costa_rica_shp".
            tmpImageName = LCase(myCountries(mpIndexSelected).name) & "_shp"
            tmpImageName = tmpImageName.Replace(" ", "_")
            tmpImageName = tmpImageName.Replace("-", "_")
            tmpImageName = tmpImageName.Replace("'", "_")
            tmpImageName = LCase(tmpImageName)

            Using tmpImage As Bitmap = My.Resources.ResourceManager.GetObject(tmpImageName)
                ' A country without a shape resource draws nothing on this tick, and the tick does
                ' not count toward the 41-frame stop.
                If IsNothing(tmpImage) Then
                    amRendering = False
                    Exit Sub
                End If
                ' startingTileNo is read here as a 0-based tile index, 45 per row: 516 is column
                ' 21, row 11, which is world point (5376, 2816).
                tmpMap = myCountries(mpIndexSelected).startingTileNo
                tmpx = cmX - ((tmpMap Mod 45) * 256)
                tmpy = cmY - (Int(tmpMap / 45) * 256)
                tmpx = tmpx * zoom
                tmpy = tmpy * zoom
                tmpx = (mydestbmp.Width / 2) - tmpx
                tmpy = (mydestbmp.Height / 2) - tmpy
                ' The shape is placed one pixel up and left of its tile corner and scaled by
                ' gridSize/256.
                destRect.X = tmpx - 1
                destRect.Y = tmpy - 1
                destRect.Width = (tmpImage.Width * (gridSize / 256))
                destRect.Height = (tmpImage.Height * (gridSize / 256))
                myMapGraphics.DrawImage(mydestbmp, 0, 0, mydestbmp.Width, mydestbmp.Height)
                myMapGraphics.DrawImage(tmpImage, destRect, 0, 0, tmpImage.Width, tmpImage.Height, GraphicsUnit.Pixel, alphaAttributes)
                PictureBox1.Image = myMap 'show on screen
                PictureBox1.Invalidate()
                Application.DoEvents()
            End Using
            myCnt = myCnt + 1
            If myCnt > 40 Then
                Timer2.Enabled = False
            End If

            ' Alpha moves by 0.1 per frame and reverses once it leaves 0..0.5, so it cycles
            ' between about -0.1 and 0.6.
            myAlpha = myAlpha + myInc
            If myAlpha > 0.5 Or myAlpha < 0 Then
                myInc = myInc * -1
            End If
            Application.DoEvents()
            amRendering = False
            Exit Sub
        End If

        ' Size of each large country's shape grid in tiles. The tile images are numbered from 1,
        ' row by row, so Russia's 16 by 6 grid runs from russia_shp_1 to russia_shp_96.
        Select Case myCountries(mpIndexSelected).name
            Case "Russia"
                mWidth = 16
                mHeight = 6
                CountryImageName = "russia_shp"
            Case "Canada"
                mWidth = 11
                mHeight = 6
                CountryImageName = "canada_shp"
            Case "USA"
                mWidth = 11
                mHeight = 7
                CountryImageName = "usa_shp"
            Case "China"
                mWidth = 8
                mHeight = 6
                CountryImageName = "china_shp"
            Case "Nunavut"
                mWidth = 8
                mHeight = 4
                CountryImageName = "nunavut_shp"
            Case "Indonesia"
                mWidth = 7
                mHeight = 4
                CountryImageName = "indonesia_shp"
            Case "Alaska"
                mWidth = 7
                mHeight = 3
                CountryImageName = "alaska_shp"
            Case "Brazil"
                mWidth = 6
                mHeight = 6
                CountryImageName = "brazil_shp"
            Case "Australia"
                mWidth = 6
                mHeight = 5
                CountryImageName = "australia_shp"
        End Select
        tmpMap = myCountries(mpIndexSelected).startingTileNo

        ' The plain map is drawn first, then each shape tile over it, all within one frame.
        myMapGraphics.DrawImage(mydestbmp, 0, 0, mydestbmp.Width, mydestbmp.Height)
        Dim yloop As Integer
        Dim xloop As Integer

        Dim clrMatrix2 As ColorMatrix
        Dim alphaAttributes2 As ImageAttributes
        Dim ColorMatrixElements2 As Single()()
        ColorMatrixElements2 = New Single()() {New Single() {1, 0, 0, 0, 0}, New Single() {0, 1, 0, 0, 0}, New Single() {0, 0, 1, 0, 0}, New Single() {0, 0, 0, myAlpha, 0}, New Single() {0, 0, 0, 0, 1}}
        clrMatrix2 = New ColorMatrix(ColorMatrixElements2)
        alphaAttributes2 = New ImageAttributes()
        alphaAttributes2.SetColorMatrix(clrMatrix2, ColorMatrixFlag.[Default], ColorAdjustType.Bitmap)


        For yloop = 0 To mHeight - 1
            For xloop = 0 To mWidth - 1
                'Calculate x offset when drawing the tiles. 
                'Then calculate new y offset when the tile is completely drawn.
                tmpImageName = CountryImageName & "_" & (yloop * mWidth + xloop + 1)
                Using tmpImage As Bitmap = My.Resources.ResourceManager.GetObject(tmpImageName)
                    ' A missing tile ends the frame part-drawn, and the tick does not count toward
                    ' the stop.
                    If IsNothing(tmpImage) Then
                        amRendering = False
                        Exit Sub
                    End If
                    ' Each shape tile sits on the world tile that is offset by its row and column
                    ' from startingTileNo, 45 tiles per row.
                    tileNo = tmpMap + yloop * 45 + xloop 'no rotation and tilemove here 
                    tmpx = cmX - ((tileNo Mod 45) * 256)
                    tmpy = cmY - (Int(tileNo / 45) * 256)
                    tmpx = tmpx * zoom
                    tmpy = tmpy * zoom
                    tmpx = (mydestbmp.Width / 2) - tmpx
                    tmpy = (mydestbmp.Height / 2) - tmpy
                    destRect.X = tmpx - 1
                    destRect.Y = tmpy - 1
                    ' Each shape tile is drawn at the size of one map tile at the current zoom.
                    destRect.Width = (256 * (gridSize / 256))
                    destRect.Height = (256 * (gridSize / 256))
                    myMapGraphics.DrawImage(tmpImage, destRect, 0, 0, tmpImage.Width, tmpImage.Height, GraphicsUnit.Pixel, alphaAttributes2)
                End Using
            Next
        Next

        PictureBox1.Image = myMap 'show on screen
        PictureBox1.Invalidate()
        Application.DoEvents()
        ' The counter and alpha updates below match the single-image path.
        amRendering = False

        myCnt = myCnt + 1
        If myCnt > 40 Then
            Timer2.Enabled = False
        End If
        myAlpha = myAlpha + myInc
        If myAlpha > 0.5 Or myAlpha < 0 Then
            myInc = myInc * -1
        End If

        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Exit button: shows its pressed image on mouse down and closes the form on release.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.Image = My.Resources.mp_exit_on
    End Sub

    Private Sub PictureBox2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.Image = My.Resources.mp_exit_off
        Me.Close()
    End Sub

    Private Sub PictureBox3_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Image = My.Resources.cl_on
    End Sub

    ''' <summary>
    ''' Recentres on the selected country's centre without changing the zoom; the highlight resumes
    ''' only if it was still running before.
    ''' </summary>
    Private Sub PictureBox3_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox3.Image = My.Resources.cl_off
        cmX = myCountries(mpIndexSelected).centerX
        cmY = myCountries(mpIndexSelected).centerY
        Dim highlightOn As Boolean = Timer2.Enabled
        Timer2.Enabled = False
        drawMap()
        PictureBox1.DrawToBitmap(mydestbmp, PictureBox1.DisplayRectangle)
        Timer2.Enabled = highlightOn
    End Sub

    Private Sub PictureBox4_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        PictureBox4.Image = My.Resources.mp_info_on
    End Sub

    Private Sub PictureBox4_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp
        PictureBox4.Image = My.Resources.mp_info_off
    End Sub

    Private Sub PictureBox5_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        PictureBox5.Image = My.Resources.mp_map_on
    End Sub

    Private Sub PictureBox5_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        PictureBox5.Image = My.Resources.mp_map_off
    End Sub

    ''' <summary>
    ''' Replaces the map with the selected country's info image. The map fades to dark grey, and
    ''' then the image appears in PictureBox6 inside FlowLayoutPanel1.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As System.EventArgs) Handles PictureBox4.Click
        'Check if the information flowlayoutpanel is visible. If so, do not allow button click.

        If infoIsVisible Then Exit Sub

        'Stop the timer. 
        Timer2.Enabled = False

        'Fade current pic out. 
        fadeMapOut(PictureBox1, 32, 32, 32)

        Dim myCountryNameModified As String

        'Display the image that has the country information. 
        myCountryNameModified = prepRTFName(myCountries(mpIndexSelected).name)
        ' Info bitmaps are resources named by prepRTFName.
        myInfoBmp = CType(My.Resources.ResourceManager.GetObject(myCountryNameModified), Bitmap)

        If IsNothing(myInfoBmp) Then
            'No information available: show an empty panel.
            Dim myEmptyInfoBmp As Bitmap
            ' With no info resource, a blank panel in the same grey that the map faded to is
            ' shown; the box gets a clone because the original is disposed just below.
            myEmptyInfoBmp = New Bitmap(CInt(753 * scalingX), CInt(404 * scalingX))
            Dim tmg As Graphics
            tmg = Graphics.FromImage(myEmptyInfoBmp)
            tmg.Clear(Color.FromArgb(255, 32, 32, 32))
            PictureBox6.Image = myEmptyInfoBmp.Clone
            tmg.Dispose()
            myEmptyInfoBmp.Dispose()
        Else
            PictureBox6.Image = myInfoBmp
        End If
        PictureBox6.Invalidate()

        infoIsVisible = True

        FlowLayoutPanel1.Visible = True
        FlowLayoutPanel1.HorizontalScroll.Visible = False

    End Sub

    ''' <summary>
    ''' Leaves the info panel: hides the map box and the panel, then fades mydestbmp back in from
    ''' grey. When the info panel is not showing, it only stops Timer2.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As System.EventArgs) Handles PictureBox5.Click
        Timer2.Enabled = False
        If Not infoIsVisible Then Exit Sub

        If infoIsVisible = True Then
            PictureBox1.Visible = False
            infoIsVisible = False
        End If

        FlowLayoutPanel1.Visible = False
        fadeMapIn(PictureBox1, 32, 32, 32)
    End Sub

    ''' <summary>
    ''' Darkens the given image toward the given colour by drawing it and then a colour layer whose
    ''' alpha goes 0, 10 ... 250, with a pause of about 10 ms per step.
    ''' </summary>
    Private Sub fadeInfoOut(myPicBoxImage As Image, nRed As Integer, nGreen As Integer, nBlue As Integer)
        Using newBmp As New Bitmap(PictureBox6.Width, PictureBox6.Height)
            Dim tmpg As Graphics
            tmpg = Graphics.FromImage(newBmp)
            Dim tmpb As Drawing.SolidBrush
            Dim myloop As Integer
            For myloop = 0 To 255 Step 10
                tmpb = New Drawing.SolidBrush(Color.FromArgb(myloop, nRed, nGreen, nBlue))
                tmpg.DrawImage(myPicBoxImage, 0, 0, PictureBox6.Width, PictureBox6.Height)
                tmpg.FillRectangle(tmpb, 0, 0, PictureBox6.Width, PictureBox6.Height)

                PictureBox6.Image = newBmp
                PictureBox6.Invalidate()
                Threading.Thread.Sleep(10)
                Application.DoEvents()
            Next
            tmpg.Dispose()
        End Using
    End Sub
    ''' <summary>
    ''' Starts from the box's current image and lightens it from a colour layer at alpha 255 down to
    ''' 5, in steps of 10.
    ''' </summary>
    Private Sub fadeInfoIn(myPicBox As PictureBox, nRed As Integer, nGreen As Integer, nBlue As Integer)

        Using newbmp As New Bitmap(myPicBox.Width, myPicBox.Height)
            Dim tmpg As Graphics
            tmpg = Graphics.FromImage(newbmp)
            Dim tmpi As Drawing.Image
            tmpi = myPicBox.Image
            Dim tmpb As Drawing.SolidBrush
            Dim myloop As Integer
            For myloop = 255 To 0 Step -10
                tmpb = New Drawing.SolidBrush(Color.FromArgb(myloop, nRed, nGreen, nBlue))
                tmpg.DrawImage(tmpi, 0, 0, myPicBox.Width, myPicBox.Height)
                tmpg.FillRectangle(tmpb, 0, 0, myPicBox.Width, myPicBox.Height)

                myPicBox.Image = newbmp
                myPicBox.Invalidate()
                Threading.Thread.Sleep(10)
                Application.DoEvents()
            Next
            tmpg.Dispose()
        End Using
    End Sub
    ''' <summary>
    ''' Darkens the plain map toward the given colour by drawing mydestbmp and then a colour layer
    ''' whose alpha goes 0 ... 250 in steps of 10, pausing about 10 ms per step. It starts from
    ''' mydestbmp, not from whatever the box currently shows.
    ''' </summary>
    Private Sub fadeMapOut(myPicBox As PictureBox, nRed As Integer, nGreen As Integer, nBlue As Integer)
        Using newBmp As New Bitmap(myPicBox.Width, myPicBox.Height)
            Dim tmpg As Graphics
            tmpg = Graphics.FromImage(newBmp)
            Dim tmpb As Drawing.SolidBrush
            Dim myloop As Integer
            For myloop = 0 To 255 Step 10
                tmpb = New Drawing.SolidBrush(Color.FromArgb(myloop, nRed, nGreen, nBlue))
                tmpg.DrawImage(mydestbmp, 0, 0, myPicBox.Width, myPicBox.Height)
                tmpg.FillRectangle(tmpb, 0, 0, myPicBox.Width, myPicBox.Height)
                myPicBox.Image = newBmp
                myPicBox.Invalidate()
                Threading.Thread.Sleep(10)
                Application.DoEvents()
            Next
            tmpg.Dispose()
            ' The box gets a clone because newBmp is disposed when the Using block ends.
            myPicBox.Image = newBmp.Clone
        End Using
    End Sub
    ''' <summary>
    ''' Reverse of fadeMapOut: the colour layer over mydestbmp goes from alpha 255 down to 5, and
    ''' the box becomes visible on the first frame.
    ''' </summary>
    Private Sub fadeMapIn(myPicBox As PictureBox, nRed As Integer, nGreen As Integer, nBlue As Integer)
        Using NewBmp As New Bitmap(myPicBox.Width, myPicBox.Height)
            Dim tmpg As Graphics
            tmpg = Graphics.FromImage(NewBmp)
            Dim tmpi As Drawing.Image
            tmpi = myPicBox.Image
            Dim tmpb As Drawing.SolidBrush
            Dim myloop As Integer
            For myloop = 255 To 0 Step -10
                tmpb = New Drawing.SolidBrush(Color.FromArgb(myloop, nRed, nGreen, nBlue))
                tmpg.DrawImage(mydestbmp, 0, 0, myPicBox.Width, myPicBox.Height)
                tmpg.FillRectangle(tmpb, 0, 0, myPicBox.Width, myPicBox.Height)

                myPicBox.Image = NewBmp
                myPicBox.Invalidate()
                If myPicBox.Visible = False Then
                    myPicBox.Visible = True
                End If
                Threading.Thread.Sleep(10)
                Application.DoEvents()
            Next
            tmpg.Dispose()
            ' A clone again, so the final frame outlives the disposed NewBmp.
            myPicBox.Image = NewBmp.Clone
        End Using
    End Sub

    ''' <summary>
    ''' Fades the form out in 11 steps of about 25 ms as it closes, then sets the shared
    ''' alreadyLoading flag to False.
    ''' </summary>
    Private Sub mapForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim i As Integer
        For i = 100 To 0 Step -10
            Me.Opacity = (i / 100)
            Me.Invalidate()
            Threading.Thread.Sleep(25)
        Next i
        alreadyLoading = False
    End Sub

    ''' <summary>
    ''' When the form loses focus, writes the current map image as tmp.jpg under myStorageArea and
    ''' reloads the box from that file; any exception, such as the box having no image, is caught
    ''' and ignored.
    ''' </summary>
    Private Sub mapForm_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        Try
            'Then save the image to a file, open the file in the picture box so as not to take up too much ram. 
            PictureBox1.Image.Save(myStorageArea & "\tmp.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            PictureBox1.Image = Drawing.Image.FromFile(myStorageArea & "\tmp.jpg")
        Catch
            'Do nothing. 
        End Try
    End Sub
End Class
