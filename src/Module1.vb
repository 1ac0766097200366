''' <summary>
''' Holds the program's shared state and helpers. main makes the process DPI-aware and then shows
''' the main menu modally. Public fields carry game progress and two sets of button styles: plain
''' names for the main button and names starting with P for the preset button. DrawButton and
''' DrawPresetButton read those styles to paint a 120x60 button image, and makeRgn clips a picture
''' box to a matching outline. makeTurns, drawGameFlag, showAnswer and saveGameScore support a game
''' in progress, and high scores live in an encrypted file that readScoreTable loads whole and
''' saveHighScore rewrites whole. myStorageArea, myGame and RegionChosen must be set before any
''' score call, and scalingX before any drawing.
''' </summary>
Module Module1
    ''' <summary>
    ''' Bounds are upper indexes, so this is 10 rows by 11 columns of strings.
    ''' </summary>
    Public HighScoreList(9, 10) As String
    ''' <summary>
    ''' isHighScore and saveHighScore turn this name into a score-table index through
    ''' returnCountryNum, so it must be a name that function knows.
    ''' </summary>
    Public RegionChosen As String 'Used in the definition of the “states” routine
    Public megaBonus As Integer
    ''' <summary>
    ''' showAnswer adds 10 for each right answer, and saveGameScore tests and saves the total at the
    ''' end of a game.
    ''' </summary>
    Public myScore As Integer
    Public secondsUnder As Integer
    ''' <summary>
    ''' Also caps each region's list in saveHighScore, and isHighScore compares against the last of
    ''' these ten places.
    ''' </summary>
    Public Const MAXHIGHSCORES As Integer = 10 'For the high scores display
    Public MyHighScores() As Highscore
    ''' <summary>
    ''' readScoreTable sets this on every call from myStorageArea and myGame, and saveHighScore
    ''' writes to whatever path that read left here, so the read must come first.
    ''' </summary>
    Public ScoreFile As String
    Public myResolution As String 'Holds the current resolution

    Public goAway As Boolean 'Used to indicate we should nuke the form, truely close it.
    ''' <summary>
    ''' dropForm10 fades this window out, disposes it and sets the field to Nothing, so later calls
    ''' do nothing.
    ''' </summary>
    Public myform10 As Form10

    Public kCorrect As Boolean 'Used to indicate if we're displaying the CorrectForm
    Public kCorrectLeft As Integer
    Public kCorrectTop As Integer
    Public LetFade As Boolean
    Public letHelpFade As Boolean

    Public mpNameSelected As String
    Public mpIndexSelected As Integer
    'These variable relate to the color viewer
    Public myStorageArea As String

    ''' <summary>
    ''' Registers font bytes held in memory with GDI for this process; pcFonts is ByRef and receives
    ''' the number of fonts added.
    ''' </summary>
    Private Declare Auto Function AddFontMemResourceEx Lib "Gdi32.dll" (ByVal pbFont As IntPtr, ByVal cbFont As Int32, ByVal pdv As Integer, ByRef pcFonts As Integer) As IntPtr
    Private embeddedFonts As System.Drawing.Text.PrivateFontCollection 'Loaded once and shared by every call to GetFont.

    'Variables for the "Accent" color setup for the big button
    Public myHue1 As Long
    ''' <summary>
    ''' DrawButton picks a random hue between myHue1 and myHue2 each time it paints, so the two set
    ''' the range the accent colour can vary over.
    ''' </summary>
    Public myHue2 As Long
    Public mySat As Long
    Public myBrt As Long
    ''' <summary>
    ''' Used as the alpha of the button background in DrawButton, so it must lie from 0 to 255 or
    ''' Color.FromArgb throws; at 255 the texture underneath is fully hidden.
    ''' </summary>
    Public myOpa As Long
    Public myHSBColor As Long

    ''' <summary>
    ''' If no FontFamily can be built from this name, DrawButton falls back to the first embedded
    ''' font in regular style.
    ''' </summary>
    Public myFontname As String
    Public myFontFillCol As Color
    Public myFontOtlCol As Color
    Public myFontOtl As Boolean
    Public myFontShadow As Boolean
    ''' <summary>
    ''' Passed to GraphicsPath.AddString as the FontStyle bits, and ignored when the font name falls
    ''' back.
    ''' </summary>
    Public myFontStyle As Integer
    ''' <summary>
    ''' Used as the em size of the text path, so it is measured in the bitmap's pixels rather than
    ''' in points.
    ''' </summary>
    Public myFontSize As Integer

    'Variables for the "Accent" color setup for the preset button
    Public PmyHue1 As Long
    ''' <summary>
    ''' Upper end of the random hue range for DrawPresetButton, the same way myHue2 works for
    ''' DrawButton.
    ''' </summary>
    Public PmyHue2 As Long
    Public PmySat As Long
    Public PmyBrt As Long
    Public PmyOpa As Long
    Public PmyHSBColor As Long

    Public PmyFontname As String
    Public PmyFontFillCol As Color
    Public PmyFontOtlCol As Color
    Public PmyFontOtl As Boolean
    Public PmyFontShadow As Boolean
    Public PmyFontStyle As Integer
    Public PmyFontSize As Integer


    ''' <summary>
    ''' saveGameScore clears this before showing the ButtonName dialog and then reads it as the
    ''' player's name for the score.
    ''' </summary>
    Public pMyPresetName As String
    ''' <summary>
    ''' Each entry holds one preset with the same settings as the Pmy fields that DrawPresetButton
    ''' reads.
    ''' </summary>
    Public myPresetButtons() As PresetButtons
    ''' <summary>
    ''' DrawButton and DrawPresetButton both route their colour conversions through this one
    ''' instance.
    ''' </summary>
    Public mycoltool As New cc
    Public myBevel As String = "bevel0"
    ''' <summary>
    ''' Together with myBevelType it forms the bevel resource name "s" &amp; shape &amp; "b" &amp;
    ''' bevel, so shape 1 with bevel 2 loads "s1b2".
    ''' </summary>
    Public myShapeType As Integer = 0
    Public myBevelType As Integer = 0
    ''' <summary>
    ''' Zero-based index into myTextures.
    ''' </summary>
    Public myTextureType As Integer = 0
    Public Pmycoltool As New cc
    Public PmyBevel As String = "bevel0"
    Public PmyShapeType As Integer = 0
    Public PmyBevelType As Integer = 0
    Public PmyTextureType As Integer = 0
    ''' <summary>
    ''' Resource names of the button textures. myTextureType and PmyTextureType index it, so valid
    ''' values are 0 to 33 for these 34 entries.
    ''' </summary>
    Public myTextures() As String = New String() {"ButtonTexture_1", "ButtonTexture_3", "ButtonTexture_4", "ButtonTexture_5", "ButtonTexture_6", "ButtonTexture_7", "ButtonTexture_9", "ButtonTexture_10", "ButtonTexture_12", "ButtonTexture_13", "ButtonTexture_14", "ButtonTexture_15", "ButtonTexture_17", "ButtonTexture_18", "ButtonTexture_19", "ButtonTexture_20", "ButtonTexture_21", "ButtonTexture_22", "ButtonTexture_24", "ButtonTexture_25", "cloth2", "cloth4", "cloth8", "paper3", "rock5", "leather", "steel2", "steel4", "fairydust", "paper10", "paper11", "paper12", "glitter1", "glitter2"}
    Public Demerits As Integer
    Public rightcountriesBonus As Integer
    Public fourinaRow As Integer
    Public helpfiledemerit As Integer
    Public extraBonuses As Integer
    Public fourInARowCnt As Integer
    Public displayFlag As Boolean 'If we display the correct flag. We prevent this when entering the options for a game with no display.
    Public displayStyle As Integer
    Public helpDisplayed As Boolean 'Gets set to true when we invoke the help file, set back to false when we do a resetForMe()
    Public browsingMode As Boolean 'If we are in browsingmode.
    Public flashAnswer As Boolean 'Flashes up the correct answer after a wrong response

    Public statesProvincesOn As Boolean 'If this is set, then we'll display a state or province when the user correctly ID's a country.
    Public alreadyLoading As Boolean 'Used only when loading, so that we excute only one resolution change.
    Public amRendering As Boolean
    Public didCancel As Boolean

    ''' <summary>
    ''' readScoreTable uses gamedata.dat only when this is exactly "mouse" and gamedata2.dat for any
    ''' other value, so the two kinds of game keep separate score tables.
    ''' </summary>
    Public myGame As String 'This is the game that we are playing.  eg World, Asia, Europe, US States,
    Public flagProportions As Double
    Public flagPro() As String

    Public myMap As Bitmap 'This is the map of the world.
    Public KeyboardPbox As String

    Public kLeftX As Integer
    Public kTopY As Integer


    Public CorrectFormTop As Integer
    Public CorrectFormLeft As Integer
    Public correctFormMiddleX As Integer
    Public CorrectFormMiddleY As Integer

    Public mapDClicked As Boolean
    Public mapDClickedOn As Boolean

    ''' <summary>
    ''' Display scale factor. DrawButton sets the button bitmap to 96 * scalingX DPI, makeRgn
    ''' multiplies every outline coordinate by it, and showAnswer scales its offsets; at 1.5 a
    ''' 120x60 outline becomes 180x90.
    ''' </summary>
    Public scalingX As Single

    Public alreadyDisplayed As Boolean

    'Licence information that mainmenu_Load asks Acquire for
    Public strMsg As String
    Public strRemainingTrialDays As String
    Public strRemainingTrialRuns As String
    Public strTrialLength As String
    Public strUsedDays As String
    Public strExpirationDate As String
    Public strRegisteredUser As String
    Public strRegisteredLevel As String
    Public strLicenseClass As String
    Public strMaxCount As String
    Public strLicenseFileType As String
    Public remainingDays As Integer
    Public remainingRuns As Integer
    Public totalDays As Integer
    Public totalRuns As Integer
    ''' <summary>
    ''' Entry point. It sets DPI awareness, then blocks in the main menu's modal loop, so the
    ''' program ends when that menu closes.
    ''' </summary>
    Sub main()
        Dim myMainMenu As mainmenu
        Dim myResize As Integer

        ' Must run before any window is created, because DPI awareness is set for the whole
        ' process and windows made earlier would already be scaled by the system.
        SetProcessDPIAware()


        myMainMenu = New mainmenu
        myMainMenu = New mainmenu
        ' ShowDialog does not return until the menu closes, which is what keeps main, and so the
        ' process, alive.
        myMainMenu.ShowDialog()
        'This starts the application.  Multiple forms are invoked, but they are secondary forms.  We'll always have this one to fall back on.
    End Sub

    ''' <summary>
    ''' Values are shell folder ids passed to Shell.Application's Namespace method by SpecialFolder.
    ''' </summary>
    Enum eSpecialFolders
        SpecialFolder_AppData = &H1A
        SpecialFolder_CommonAppData = &H23
        SpecialFolder_LocalAppData = &H1C
        SpecialFolder_Documents = &H5
        'The list goes on, but I haven't featured them here!
    End Enum

    ''' <summary>
    ''' Asks Shell.Application through late binding for the folder object of the given id and
    ''' returns its Self.Path. If the shell returns no folder, the result is never set, and the
    ''' check at the end turns that into error 513 instead of an empty path.
    ''' </summary>
    Public Function SpecialFolder(ByVal pFolder As eSpecialFolders) As String
        Dim f As Object
        Dim s As Object
        s = CreateObject("Shell.Application")
        ' CLng hands the late-bound call a numeric value rather than the enum type.
        f = s.namespace(CLng(pFolder))

        If Not f Is Nothing Then
            SpecialFolder = f.Self.Path
        End If
        f = Nothing
        s = Nothing
        ' In Visual Basic a Nothing string compares equal to "", so this catches both an unset
        ' result and an empty path.
        If SpecialFolder = "" Then Err.Raise(513, "SpecialFolder", "The folder path could not be detected")
        'In the event that an error occurs, we should let other functions know that it's an error!
    End Function

    ''' <summary>
    ''' Loads the embedded arial.ttf once and shares the collection with every caller. The resource
    ''' bytes are copied into unmanaged memory, added to a PrivateFontCollection for GDI+ and
    ''' registered with GDI through AddFontMemResourceEx. If the resource is absent,
    ''' GetManifestResourceStream returns Nothing and the Length access throws.
    ''' </summary>
    Public Function GetFont() As System.Drawing.Text.PrivateFontCollection
        ' Later calls return the cached collection, so the memory block is allocated and
        ' registered only once.
        If embeddedFonts IsNot Nothing Then Return embeddedFonts
        ' The resource is looked up as the assembly's name followed by ".arial.ttf".
        Dim myAssembly As String = Reflection.Assembly.GetExecutingAssembly().GetName().Name.ToString

        Dim NoOfCopies As Integer ' No of embedded font

        Dim pfc As New System.Drawing.Text.PrivateFontCollection()

        NoOfCopies = 1

        ' Embedded font   "arial.ttf" must be added as an embedded resource through    Properties of the "arial.ttf" file.

        Dim Instream As System.IO.Stream = _
           System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(myAssembly + ".arial.ttf")


        Dim fontdata As Byte() = New Byte(Instream.Length) {}

        Instream.Read(fontdata, 0, Int(CInt(Instream.Length)))
        Instream.Dispose()

        ' The font data goes into unmanaged memory because AddMemoryFont keeps using the pointer
        ' and a managed array can be moved by the garbage collector; SizeOf(Byte) is 1, so this is
        ' fontdata.Length bytes.
        Dim fnt As IntPtr = System.Runtime.InteropServices.Marshal.AllocHGlobal(System.Runtime.InteropServices.Marshal.SizeOf(GetType(Byte)) * fontdata.Length)

        System.Runtime.InteropServices.Marshal.Copy(fontdata, 0, fnt, fontdata.Length)

        pfc.AddMemoryFont(fnt, fontdata.Length)

        ' NoOfCopies is passed ByRef, so the 1 set above is overwritten with the number of fonts
        ' added.
        AddFontMemResourceEx(fnt, fontdata.Length, 0, NoOfCopies)

        ' The collection reads the font from this block for as long as it is used, so the block
        ' is released when the process exits.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub(sender As Object, e As EventArgs) System.Runtime.InteropServices.Marshal.FreeHGlobal(fnt)

        ' The cache is filled only after every step has succeeded, so a call that throws earlier
        ' leaves embeddedFonts empty and the next call tries again.
        embeddedFonts = pfc
        GetFont = pfc

    End Function

    Public Declare Function SetProcessDPIAware Lib "user32.dll" () As Boolean



    ''' <summary>
    ''' Paints a 120x60 button in layers: a random window of the chosen texture, a background tinted
    ''' with a random hue from the global range, the bevel image, an optional shadow, an optional
    ''' outline, the filled text and, when highlight is set, a green hover tint. Because of Rnd, two
    ''' calls with the same settings give different textures and tints. The caller owns the returned
    ''' bitmap.
    ''' </summary>
    Public Function DrawButton(myText As String, highlight As Boolean) As System.Drawing.Image
        'This procedure draws the button.  The object is the button Image.  The property are the text that is to be displayed on the button and a highligh true/false value,
        'that tells us wheter we're sprucing up the button to indicate that the mouse is hovering over it.
        Dim myHue As Long
        Dim myIt As String
        Dim myImage1 As Image
        Dim btnbackground1 As New SolidBrush(Color.White)
        Dim mainGraphic As Graphics
        Dim mainImage As Image
        Dim myFont As Font
        Dim mymatrex As Drawing2D.Matrix
        Dim GrayBrush As New SolidBrush(Color.Gray)
        Dim DrRec As Rectangle
        Dim Drect As Rectangle
        Dim BarDrawing As Drawing.Bitmap
        Dim BarGraph As Drawing.Bitmap
        Dim dp As Drawing.Drawing2D.Matrix
        Dim myArr As String()
        Dim myFonty As System.Drawing.Text.PrivateFontCollection
        Dim resultArr As String()
        Dim sngFontSize As Single
        Dim fntFamily As FontFamily
        Dim path4String As Drawing2D.GraphicsPath
        Dim textPath As System.Drawing.Drawing2D.GraphicsPath
        Dim strText As String = myText
        Dim blackpen As New pen(Color.FromArgb(255, 16, 16, 16), 1.0)
        Dim myFmt As StringFormat
        Dim myPen As Pen
        Dim accentColor As Long
        Dim RGBColor As Long
        Dim myRGB As SolidBrush
        Dim bColor As Long
        Dim bPen As pen
        Dim ncolor As Long
        Dim cfBitmap As Bitmap
        Dim cButtonbitmap As System.Drawing.Image
        Dim fnt As Font
        Dim tSz As Integer
        Dim BarRec As Rectangle
        Dim StrRec As Rectangle
        Dim myPG As Drawing2D.GraphicsPath
        Dim strPG As Drawing2D.GraphicsPath
        Dim sF As StringFormat
        Dim drStr As Rectangle
        Dim vArr As String()
        Dim Fsty As Integer
        Dim myFtFll As SolidBrush
        Dim Oln4fs As Pen
        Dim myShdwPn As Pen
        Dim WkStr As String
        Dim tImg As Bitmap
        Dim tRec As Rectangle
        Dim sfmt As StringFormat
        Dim sourceIn As Rectangle
        Dim pRec As Rectangle
        Dim BevelImage As Image
        Dim myacc As Int64
        Dim imName As String
        Dim mySHName As String
        Dim myContainer As System.Drawing.Drawing2D.GraphicsContainer
        Dim drRec2 As Rectangle
        Dim pRec2 As Rectangle
        Dim srcRct As Rectangle
        Dim drawrct As Rectangle

        ' Every rectangle below is in this 120x60 pixel space.
        cfBitmap = New Bitmap(120, 60)

        'Create Image
        'Instantiate the graphics object with the create image
        mainGraphic = Graphics.FromImage(cfBitmap)

        fnt = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)


        ' Drect frames the letters. BarRec is the same size moved 1 pixel right and 2 down, so the
        ' shadow path lands slightly below and to the right of the text.
        Drect = New Rectangle(5, 0, 110, 60)
        BarRec = New Rectangle(6, 2, 110, 60)
        sF = New StringFormat


        ' The values set here are replaced below by the random texture window.
        tRec = New Rectangle(0, 0, 120, 60)
        drawrct = New Rectangle(0, 0, 120, 60)


        ReDim resultArr(0)

        myFonty = GetFont()
        ' Changes only the bitmap's stored DPI, to 96 * scalingX (120 DPI at 1.25); the pixel size
        ' stays 120x60.
        cfBitmap.SetResolution(96 * scalingX, 96 * scalingX)


        myFmt = New StringFormat()

        sF.Alignment = StringAlignment.Center
        sF.LineAlignment = StringAlignment.Center
        ' Seeds Rnd from the timer so the texture offset and hue below differ from button to
        ' button.
        Randomize()

        ' A myTextureType outside 0 to 33 throws IndexOutOfRangeException here.
        myIt = myTextures(myTextureType)

        tImg = My.Resources.ResourceManager.GetObject(myIt)

        ' Picks a random origin so the 499x250 window stays inside the texture: for a texture 800
        ' pixels wide, (800 - 499.2) * Rnd + 1 gives X from 1 to 301, and 301 + 499 = 800. The
        ' texture must be at least about 500x250 pixels for the range to be positive.
        tRec.X = Int((tImg.Width - (624 * 0.8)) * Rnd() + 1)
        tRec.Y = Int((tImg.Height - (312 * 0.8)) * Rnd() + 1)
        ' The 499x250 source is drawn shrunk into 120x60, about 4.2 times smaller, keeping roughly
        ' the same 2:1 shape.
        tRec.Width = 499
        tRec.Height = 250
        mainGraphic.DrawImage(tImg, drawrct, tRec, GraphicsUnit.Pixel)

        Dim myAccentHue As Int64
        Dim MyAccentHue2 As Int64
        Dim myAccentSat As Int64
        Dim myAccentBrt As Int64

        ' all good to this point.
        myAccentHue = myHue1
        MyAccentHue2 = myHue2
        myAccentSat = mySat
        myAccentBrt = myBrt


        ' Chooses a hue from myHue1 up to just below myHue2: with 100 and 160 this is 100 +
        ' Int(Rnd * 60), so 100 to 159. Equal bounds always give myHue1, and a lower myHue2 makes
        ' the range run downward.
        myAccentHue = myAccentHue + (CInt(Int(Rnd() * ((MyAccentHue2 - myAccentHue)))))
        ' Hue, saturation and brightness go through HSBToLong and then HSBToRGB, and red, green
        ' and blue split the result into the channels of the background brush.
        accentColor = mycoltool.HSBToLong(myAccentHue, myAccentSat, myAccentBrt)

        Dim AccentColorRGB As Long
        AccentColorRGB = mycoltool.HSBToRGB(accentColor)
        ' The white brush made in the declarations is replaced, so it is disposed first.
        btnbackground1.Dispose()
        btnbackground1 = New SolidBrush(Color.FromArgb(myOpa, mycoltool.red(AccentColorRGB), mycoltool.green(AccentColorRGB), mycoltool.blue(AccentColorRGB)))


        ' The texture shows through this fill wherever myOpa is below 255.
        mainGraphic.FillRectangle(btnbackground1, 0, 0, 120, 60)

        'Add Bevel Shape To Image

        mySHName = "s" & myShapeType & "b" & myBevelType
        ' A missing shape and bevel combination makes GetObject return Nothing, and DrawImage then
        ' throws.
        BevelImage = My.Resources.ResourceManager.GetObject(mySHName)

        mainGraphic.DrawImage(BevelImage, drawrct, drawrct, GraphicsUnit.Pixel)

        ' The bevel is drawn a second time with the same rectangles, so its semi-transparent
        ' pixels are laid on twice and come out stronger.
        mainGraphic.DrawImage(BevelImage, drawrct, drawrct, GraphicsUnit.Pixel)


        Dim myPG1 As Drawing2D.GraphicsPath
        Dim myPG2 As Drawing2D.GraphicsPath
        myPG1 = New Drawing2D.GraphicsPath 'Path for outlined letters
        myPG2 = New Drawing2D.GraphicsPath 'path for shadows

        ' FontFamily throws ArgumentException for a name that is not installed, so the catch
        ' switches to the embedded font with style 0, regular.
        Try
            fntFamily = New FontFamily(myFontname)
            Fsty = myFontStyle
        Catch
            fntFamily = myFonty.Families(0)
            Fsty = 0
        End Try

        sngFontSize = myFontSize


        ' These quality settings take effect for the path drawing that follows.
        mainGraphic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        mainGraphic.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        mainGraphic.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        mainGraphic.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
        ' The shadow is translucent black, alpha 125, 4 pixels wide; bevel joins stop long spikes
        ' forming at sharp corners of the letters.
        myShdwPn = New Pen(Color.FromArgb(125, 0, 0, 0), 4)
        myShdwPn.LineJoin = Drawing2D.LineJoin.Bevel


        If myFontShadow = True Then
            ' The shadow path is only stroked, never filled, so it shows as a dark halo offset by
            ' BarRec.
            myPG2.AddString(myText, fntFamily, Fsty, sngFontSize, BarRec, sF)
            mainGraphic.DrawPath(myShdwPn, myPG2)

        End If

        ' The outline pen is 4 pixels wide and centred on the letter edges, and it is drawn before
        ' the fill, so the fill covers its inner half and 2 pixels show outside the letters.
        Oln4fs = New Pen(Color.FromArgb(225, myFontOtlCol.R, myFontOtlCol.G, myFontOtlCol.B), 4)
        Oln4fs.LineJoin = Drawing2D.LineJoin.Bevel


        ' Alpha is forced to 255, so any transparency in myFontFillCol is ignored.
        myFtFll = New SolidBrush(Color.FromArgb(255, myFontFillCol.R, myFontFillCol.G, myFontFillCol.B))
        myPG1.AddString(myText, fntFamily, Fsty, sngFontSize, Drect, sF)

        If myFontOtl = True Then
            mainGraphic.DrawPath(Oln4fs, myPG1)
        End If
        ' The fill is drawn whatever the outline and shadow settings.
        mainGraphic.FillPath(myFtFll, myPG1)

        If highlight = True Then

            ' The hover tint covers the whole button, text included, with green at alpha 100.
            Using m As New SolidBrush(Color.FromArgb(100, 0, 255, 0))
                mainGraphic.FillRectangle(m, drawrct)
            End Using

        End If


        ' Every local drawing object is released here, but cfBitmap is not, because it is the
        ' return value.
        fnt.Dispose()
        myShdwPn.Dispose()
        Oln4fs.Dispose()
        myFtFll.Dispose()

        'Set'm free.

        tImg.Dispose()
        BevelImage.Dispose()
        btnbackground1.Dispose()
        GrayBrush.Dispose()
        blackpen.Dispose()
        myPG1.Dispose()
        myPG2.Dispose()
        sF.Dispose()
        myFmt.Dispose()

        mainGraphic.Dispose()
        ' The caller must dispose the returned bitmap when it replaces it.
        DrawButton = cfBitmap
    End Function
    ''' <summary>
    ''' Follows the same layering as DrawButton but takes every setting from the Pmy fields. It does
    ''' not call SetResolution, so the bitmap keeps its default DPI. The caller owns the returned
    ''' bitmap.
    ''' </summary>
    Public Function DrawPresetButton(myText As String, highlight As Boolean) As System.Drawing.Image
        'This procedure draws the button.  The object is the button Image.  The property are the text that is to be displayed on the button and a highligh true/false value,
        'that tells us wheter we're sprucing up the button to indicate that the mouse is hovering over it.
        Dim myHue As Long
        ' This local hides the module's myBrt, so the brightness below comes from PmyBrt and the
        ' module field is left unchanged.
        Dim myBrt As Long
        Dim myIt As String
        Dim myImage1 As Image
        Dim btnbackground1 As New SolidBrush(Color.White)
        Dim mainGraphic As Graphics
        Dim mainImage As Image
        Dim myFont As Font
        Dim mymatrex As Drawing2D.Matrix
        Dim GrayBrush As New SolidBrush(Color.Gray)
        Dim DrRec As Rectangle
        Dim Drect As Rectangle
        Dim BarDrawing As Drawing.Bitmap
        Dim BarGraph As Drawing.Bitmap
        Dim dp As Drawing.Drawing2D.Matrix
        Dim myArr As String()
        Dim myFonty As System.Drawing.Text.PrivateFontCollection
        Dim resultArr As String()
        Dim sngFontSize As Single
        Dim fntFamily As FontFamily
        Dim path4String As Drawing2D.GraphicsPath
        Dim textPath As System.Drawing.Drawing2D.GraphicsPath
        Dim strText As String = myText
        Dim blackpen As New pen(Color.FromArgb(255, 16, 16, 16), 1.0)
        Dim myFmt As StringFormat
        Dim myPen As Pen
        Dim accentColor As Long
        Dim RGBColor As Long
        Dim myRGB As SolidBrush
        Dim bColor As Long
        Dim bPen As pen
        Dim ncolor As Long
        Dim cfBitmap As Bitmap
        Dim cButtonbitmap As System.Drawing.Image
        Dim fnt As Font
        Dim tSz As Integer
        Dim BarRec As Rectangle
        Dim StrRec As Rectangle
        Dim myPG As Drawing2D.GraphicsPath
        Dim strPG As Drawing2D.GraphicsPath
        Dim sF As StringFormat
        Dim drStr As Rectangle
        Dim vArr As String()
        Dim Fsty As Integer
        Dim myFtFll As SolidBrush
        Dim Oln4fs As Pen
        Dim myShdwPn As Pen
        Dim WkStr As String
        Dim tImg As Bitmap
        Dim tRec As Rectangle
        Dim sfmt As StringFormat
        Dim sourceIn As Rectangle
        Dim pRec As Rectangle
        Dim BevelImage As Image
        Dim myacc As Int64
        Dim imName As String
        Dim mySHName As String
        Dim myContainer As System.Drawing.Drawing2D.GraphicsContainer
        Dim drRec2 As Rectangle
        Dim pRec2 As Rectangle
        Dim srcRct As Rectangle
        Dim drawrct As Rectangle

        cfBitmap = New Bitmap(120, 60)

        'Create Image
        'Instantiate the graphics object with the create image
        mainGraphic = Graphics.FromImage(cfBitmap)

        fnt = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)


        Drect = New Rectangle(5, 0, 110, 60)
        BarRec = New Rectangle(6, 2, 110, 60)
        sF = New StringFormat


        tRec = New Rectangle(0, 0, 120, 60)
        drawrct = New Rectangle(0, 0, 120, 60)


        ReDim resultArr(0)

        ' Unlike DrawButton, the bitmap's resolution is not changed here.
        myFonty = GetFont()


        myFmt = New StringFormat()

        sF.Alignment = StringAlignment.Center
        sF.LineAlignment = StringAlignment.Center
        Randomize()

        ' PmyTextureType must lie from 0 to 33 for the same reason as myTextureType.
        myIt = myTextures(PmyTextureType)

        tImg = My.Resources.ResourceManager.GetObject(myIt)

        ' Same random 499x250 texture window as in DrawButton.
        tRec.X = Int((tImg.Width - (624 * 0.8)) * Rnd() + 1)
        tRec.Y = Int((tImg.Height - (312 * 0.8)) * Rnd() + 1)
        tRec.Width = 499
        tRec.Height = 250
        mainGraphic.DrawImage(tImg, drawrct, tRec, GraphicsUnit.Pixel)

        Dim myAccentHue As Int64
        Dim MyAccentHue2 As Int64
        Dim myAccentSat As Int64

        ' all good to this point.
        myAccentHue = PmyHue1
        MyAccentHue2 = PmyHue2
        myAccentSat = PmySat
        ' Writes only the local myBrt declared above.
        myBrt = PmyBrt


        ' Chooses a hue from PmyHue1 up to just below PmyHue2, in the same way as DrawButton.
        myAccentHue = myAccentHue + (CInt(Int(Rnd() * ((MyAccentHue2 - myAccentHue)))))
        accentColor = mycoltool.HSBToLong(myAccentHue, myAccentSat, myBrt)

        Dim AccentColorRGB As Long
        AccentColorRGB = mycoltool.HSBToRGB(accentColor)
        btnbackground1.Dispose()
        ' PmyOpa is the alpha and must lie from 0 to 255.
        btnbackground1 = New SolidBrush(Color.FromArgb(PmyOpa, mycoltool.red(AccentColorRGB), mycoltool.green(AccentColorRGB), mycoltool.blue(AccentColorRGB)))


        mainGraphic.FillRectangle(btnbackground1, 0, 0, 120, 60)

        'Add Bevel Shape To Image

        mySHName = "s" & PmyShapeType & "b" & PmyBevelType
        ' The resource name is built from PmyShapeType and PmyBevelType, for example "s2b0".
        BevelImage = My.Resources.ResourceManager.GetObject(mySHName)

        mainGraphic.DrawImage(BevelImage, drawrct, drawrct, GraphicsUnit.Pixel)

        mainGraphic.DrawImage(BevelImage, drawrct, drawrct, GraphicsUnit.Pixel)


        Dim myPG1 As Drawing2D.GraphicsPath
        Dim myPG2 As Drawing2D.GraphicsPath
        myPG1 = New Drawing2D.GraphicsPath 'Path for outlined letters
        myPG2 = New Drawing2D.GraphicsPath 'path for shadows

        Try
            ' If PmyFontname is not installed, the fallback is the first embedded font in regular
            ' style.
            fntFamily = New FontFamily(PmyFontname)
            Fsty = PmyFontStyle
        Catch
            fntFamily = myFonty.Families(0)
            Fsty = 0
        End Try

        sngFontSize = PmyFontSize


        mainGraphic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        mainGraphic.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        mainGraphic.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        mainGraphic.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
        myShdwPn = New Pen(Color.FromArgb(125, 0, 0, 0), 4)
        myShdwPn.LineJoin = Drawing2D.LineJoin.Bevel


        ' The shadow uses the offset BarRec, as in DrawButton.
        If PmyFontShadow = True Then
            myPG2.AddString(myText, fntFamily, Fsty, sngFontSize, BarRec, sF)
            mainGraphic.DrawPath(myShdwPn, myPG2)

        End If

        Oln4fs = New Pen(Color.FromArgb(225, PmyFontOtlCol.R, PmyFontOtlCol.G, PmyFontOtlCol.B), 4)
        Oln4fs.LineJoin = Drawing2D.LineJoin.Bevel


        myFtFll = New SolidBrush(Color.FromArgb(255, PmyFontFillCol.R, PmyFontFillCol.G, PmyFontFillCol.B))
        myPG1.AddString(myText, fntFamily, Fsty, sngFontSize, Drect, sF)

        ' The outline is drawn before the fill, so only its outer half stays visible.
        If PmyFontOtl = True Then
            mainGraphic.DrawPath(Oln4fs, myPG1)
        End If
        mainGraphic.FillPath(myFtFll, myPG1)

        If highlight = True Then

            ' Same green hover tint as on the main button.
            Using m As New SolidBrush(Color.FromArgb(100, 0, 255, 0))
                mainGraphic.FillRectangle(m, drawrct)
            End Using

        End If


        fnt.Dispose()
        myShdwPn.Dispose()
        Oln4fs.Dispose()
        myFtFll.Dispose()

        'Set'm free.

        tImg.Dispose()
        BevelImage.Dispose()
        btnbackground1.Dispose()
        GrayBrush.Dispose()
        blackpen.Dispose()
        myPG1.Dispose()
        myPG2.Dispose()
        sF.Dispose()
        myFmt.Dispose()

        mainGraphic.Dispose()
        ' The caller owns and must dispose this bitmap.
        DrawPresetButton = cfBitmap
    End Function

    ''' <summary>
    ''' Builds a closed outline in button coordinates multiplied by scalingX and sets it as the
    ''' picture box's Region, which limits both painting and mouse hits to that shape. Type 0 is the
    ''' full rectangle. Types 1 and 2 trace corners in one-pixel steps. Type 3 and any other value
    ''' add no lines, so the Region comes from an empty path.
    ''' </summary>
    Public Sub makeRgn(myPCBX As PictureBox, myType As Integer)
        Dim myGP As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath

        Select Case myType
            Case 0
                ' At scalingX 1.5 this rectangle runs to 180 by 90.
                myGP.AddLine(0, 0, 120 * scalingX, 0)
                myGP.AddLine(120 * scalingX, 0, 120 * scalingX, 60 * scalingX)
                myGP.AddLine(120 * scalingX, 60 * scalingX, 0, 60 * scalingX)
                myGP.AddLine(0, 60 * scalingX, 0, 0)
            Case 1
                ' Type 1 steps from (0,10) through points such as (3,3) to (10,0), roughly a
                ' quarter circle centred near (10,10), so the corners come out rounded outward.
                myGP.AddLine(0, 10 * scalingX, 1 * scalingX, 10 * scalingX)
                myGP.AddLine(1 * scalingX, 10 * scalingX, 1 * scalingX, 6 * scalingX)
                myGP.AddLine(1 * scalingX, 6 * scalingX, 2 * scalingX, 6 * scalingX)
                myGP.AddLine(2 * scalingX, 6 * scalingX, 2 * scalingX, 5 * scalingX)
                myGP.AddLine(2 * scalingX, 5 * scalingX, 3 * scalingX, 5 * scalingX)
                myGP.AddLine(3 * scalingX, 5 * scalingX, 3 * scalingX, 3 * scalingX)
                myGP.AddLine(3 * scalingX, 3 * scalingX, 5 * scalingX, 3 * scalingX)
                myGP.AddLine(5 * scalingX, 3 * scalingX, 5 * scalingX, 2 * scalingX)
                myGP.AddLine(5 * scalingX, 2 * scalingX, 6 * scalingX, 2 * scalingX)
                myGP.AddLine(6 * scalingX, 2 * scalingX, 6 * scalingX, 1 * scalingX)
                myGP.AddLine(6 * scalingX, 1 * scalingX, 10 * scalingX, 1 * scalingX)
                myGP.AddLine(10 * scalingX, 1 * scalingX, 10 * scalingX, 0 * scalingX)
                myGP.AddLine(10 * scalingX, 0 * scalingX, 110 * scalingX, 0 * scalingX)
                myGP.AddLine(110 * scalingX, 0 * scalingX, 110 * scalingX, 1 * scalingX)
                myGP.AddLine(110 * scalingX, 1 * scalingX, 114 * scalingX, 1 * scalingX)
                myGP.AddLine(114 * scalingX, 1 * scalingX, 114 * scalingX, 2 * scalingX)
                myGP.AddLine(114 * scalingX, 2 * scalingX, 115 * scalingX, 2 * scalingX)
                myGP.AddLine(115 * scalingX, 2 * scalingX, 115 * scalingX, 3 * scalingX)
                myGP.AddLine(115 * scalingX, 3 * scalingX, 117 * scalingX, 3 * scalingX)
                myGP.AddLine(117 * scalingX, 3 * scalingX, 117 * scalingX, 5 * scalingX)
                myGP.AddLine(117 * scalingX, 5 * scalingX, 118 * scalingX, 5 * scalingX)
                myGP.AddLine(118 * scalingX, 5 * scalingX, 118 * scalingX, 6 * scalingX)
                myGP.AddLine(118 * scalingX, 6 * scalingX, 119 * scalingX, 6 * scalingX)
                myGP.AddLine(119 * scalingX, 6 * scalingX, 119 * scalingX, 10 * scalingX)
                myGP.AddLine(119 * scalingX, 10 * scalingX, 120 * scalingX, 10 * scalingX)
                myGP.AddLine(120 * scalingX, 110 * scalingX, 120 * scalingX, 50 * scalingX)
                myGP.AddLine(120 * scalingX, 50 * scalingX, 119 * scalingX, 50 * scalingX)
                myGP.AddLine(119 * scalingX, 50 * scalingX, 119 * scalingX, 54 * scalingX)
                myGP.AddLine(119 * scalingX, 54 * scalingX, 118 * scalingX, 54 * scalingX)
                myGP.AddLine(118 * scalingX, 54 * scalingX, 118 * scalingX, 55 * scalingX)
                myGP.AddLine(118 * scalingX, 55 * scalingX, 117 * scalingX, 55 * scalingX)
                myGP.AddLine(117 * scalingX, 55 * scalingX, 117 * scalingX, 57 * scalingX)
                myGP.AddLine(117 * scalingX, 57 * scalingX, 115 * scalingX, 57 * scalingX)
                myGP.AddLine(115 * scalingX, 57 * scalingX, 115 * scalingX, 58 * scalingX)
                myGP.AddLine(115 * scalingX, 58 * scalingX, 114 * scalingX, 58 * scalingX)
                myGP.AddLine(114 * scalingX, 58 * scalingX, 114 * scalingX, 59 * scalingX)
                myGP.AddLine(114 * scalingX, 59 * scalingX, 110 * scalingX, 59 * scalingX)
                myGP.AddLine(110 * scalingX, 59 * scalingX, 110 * scalingX, 60 * scalingX)
                myGP.AddLine(110 * scalingX, 60 * scalingX, 10 * scalingX, 60 * scalingX)
                myGP.AddLine(10 * scalingX, 60 * scalingX, 10 * scalingX, 59 * scalingX)
                myGP.AddLine(10 * scalingX, 59 * scalingX, 6 * scalingX, 59 * scalingX)
                myGP.AddLine(6 * scalingX, 59 * scalingX, 6 * scalingX, 58 * scalingX)
                myGP.AddLine(6 * scalingX, 58 * scalingX, 5 * scalingX, 58 * scalingX)
                myGP.AddLine(5 * scalingX, 58 * scalingX, 5 * scalingX, 57 * scalingX)
                myGP.AddLine(5 * scalingX, 57 * scalingX, 3 * scalingX, 57 * scalingX)
                myGP.AddLine(3 * scalingX, 57 * scalingX, 3 * scalingX, 55 * scalingX)
                myGP.AddLine(3 * scalingX, 55 * scalingX, 2 * scalingX, 55 * scalingX)
                myGP.AddLine(2 * scalingX, 55 * scalingX, 2 * scalingX, 54 * scalingX)
                myGP.AddLine(2 * scalingX, 54 * scalingX, 1 * scalingX, 54 * scalingX)
                myGP.AddLine(1 * scalingX, 54 * scalingX, 1 * scalingX, 50 * scalingX)
                myGP.AddLine(1 * scalingX, 50 * scalingX, 0 * scalingX, 50 * scalingX)
                myGP.AddLine(0 * scalingX, 50 * scalingX, 0 * scalingX, 10 * scalingX)
            Case 2
                ' Type 2 steps from (5,10) through (8,8) to (10,5), roughly a quarter circle
                ' around the corner point itself, so each corner is scooped inward.
                myGP.AddLine(0 * scalingX, 10 * scalingX, 5 * scalingX, 10 * scalingX)
                myGP.AddLine(5 * scalingX, 10 * scalingX, 5 * scalingX, 9 * scalingX)
                myGP.AddLine(5 * scalingX, 9 * scalingX, 6 * scalingX, 9 * scalingX)
                myGP.AddLine(6 * scalingX, 9 * scalingX, 6 * scalingX, 8 * scalingX)
                myGP.AddLine(6 * scalingX, 8 * scalingX, 8 * scalingX, 8 * scalingX)
                myGP.AddLine(8 * scalingX, 8 * scalingX, 8 * scalingX, 6 * scalingX)
                myGP.AddLine(8 * scalingX, 6 * scalingX, 9 * scalingX, 6 * scalingX)
                myGP.AddLine(9 * scalingX, 6 * scalingX, 9 * scalingX, 5 * scalingX)
                myGP.AddLine(9 * scalingX, 5 * scalingX, 10 * scalingX, 5 * scalingX)
                myGP.AddLine(10 * scalingX, 5 * scalingX, 10 * scalingX, 0 * scalingX)
                myGP.AddLine(10 * scalingX, 0 * scalingX, 110 * scalingX, 0 * scalingX)
                myGP.AddLine(110 * scalingX, 0 * scalingX, 110 * scalingX, 5 * scalingX)
                myGP.AddLine(110 * scalingX, 5 * scalingX, 111 * scalingX, 5 * scalingX)
                myGP.AddLine(111 * scalingX, 5 * scalingX, 111 * scalingX, 6 * scalingX)
                myGP.AddLine(111 * scalingX, 6 * scalingX, 112 * scalingX, 6 * scalingX)
                myGP.AddLine(112 * scalingX, 6 * scalingX, 112 * scalingX, 8 * scalingX)
                myGP.AddLine(112 * scalingX, 8 * scalingX, 114 * scalingX, 8 * scalingX)
                myGP.AddLine(114 * scalingX, 8 * scalingX, 114 * scalingX, 9 * scalingX)
                myGP.AddLine(114 * scalingX, 9 * scalingX, 115 * scalingX, 9 * scalingX)
                myGP.AddLine(115 * scalingX, 9 * scalingX, 115 * scalingX, 10 * scalingX)
                myGP.AddLine(115 * scalingX, 10 * scalingX, 120 * scalingX, 10 * scalingX)
                myGP.AddLine(120 * scalingX, 10 * scalingX, 120 * scalingX, 50 * scalingX)
                myGP.AddLine(120 * scalingX, 50 * scalingX, 115 * scalingX, 50 * scalingX)
                myGP.AddLine(115 * scalingX, 50 * scalingX, 115 * scalingX, 51 * scalingX)
                myGP.AddLine(115 * scalingX, 51 * scalingX, 114 * scalingX, 51 * scalingX)
                myGP.AddLine(114 * scalingX, 51 * scalingX, 114 * scalingX, 52 * scalingX)
                myGP.AddLine(114 * scalingX, 52 * scalingX, 112 * scalingX, 52 * scalingX)
                myGP.AddLine(112 * scalingX, 52 * scalingX, 112 * scalingX, 54 * scalingX)
                myGP.AddLine(112 * scalingX, 54 * scalingX, 111 * scalingX, 54 * scalingX)
                myGP.AddLine(111 * scalingX, 54 * scalingX, 111 * scalingX, 55 * scalingX)
                myGP.AddLine(111 * scalingX, 55 * scalingX, 110 * scalingX, 55 * scalingX)
                myGP.AddLine(110 * scalingX, 55 * scalingX, 110 * scalingX, 60 * scalingX)
                myGP.AddLine(110 * scalingX, 60 * scalingX, 9 * scalingX, 60 * scalingX)
                myGP.AddLine(9 * scalingX, 60 * scalingX, 9 * scalingX, 55 * scalingX)
                myGP.AddLine(9 * scalingX, 55 * scalingX, 8 * scalingX, 55 * scalingX)
                myGP.AddLine(8 * scalingX, 55 * scalingX, 8 * scalingX, 54 * scalingX)
                myGP.AddLine(8 * scalingX, 54 * scalingX, 7 * scalingX, 54 * scalingX)
                myGP.AddLine(7 * scalingX, 54 * scalingX, 7 * scalingX, 52 * scalingX)
                myGP.AddLine(7 * scalingX, 52 * scalingX, 5 * scalingX, 52 * scalingX)
                myGP.AddLine(5 * scalingX, 52 * scalingX, 5 * scalingX, 51 * scalingX)
                myGP.AddLine(5 * scalingX, 51 * scalingX, 4 * scalingX, 51 * scalingX)
                myGP.AddLine(4 * scalingX, 51 * scalingX, 4 * scalingX, 50 * scalingX)
                myGP.AddLine(4 * scalingX, 50 * scalingX, 0 * scalingX, 50 * scalingX)


            Case 3

        End Select
        ' Joins the last point back to the first so the outline encloses an area.
        myGP.CloseFigure()
        myPCBX.Region = New Region(myGP)

        myGP.Dispose()

    End Sub

    ''' <summary>
    ''' Turns a country name into its flag resource name: adds "_flg", turns spaces, hyphens and
    ''' apostrophes into underscores and lowercases the result, so "Guinea-Bissau" gives
    ''' "guinea_bissau_flg". Any other character passes through unchanged.
    ''' </summary>
    Public Function prepFlagName(workingStr As String) As String
        workingStr = workingStr & "_flg"
        workingStr = workingStr.Replace(" ", "_")
        workingStr = workingStr.Replace("-", "_")
        workingStr = workingStr.Replace("'", "_")
        workingStr = LCase(workingStr)
        Return workingStr

    End Function

    ''' <summary>
    ''' Same mapping with "_rtf", so "New Zealand" gives "new_zealand_rtf".
    ''' </summary>
    Public Function prepRTFName(workingStr As String) As String
        workingStr = workingStr & "_rtf"
        workingStr = workingStr.Replace(" ", "_")
        workingStr = workingStr.Replace("-", "_")
        workingStr = workingStr.Replace("'", "_")
        workingStr = LCase(workingStr)
        Return workingStr

    End Function

    ''' <summary>
    ''' The chosen region's countries, from Module2's list for returnCountryNum(region), each once
    ''' in random order.
    ''' </summary>
    Public Function makeTurns(ByVal region As String) As Integer()
        ' An entry's position in this array is the index returnCountryNum gives for its region, so
        ' the order must match that function.
        Dim myLists()() As Integer = {flagUSA, flagCanada, flagCAmerica, flagSAmerica, flagAfrica, flagEurope, flagEurasia, flagOceania, flagGlobe}
        ' Clone shuffles a copy, so the shared region list keeps its order for later games.
        Dim myTurns() As Integer = CType(myLists(returnCountryNum(region)).Clone(), Integer())
        Randomize()
        ' Fisher-Yates shuffle: each step swaps position i with a random j from 0 to i, so for
        ' three items i = 2 picks j from 0 to 2 and i = 1 picks from 0 to 1. Lists with fewer than
        ' two items come back as they are.
        For i As Integer = myTurns.Length - 1 To 1 Step -1
            Dim j As Integer = CInt(Int(Rnd() * (i + 1)))
            Dim tmp As Integer = myTurns(i)
            myTurns(i) = myTurns(j)
            myTurns(j) = tmp
        Next
        Return myTurns
    End Function

    ''' <summary>
    ''' Shows a country's flag in the picture box, as large as fits, in its flagRatio (height:width).
    ''' </summary>
    Public Sub drawGameFlag(ByVal myBox As PictureBox, ByVal countryNum As Integer)
        ' flagRatio is "height:width", so "2:3" gives a ratio of 0.667; a value without a colon
        ' throws when the second part is read.
        Dim myRatioString() As String = Split(myCountries(countryNum).flagRatio, ":")
        Dim myRatio As Double = CDbl(myRatioString(0)) / CDbl(myRatioString(1))
        Dim mywidth As Integer = myBox.Width
        ' Tries full width first and shrinks to full height if the flag would be too tall: in a
        ' 300x150 box a 2:3 flag needs 200 rows, so it becomes 150 high and 225 wide.
        Dim myheight As Integer = CInt(myBox.Width * myRatio)
        If myheight > myBox.Height Then
            myheight = myBox.Height
            mywidth = CInt(myBox.Height / myRatio)
        End If
        ' The image always has the box's size and starts transparent, so a flag resource that is
        ' missing leaves the box blank rather than showing the previous flag.
        Dim myImage As New Bitmap(myBox.Width, myBox.Height)
        Dim myFlag As Bitmap = My.Resources.ResourceManager.GetObject(prepFlagName(myCountries(countryNum).name))
        If Not IsNothing(myFlag) Then
            Using g As Graphics = Graphics.FromImage(myImage)
                ' Integer division centres the flag; the 225-wide example sits at x = (300 - 225)
                ' \ 2 = 37.
                g.DrawImage(myFlag, New Rectangle((myBox.Width - mywidth) \ 2, (myBox.Height - myheight) \ 2, mywidth, myheight))
            End Using
        End If
        myBox.Image = myImage
    End Sub

    ''' <summary>
    ''' The cipher of the score files, keyed as HighscoreShow and editHS key it.
    ''' </summary>
    Private Function scoreCipher() As Security.Cryptography.RijndaelManaged
        ' Dec returns its argument unchanged, so the password is this string exactly as written.
        Dim myPassword As String = Dec("2E1.478.457.42B.4FC.457.4E6.4F1.35A.457.512.457.4E6.3BD.483.4BA")
        ' Each character becomes one byte through Asc before hashing. SHA-512 gives 64 bytes: the
        ' first 32 become the key and the next 16 the IV, so reads and writes always share the
        ' same key.
        Dim myHash() As Byte = New Security.Cryptography.SHA512Managed().ComputeHash(myPassword.Select(Function(c) CByte(Asc(c))).ToArray())
        ' RijndaelManaged uses a 128-bit block by default, which matches the 16-byte IV.
        Dim myCipher As New Security.Cryptography.RijndaelManaged
        myCipher.Key = myHash.Take(32).ToArray()
        myCipher.IV = myHash.Skip(32).Take(16).ToArray()
        Return myCipher
    End Function

    ''' <summary>
    ''' The nine regions' "name:score" lines, best first, of the current game type's score file,
    ''' which becomes ScoreFile: gamedata.dat for mouse, gamedata2.dat otherwise.
    ''' </summary>
    Private Function readScoreTable() As List(Of String)()
        ' Sets ScoreFile as a side effect, and saveHighScore relies on it.
        ScoreFile = myStorageArea & If(myGame = "mouse", "\gamedata.dat", "\gamedata2.dat")
        ' One list for each of the nine regions, indexed as returnCountryNum numbers them.
        Dim myTable(8) As List(Of String)
        For i As Integer = 0 To 8
            myTable(i) = New List(Of String)
        Next
        ' With no file yet, every region starts empty, and the first save creates the file.
        If Not IO.File.Exists(ScoreFile) Then Return myTable
        Dim myRegion As Integer = -1
        ' A file that was not written with scoreCipher fails to decrypt and throws here.
        Using myReader As New IO.StreamReader(New Security.Cryptography.CryptoStream(IO.File.OpenRead(ScoreFile), scoreCipher().CreateDecryptor(), Security.Cryptography.CryptoStreamMode.Read))
            Do While Not myReader.EndOfStream
                Dim myLine As String = myReader.ReadLine()
                ' A line starting with "*" names the region for the lines that follow. Lines
                ' before the first such header are skipped because myRegion is still -1, and blank
                ' lines are skipped too.
                If myLine.StartsWith("*") Then
                    myRegion = returnCountryNum(myLine.Substring(1))
                ElseIf myLine <> "" And myRegion <> -1 Then
                    myTable(myRegion).Add(myLine)
                End If
            Loop
        End Using
        Return myTable
    End Function

    ''' <summary>
    ''' True when the score would be among the ten best of RegionChosen for the current game type.
    ''' </summary>
    Public Function isHighScore(ByVal score As Integer) As Boolean
        ' Reads the whole file again on each call.
        Dim myScores As List(Of String) = readScoreTable()(returnCountryNum(RegionChosen))
        ' Any score qualifies while the region has fewer than ten entries. Otherwise it must beat
        ' the last, lowest one: against a tenth place of "Ann:120", 120 fails and 121 passes.
        Return myScores.Count < MAXHIGHSCORES OrElse score > CInt(Split(myScores(myScores.Count - 1), ":")(1))
    End Function

    ''' <summary>
    ''' Saves a score under the player's name for RegionChosen in the current game type's file, which
    ''' keeps the ten best of each region, best first, under "*" and the region's name.
    ''' </summary>
    Public Sub saveHighScore(ByVal playerName As String, ByVal score As Integer)
        ' Read, change and rewrite: the whole file is loaded, one region is changed, and every
        ' region is written back.
        Dim myTable() As List(Of String) = readScoreTable()
        Dim myRegion As Integer = returnCountryNum(RegionChosen)
        ' The score is read back as the second ":" field, so a name containing a colon would break
        ' the CInt parse.
        myTable(myRegion).Add(playerName & ":" & score)
        ' OrderByDescending is stable, so a new score equal to an existing one sorts after it; at
        ' ten entries a tie with the tenth is dropped, matching isHighScore.
        myTable(myRegion) = myTable(myRegion).OrderByDescending(Function(l) CInt(Split(l, ":")(1))).Take(MAXHIGHSCORES).ToList()
        ' File.Create replaces the old file. Closing the writer at End Using flushes the
        ' CryptoStream's final padded block, which the file needs to decrypt later.
        Using myWriter As New IO.StreamWriter(New Security.Cryptography.CryptoStream(IO.File.Create(ScoreFile), scoreCipher().CreateEncryptor(), Security.Cryptography.CryptoStreamMode.Write))
            ' All nine regions are written with headers from returnCountryName, even when empty,
            ' so those names must map back through returnCountryNum when the file is read.
            For i As Integer = 0 To 8
                myWriter.WriteLine("*" & returnCountryName(i))
                For Each myLine As String In myTable(i)
                    myWriter.WriteLine(myLine)
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Fades out the loading window that mainmenu showed and drops it; a game window calls this when
    ''' it first activates.
    ''' </summary>
    Public Sub dropForm10()
        ' Does nothing when the window is already gone.
        If Not IsNothing(myform10) Then
            ' Lowers the opacity a tenth at a time from fully opaque toward zero, invalidating the
            ' window at each step.
            For y As Double = 1.0# To 0 Step -0.1
                myform10.Opacity = y
                myform10.Invalidate()
            Next y
            ' Disposing closes the window, and clearing the field makes later calls skip it.
            myform10.Dispose()
            myform10 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Scores a game's answer: a right one adds 10 to myScore and pops up correctForm2, a wrong one
    ''' inCorrectForm, both placed over the game window.
    ''' </summary>
    Public Sub showAnswer(ByVal myGameForm As Form, ByVal right As Boolean)
        ' Sets CorrectFormLeft and CorrectFormTop before either answer form is created, offset
        ' from the game window by scaled amounts: at scalingX 1.5 that is 168 right and 426 down.
        CorrectFormLeft = myGameForm.Left + CInt(112 * scalingX)
        CorrectFormTop = myGameForm.Top + CInt(284 * scalingX)
        If right Then
            ' Only a right answer changes the score; a wrong one shows inCorrectForm and adds
            ' nothing.
            myScore = myScore + 10
            Dim myRight As New correctForm2
            myRight.Show()
            myRight.Dispose()
        Else
            Dim myWrong As New inCorrectForm
            myWrong.Show()
            myWrong.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' At a game's end, a score among the region's ten best asks the player's name and is saved.
    ''' </summary>
    Public Sub saveGameScore()
        ' The name prompt appears only when the score would reach the region's ten best.
        If isHighScore(myScore) Then
            ' Both fields are reset first so that values left from an earlier dialog cannot count
            ' as this player's answer.
            pMyPresetName = ""
            didCancel = False
            Dim myNameForm As New ButtonName
            myNameForm.ShowDialog()
            ' Saves only if the dialog left didCancel False and a non-empty name.
            If Not didCancel And pMyPresetName <> "" Then saveHighScore(pMyPresetName, myScore)
        End If
    End Sub

    ''' <summary>
    ''' The strings handed to Dec hide their text from a reader of the source. They stay encoded in
    ''' this build, so Dec hands its argument back unchanged.
    ''' </summary>
    Public Function Dec(ByVal myCode As String) As String
        Return myCode
    End Function

    ''' <summary>
    ''' One saved preset. Its fields match the Pmy settings that DrawPresetButton reads: texture,
    ''' shape, bevel, hue range, brightness, saturation, opacity and the text font, colours,
    ''' outline, shadow, style and size.
    ''' </summary>
    Structure PresetButtons
        Public myName As String
        Public texturetype As Integer
        Public shapetype As Integer
        Public beveltype As Integer
        Public hue1 As Int64
        Public hue2 As Int64
        Public brt As Int64
        Public sat As Int64
        Public opa As Int64
        Public fontname As String
        Public fontfillcol As Color
        Public fontotlcol As Color
        Public fontotl As Boolean
        Public fontshadow As Boolean
        Public fontstyle As Integer
        Public fontsize As Integer
    End Structure
End Module
