' Main menu window. On load it sizes itself from the screen DPI, shows a splash, sets up the
' licensing object and reports any trial message, then paints a scaled background. Region
' hit-testing uses a hidden colour-reference bitmap: MouseMove reads the pixel colour under the
' cursor, redraws the matching highlight and records a selection, and MouseUp acts on that
' selection by opening options, help or high scores, exiting, switching game mode, or launching a
' game form for a region. When the licence message is not empty, mouse and keyboard games first
' pass through RunsGoodHiddenFolder, which keeps an encrypted per-region play counter in a file
' under a special folder. The cipher settings are filled in during Load, so getCode, setCode and
' RunsGoodHiddenFolder only work after Load has reached that point.
Imports System.Threading 'required to delay the thread
Imports System.Security.Cryptography
Imports flagscholardat
Imports System.Text
Imports System.IO
Imports System.Runtime.InteropServices
Public Class mainmenu
    Public Declare Function SetProcessDPIAware Lib "user32.dll" () As Boolean
    ''' <summary>
    ''' Title-bar drag state. PictureBox4_MouseDown sets these, PictureBox4_MouseMove reads them,
    ''' and PictureBox4_MouseUp clears the flag.
    ''' </summary>
    Dim mblnMouseDown As Boolean
    Dim msngX As Single
    Dim msngY As Single
    ''' <summary>
    ''' Holds the last hex colour seen under the cursor. MouseMove compares newSelection against it
    ''' and repaints only when the colour changes, so moving within one area does not redraw the
    ''' whole background on every pixel.
    ''' </summary>
    Dim oldSelection As String
    Dim newSelection As String
    Dim myColorref As String
    ''' <summary>
    ''' Set by MouseMove from the colour map and read by MouseUp, and by RunsGoodHiddenFolder
    ''' through retIndex. An empty string, set for the neutral colour, makes MouseUp do nothing.
    ''' </summary>
    Dim myRegionSelection As String
    Dim dontexit As Boolean
    ''' <summary>
    ''' Off-screen bitmap at the scaled window size, assigned as BackgroundImage. Every highlight
    ''' first repaints the plain background over it and then draws the overlay, so only one
    ''' highlight is ever visible.
    ''' </summary>
    Dim myBackground As Bitmap
    Dim myBackgroundGraphics As Graphics
    ''' <summary>
    ''' Colour map at the same scaled size as the form. It is never displayed and is only sampled
    ''' with GetPixel, so mouse coordinates index it directly.
    ''' </summary>
    Dim myColRef As Bitmap
    Dim myColRefG As Graphics
    Dim counter As Integer
    Const LICENSE_ROOT = "FlagScholar"
    Dim noTrialThisTime As Boolean
    Dim strKeyStorePath As String
    Dim strAutoRegisterKeyPath As String
    Dim boolAutoRegisterKeyPath As Boolean
    Dim myCheckSum As String
    ''' <summary>
    ''' Mainmenu_Load fills these cipher settings, and every RijndaelSimple call passes them
    ''' unchanged. The same values must decrypt PUB_KEY, the folder-name code and the run-count
    ''' file, so changing any one of them makes all three unreadable.
    ''' </summary>
    Dim plainText As String 'original plain text
    Dim cipherText As String 'encrypted text
    Dim passPhrase As String 'any passphrase
    Dim saltValue As String 'must be 8 chars long
    Dim hashAlgorithm As String 'can be "MD5" or "SHA1"
    Dim initVector As String 'must be 16 chars long
    Dim passwordIterations As Integer 'can be any number, but must be same in both sending and receiving code
    Dim keysize As Integer 'can be 192 or 256
    ' declarations for checking the DPI of the screen
    Private Const LOGPIXELSX As Integer = 88
    ''' <summary>
    ''' These are GetDeviceCaps indices for pixels per logical inch horizontally and vertically.
    ''' Layout scaling uses only DPIX, so both axes are scaled by the same factor.
    ''' </summary>
    Private Const LOGPIXELSY As Integer = 90
    ''' <summary>
    ''' CreateHdnFile writes this string as the CLSID value in the .ShellClassInfo section of the
    ''' Desktop.ini file in the counter folder.
    ''' </summary>
    Public Const CLSIDSTR As String = "{645FF040-5081-101B-9F08-00AA002F954E}"
    ''' <summary>
    ''' Play count for the current region and game mode after RunsGoodHiddenFolder has incremented
    ''' it, clamped to 4. The refusal message shows myRuns - 1.
    ''' </summary>
    Dim myRuns As Integer
    ''' <summary>
    ''' Step variable shared by every fade loop. It is a Double because opacity moves in fractional
    ''' steps, but the exit fade uses it as a whole percentage from 90 down to 0.
    ''' </summary>
    Dim iCount As Double
    ''' <summary>
    ''' Encrypted with the same Rijndael settings as the other stored values. Load decrypts it into
    ''' SoftwareCode.
    ''' </summary>
    Public Const PUB_KEY As String = _
       "ecdYKLn0GoP1phDnv1Xrl2+f3E7Y9RFestuwZDA3RJqSU/XFcJ/5wxO4jWA6nHVbMtE/rgo3" & _
       "mtf5O5C32C9fJ+/br4+DTW2cgZPAWUeLEHkJb5iRmC9rqVGcckcSG3Kqz9q+dxYyrdyNWo0I" & _
       "oUEvzhKcCSvwQgLYIk0kbMTJi3tE2ghi4OpLYH5UYMQIOfKe0Qi3jtm4NcJ8g9ixH4jgXSPv" & _
       "TcYd+eI/CFDOnUQp8Q5dvX6ibt6CO6QmjfbNVQ+73ciRdEW+jKteKGs29IuXaNqSXUykE9GN" & _
       "Sm+86YB/IeDDiRSiASFOLKOOvQpvwDZpwJxva6HcqMKYOSWczHOhsA=="
    'Declare the _IActivelock object
    Dim MyActiveLock As _IActiveLock
    ''' <summary>
    ''' Receives events from the licensing object once Load assigns it from EventNotifier.
    ''' </summary>
    Dim WithEvents ActiveLockEventSink As ActiveLockEventNotifier

    ''' <summary>
    ''' Returns horizontal pixels per logical inch. 96 corresponds to 100% text size, so Load
    ''' computes scalingX = DPIX / 96; for example, 120 gives 1.25.
    ''' </summary>
    Public Function DPIX() As Integer
        Return DPI(LOGPIXELSX)
    End Function

    Public Function DPIY() As Integer
        Return DPI(LOGPIXELSY)
    End Function

    ''' <summary>
    ''' Opens a device context for the whole display, queries the requested index, then deletes the
    ''' context so the handle is released before the value is returned.
    ''' </summary>
    Public Function DPI(ByVal logPixelOrientation As Integer)
        Dim screenDC As IntPtr = CreateDC("DISPLAY", Nothing, Nothing, IntPtr.Zero)
        Dim result As Integer = GetDeviceCaps(screenDC, logPixelOrientation)
        DeleteDC(screenDC)
        Return result
    End Function

    ''' <summary>
    ''' GDI entry points used only by DPI.
    ''' </summary>
    <DllImport("Gdi32.dll")> _
    Private Shared Function GetDeviceCaps(ByVal hDC As IntPtr, ByVal nIndex As Integer) As Integer
    End Function
    <DllImport("Gdi32.dll")> _
  Private Shared Function CreateDC(ByVal lpszDriver As String, ByVal lpszDeviceName As String, ByVal lpszOutput As String, ByVal devMode As IntPtr) As IntPtr
    End Function
    <DllImport("Gdi32.dll")> _
    Private Shared Function DeleteDC(ByVal hDC As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' ANSI form of the shell call. It writes a null-terminated path into the caller's preallocated
    ''' string, which ActivelockGetSpecialFolder then trims.
    ''' </summary>
    Private Declare Function SHGetSpecialFolderPath Lib "SHELL32.DLL" Alias "SHGetSpecialFolderPathA" (ByVal hWnd As IntPtr, ByVal lpszPath As String, ByVal nFolder As Integer, ByVal fCreate As Boolean) As Boolean

    ''' <summary>
    ''' Fades the form in only while LetFade is True. Load sets it and this handler clears it, so
    ''' later activations, such as returning from a dialog, appear at once. Opacity climbs in steps
    ''' of 0.1 with 5 ms pauses, about a dozen steps, until the accumulated value exceeds 1.
    ''' </summary>
    Private Sub mainmenu_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        If LetFade Then
            ' The plain background is redrawn before showing so no hover highlight left from an
            ' earlier visit appears during the fade.
            Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
            Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
            myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
            Me.BackgroundImage = myBackground
            ' Opacity is set to 0 before Show so the window first appears fully transparent and
            ' the loop can bring it up.
            Me.Opacity = 0
            Me.Show()
            iCount = 0
            Do
                Me.Opacity = iCount
                Me.Refresh()
                Thread.Sleep(5) 'This is acceptable for a form here.
                iCount = iCount + 0.1
            Loop Until iCount > 1
            LetFade = False
        End If
    End Sub
    ''' <summary>
    ''' Startup order matters. The window is sized from DPI and the screen is checked, the splash
    ''' runs modally, the storage folder and countries are set up, the licensing object is
    ''' configured, initialised and queried, and only then are the background and colour-map bitmaps
    ''' built and the mode checkboxes laid out.
    ''' </summary>
    Private Sub mainmenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any runtime error in the setup jumps to MyError, which shows splash1b with whatever
        ' strMsg holds at that moment, hides the try button and moves the register button to the
        ' left. Load then ends without reaching the remaining setup steps.
        On Error GoTo MyError
        Dim myglobals As New flagscholardat.Globals
        ' Scale factor from the horizontal DPI. For example, 144 DPI gives 1.5, so the window
        ' becomes 1536 x 1152 pixels.
        scalingX = CSng(Me.DPIX / 96)
        Me.Width = CSng(1024 * scalingX)
        Me.Height = CSng(768 * scalingX)
        ' End terminates the whole process after the message, whichever button the user presses.
        If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width < 1024 Or System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height < 768 Then
            MsgBox("The FlagScholar window size is 1024 x 768 pixels. The minimum screen resolution must be 1024x768.", MsgBoxStyle.OkCancel)
            End
        End If
        ' Checked only when scaling is above 1. For example, with scalingX 1.25 the window needs
        ' at least 1280 x 960 pixels, so a 1280 x 800 screen ends the program here.
        If scalingX > 1 And (1024 * scalingX > System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width Or 768 * scalingX > System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) Then
            MsgBox("Your Windows text size settings make the FlagScholar window size " & CStr(1024 * scalingX) & " x " & CStr(768 * scalingX) & " pixels." & vbLf & "Either increase your screen resolution to fit this window, or decrease your text size" & vbLf & "settings. If your text size settings are at 100% then Flagscholar will require" & vbLf & "a minimum screen resolution of 1024x768 pixels." & vbLf & vbLf & "To change your screen resolution or your text size settings, right-click on your desktop and select 'Screen Resolution' from the pop-up menu." & vbLf & vbLf & "Sorry for the inconvenience.", MsgBoxStyle.OkCancel)
            End
        End If


        ' Lets the first Activated event perform the fade-in.
        LetFade = True

        ' The splash is modal, so Load blocks here until it closes.
        Dim myintroform As New showsplash
        myintroform.ShowDialog()
        myintroform = Nothing
        ' Storage folder under the folder returned by SpecialFolder. It is created if missing
        ' because later steps place the key store, the auto-register key and tmp.jpg inside it.
        myStorageArea = SpecialFolder(eSpecialFolders.SpecialFolder_LocalAppData) + "\FlagScholar"
        If Directory.Exists(myStorageArea) = False Then MkDir(myStorageArea)

        'initialize the country array
        initCountries()

        ' The object must be fully configured in the With block and then initialised with Init
        ' before Acquire is called on it.
        MyActiveLock = myglobals.NewInstance()
        With MyActiveLock '_IActiveLock - 
            ' Name, version and password are produced by Dec at run time rather than written as
            ' literals. SoftwareName and SoftwareVersion also form the file name built below.
            .SoftwareName = Dec("302.4A4.42B.46D.391.441.478.4C5.4A4.42B.4E6")
            .SoftwareVersion = Dec("21B.1FA.231")
            .SoftwarePassword = Dec("3BD.386.42B.247.23C.3DE.2F7.48E.2F7.4F1.252.42B.51D.4E6.2CB.339.457.391.268.441.247.2F7.3D3.247.4F1.370.2CB.53E.457.268.478.273")
            .LicenseKeyType = IActiveLock.ALLicenseKeyTypes.KeyType_All
            .TrialType = IActiveLock.ALTrialTypes.TrialType_Days '** You can specify a number of days, runs, days & runs, disabled, or uses defined
            .TrialLength = 7                       '** Days and/or runs that you want the trial to last
            .TrialHideType = IActiveLock.ALTrialHideTypes.TrialKeyHide_All
            .TrialWarning = IActiveLock.ALTrialWarningTypes.TrialWarning_Before
            ' The cipher settings are assigned here, before SoftwareCode needs them.
            ' RunsGoodHiddenFolder, getCode and setCode reuse these same values later.
            passPhrase = Dec("507.4BA.4A4.457.42B.512.457.4BA.457.44C")
            saltValue = Dec("4F1.2C0.21B.4FC.3B2.42B.4A4.507.457")
            hashAlgorithm = Dec("391.318.2CB.21B")
            ' Key derivation runs only two iterations, and encryption and decryption must agree on
            ' this count.
            passwordIterations = 2
            initVector = Dec("2C0.21B.2D6.226.441.231.2EC.23C.457.247.302.252.46D.25D.318.268")
            keysize = 256
            ' SoftwareCode is the decryption of PUB_KEY with the settings above, so any change to
            ' those settings makes this call fail and sends Load to MyError.
            .SoftwareCode = RijndaelSimple.Decrypt(PUB_KEY, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keysize)
            .LockType = IActiveLock.ALLockTypes.LockType_All
            ' Creates the directory before the auto-register path is built inside it.
            If Not System.IO.Directory.Exists("c:\temp") Then System.IO.Directory.CreateDirectory("c:\temp")
            strAutoRegisterKeyPath = "c:\temp\" & .SoftwareName & .SoftwareVersion & ".all"
            .AutoRegisterKeyPath = strAutoRegisterKeyPath
            ' Records only whether that file existed beforehand. The flag does not alter the
            ' auto-register setting, which stays off.
            If System.IO.File.Exists(strAutoRegisterKeyPath) = True Then boolAutoRegisterKeyPath = True
            .AutoRegister = IActiveLock.ALAutoRegisterTypes.AutoRegister_Off  '** Auto Register On or Off
            ' Time-server and system-file clock checks are both switched off.
            .CheckTimeServerForClockTampering = IActiveLock.ALTimeServerTypes.CheckTS_Off
            .CheckSystemFilesForClockTampering = IActiveLock.ALSystemFilesTypes.CheckSF_Off
            .LicenseFileType = IActiveLock.ALLicenseFileTypes.LicenseFile_None
            .KeyStoreType = IActiveLock.LicStoreType.KeyStoreType_AppData_Users_Roaming
            ' The key store file sits inside the storage folder, with a name produced by Dec.
            strKeyStorePath = myStorageArea + Dec("3F4.344.483.441.457.4BA.4F1.457.1FA.4A4.483.441")
            .KeyStorePath = strKeyStorePath
            ' Replaces the c:\temp path assigned a few lines earlier with another file inside the
            ' storage folder. strAutoRegisterKeyPath itself still holds the c:\temp path and is
            ' what the second Init receives.
            .AutoRegisterKeyPath = myStorageArea + Dec("3F4.344.483.441.457.4BA.4F1.457.1FA.42B.4A4.4A4")
            ' The sink is connected before Init so events raised during Init and Acquire can reach
            ' it.
            ActiveLockEventSink = .EventNotifier
            ' Init runs twice with the same storage folder, first with the key store path and then
            ' with the c:\temp auto-register path.
            .Init(myStorageArea, strKeyStorePath)
            .Init(myStorageArea, strAutoRegisterKeyPath)  'initialise the AutoRegisterKeyPath
        End With

        ' Acquire fills the shared out-strings. An empty strMsg is treated as licensed. A
        ' non-empty message shows the dialog below and, later, makes mouse and keyboard games go
        ' through RunsGoodHiddenFolder.
        MyActiveLock.Acquire(strMsg, strRemainingTrialDays, strRemainingTrialRuns, strTrialLength, strUsedDays, strExpirationDate, strRegisteredUser, strRegisteredLevel, strLicenseClass, strMaxCount, strLicenseFileType, "")
        If strMsg <> "" Then
            Dim MyCode() As String = strMsg.Split(vbCrLf)
            remainingDays = strRemainingTrialDays
            remainingRuns = strRemainingTrialRuns
            ' Both totals come from the trial length, because the trial type here is counted in
            ' days.
            totalDays = strTrialLength
            totalRuns = strTrialLength
            Dim myform9a As New splash1b
            myform9a.cmdRefgister.Left = CSng(166 * scalingX)
            myform9a.cmdTry.Left = CSng(12 * scalingX)
            ' The progress bar and day count are shown only when the message contains the Dec text
            ' and totalDays is non-zero. The non-zero test keeps the division below from dividing
            ' by zero.
            If strMsg.Contains(Dec("39C.4E6.483.42B.4A4.160.370.457.4E6.483.4C5.44C")) And totalDays <> 0 Then
                myform9a.ProgressBar1.Visible = True
                ' Percentage of the trial used. For example, total 7 and remaining 5 gives |1 -
                ' 5/7| * 100, about 28.6, so the bar shows 29 and the label starts with 2.
                myform9a.ProgressBar1.Value = Math.Abs(1 - (CInt(remainingDays) / CInt(totalDays))) * 100
                myform9a.lblInfo.Text = CStr(totalDays - remainingDays) + Dec("160.44C.42B.533.1B8.4F1.1C3.160.507.4F1.457.44C.160.4C5.507.4FC.160.4C5.462.160") + CStr(totalDays) + " trial days"
                myform9a.cmdTry.Visible = True
                myform9a.cmdTry.Text = Dec("39C.4E6.533")
                myform9a.cmdTry.Left = CSng(12 * scalingX)
                myform9a.cmdRefgister.Left = CSng(166 * scalingX)
            End If
            ' The dialog is shown for any non-empty message, with or without the progress details.
            myform9a.ShowDialog()
        End If

        ' Background canvas at the scaled size, for example 1280 x 960 at scalingX 1.25. The 1024
        ' x 768 source rectangle is stretched onto it.
        myBackground = New Bitmap(CInt(1024 * scalingX), CInt(768 * scalingX))
        myBackgroundGraphics = Graphics.FromImage(myBackground)

        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
        Me.BackgroundImage = myBackground

        Me.Invalidate()

        ' The colour map is scaled the same way as the background so the colour under any mouse
        ' position lines up with the highlight drawn at that spot. At exactly 96 DPI it is drawn
        ' unscaled at the origin.
        myColRef = New Bitmap(CInt(1024 * scalingX), CInt(768 * scalingX))
        myColRefG = Graphics.FromImage(myColRef)
        If Me.DPIX <> 96 Then
            myRectTo = New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
            myRectFrom = New Rectangle(0, 0, CSng(1024), CSng(768))
            myColRefG.DrawImage(My.Resources.mainmenu_colref, myRectTo, myRectFrom, GraphicsUnit.Pixel)
        Else
            myColRefG.DrawImage(My.Resources.mainmenu_colref, 0, 0)
        End If

        ' The three 38 x 38 mode checkboxes sit on design row y = 705, with every size and
        ' position multiplied by scalingX.
        PictureBox2.Width = scalingX * 38
        PictureBox2.Height = scalingX * 38
        PictureBox3.Width = scalingX * 38
        PictureBox3.Height = scalingX * 38
        PictureBox5.Width = scalingX * 38
        PictureBox5.Height = scalingX * 38
        PictureBox2.Location = New Point(scalingX * 541, scalingX * 705)
        PictureBox3.Location = New Point(scalingX * 777, scalingX * 705)
        PictureBox5.Location = New Point(scalingX * 331, scalingX * 705)

        ' Restores the last saved game mode. An empty or unknown value shows the mouse box as
        ' checked but leaves myGame as it is, so a region click then matches no game case in
        ' MouseUp.
        myGame = My.Settings.gameType

        ' Full-width, 14-pixel drag bar used to move the window.
        PictureBox4.Width = scalingX * 1024
        PictureBox4.Height = scalingX * 14
        PictureBox4.Image = My.Resources.dragbar

        Select Case myGame
            Case "mouse"
                PictureBox2.Image = My.Resources.mainmenu_checked
                PictureBox3.Image = My.Resources.mainmenu_unchecked
                PictureBox5.Image = My.Resources.mainmenu_unchecked
            Case "keyboard"
                PictureBox2.Image = My.Resources.mainmenu_unchecked
                PictureBox3.Image = My.Resources.mainmenu_checked
                PictureBox5.Image = My.Resources.mainmenu_unchecked
            Case "browse"
                PictureBox2.Image = My.Resources.mainmenu_unchecked
                PictureBox3.Image = My.Resources.mainmenu_unchecked
                PictureBox5.Image = My.Resources.mainmenu_checked
            Case Else
                PictureBox2.Image = My.Resources.mainmenu_checked
                PictureBox3.Image = My.Resources.mainmenu_unchecked
                PictureBox5.Image = My.Resources.mainmenu_unchecked
        End Select
        dontexit = True
        ' Exit Sub is needed here because otherwise execution would fall through into the MyError
        ' block below.
        Me.Show()
        Exit Sub

MyError:
        Dim myErrorForm As New splash1b
        myErrorForm.lblInfo.Text = strMsg
        myErrorForm.ProgressBar1.Visible = False
        myErrorForm.cmdTry.Visible = False
        myErrorForm.cmdRefgister.Left = CSng(12 * scalingX)
        myErrorForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' The bounds check keeps GetPixel inside the colour map, which would otherwise throw for
    ''' coordinates outside it. Row 0 and column 0 are also excluded by the strict comparisons.
    ''' </summary>
    Private Sub mainmenu_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.X > 0 And e.X < myColRef.Width And (e.Y > 0 And e.Y < myColRef.Height) Then
            Dim mycolor As System.Drawing.Color = myColRef.GetPixel(e.X, e.Y)
            Dim myargb As Integer = mycolor.ToArgb
            ' The ARGB value formatted as hex gives eight uppercase digits. For example, an opaque
            ' colour with red 0x21, green 0xFF and blue 0x4F becomes "FF21FF4F", the first case
            ' below.
            Dim myhex As String = myargb.ToString("X")
            myColorref = myhex
            newSelection = myhex
            If newSelection <> oldSelection Then
                oldSelection = myhex
                'Here we select by Category based on the newSelection
                Select Case myhex
                    ' Each case follows the same pattern: repaint the plain background, overlay
                    ' the area's highlight image at its 1024 x 768 design position and size times
                    ' scalingX, show the hand cursor, and record the selection. Region cases also
                    ' set the shared RegionChosen, while button cases leave it unchanged.
                    Case "FF21FF4F"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        ' The highlight is drawn at design point (17, 112), at its own pixel size
                        ' times the scale factor. At scalingX 1.5 that puts it at (25.5, 168).
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_options, CSng(17 * scalingX), CSng(112 * scalingX), My.Resources.mainmenu_options.Width * scalingX, My.Resources.mainmenu_options.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "Options"
                        dontexit = True
                    Case "FF2EA848"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_help, CSng(870 * scalingX), CSng(113 * scalingX), My.Resources.mainmenu_help.Width * scalingX, My.Resources.mainmenu_help.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "Help"
                        dontexit = True
                    Case "FF36FF00"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_africa, CSng(428 * scalingX), CSng(241 * scalingX), My.Resources.mainmenu_africa.Width * scalingX, My.Resources.mainmenu_africa.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "Africa"
                        ' RegionChosen is updated on hover, so the game opened by MouseUp uses the
                        ' last region the cursor crossed.
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FF4800FF"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_canada, CSng(169 * scalingX), CSng(119 * scalingX), My.Resources.mainmenu_canada.Width * scalingX, My.Resources.mainmenu_canada.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "Canada"
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FF0090FF"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_camerica, CSng(152 * scalingX), CSng(256 * scalingX), My.Resources.mainmenu_camerica.Width * scalingX, My.Resources.mainmenu_camerica.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "Central America"
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FFFF0048"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_eurasia, CSng(510 * scalingX), CSng(119 * scalingX), My.Resources.mainmenu_eurasia.Width * scalingX, My.Resources.mainmenu_eurasia.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "Eurasia"
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FF00AEFF"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_europe, CSng(445 * scalingX), CSng(139 * scalingX), My.Resources.mainmenu_europe.Width * scalingX, My.Resources.mainmenu_europe.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "Europe"
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FF1EFF00"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_oceania, CSng(777 * scalingX), CSng(348 * scalingX), My.Resources.mainmenu_oceania.Width * scalingX, My.Resources.mainmenu_oceania.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "Oceania"
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FFF6FF00"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_samerica, CSng(245 * scalingX), CSng(313 * scalingX), My.Resources.mainmenu_samerica.Width * scalingX, My.Resources.mainmenu_samerica.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "South America"
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FFFF00FF"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_usa, CSng(120 * scalingX), CSng(146 * scalingX), My.Resources.mainmenu_usa.Width * scalingX, My.Resources.mainmenu_usa.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "USA"
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FF1F6E51"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_world, CSng(4 * scalingX), CSng(108 * scalingX), My.Resources.mainmenu_world.Width * scalingX, My.Resources.mainmenu_world.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "World"
                        RegionChosen = myRegionSelection
                        dontexit = False
                    Case "FF564716"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_highscores, CSng(17 * scalingX), CSng(580 * scalingX), My.Resources.mainmenu_highscores.Width * scalingX, My.Resources.mainmenu_highscores.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        ' High scores, exit and the three mode labels are menu actions, so they do
                        ' not touch RegionChosen.
                        myRegionSelection = "highscores"
                        dontexit = True
                    Case "FF445616"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_exit, CSng(870 * scalingX), CSng(579 * scalingX), My.Resources.mainmenu_exit.Width * scalingX, My.Resources.mainmenu_exit.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "exit"
                        dontexit = True
                    Case "FF24412A"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_mouse, CSng(404 * scalingX), CSng(696 * scalingX), My.Resources.mainmenu_mouse.Width * scalingX, My.Resources.mainmenu_mouse.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "mouse"
                        dontexit = True
                    Case "FF262441"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_keyboard, CSng(629 * scalingX), CSng(696 * scalingX), My.Resources.mainmenu_keyboard.Width * scalingX, My.Resources.mainmenu_keyboard.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "keyboard"
                        dontexit = True
                    Case "FF68661C"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_browse, CSng(175 * scalingX), CSng(696 * scalingX), My.Resources.mainmenu_browse.Width * scalingX, My.Resources.mainmenu_browse.Height * scalingX)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Hand
                        myRegionSelection = "browse"
                        dontexit = True
                    ' The neutral colour clears the selection and restores the default cursor.
                    ' Colours matching no case leave both the previous highlight and
                    ' myRegionSelection in place, so a release there still acts on the last area.
                    Case "FF551655"
                        Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                        Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                        myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                        Me.BackgroundImage = myBackground
                        Me.Invalidate()
                        Me.Cursor = Cursors.Default
                        myRegionSelection = ""
                        dontexit = True
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Escape closes the menu and F12 minimises it. KeyPress also closes the form on the Escape
    ''' character.
    ''' </summary>
    Private Sub mainmenu_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.F12 Then Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Acts on whatever MouseMove last recorded, for any mouse button. Pressing in one area and
    ''' releasing elsewhere uses the area under the release point.
    ''' </summary>
    Private Sub mainmenu_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Select Case myRegionSelection
            Case "Options"
                Dim myform4a As New Form4
                myform4a.ShowDialog()
                myform4a = Nothing
            Case "Help"
                ' Fades out in steps of 0.05 every 15 ms, about 0.3 seconds in all. It then sets
                ' letHelpFade for the Help form, shows Help modally and fades back in.
                iCount = 1
                Do
                    Me.Opacity = iCount
                    Thread.Sleep(15) 'This is acceptable for a form here.
                    iCount = iCount - 0.05
                Loop Until iCount < 0
                Dim myform11 As New Help
                letHelpFade = True
                myform11.ShowDialog()
                myform11 = Nothing
                iCount = 0
                'Fade back in
                Do
                    Me.Opacity = iCount
                    Thread.Sleep(15) 'This is acceptable for a form here.
                    iCount = iCount + 0.05
                Loop Until iCount > 1
                ' The loop stops after setting a value just below 1, so full opacity is set
                ' explicitly.
                Me.Opacity = 1
            Case "exit"
                ' Steps opacity through 0.9, 0.8, ... 0.0 using whole-number percentages, ten
                ' steps of 25 ms, then closes the form. Any exception during the fade or the close
                ' is ignored.
                Try
                    iCount = 90
                    Do
                        Me.Opacity = CDbl(iCount / 100)
                        Me.Refresh()
                        Thread.Sleep(25)
                        iCount = iCount - 10
                    Loop Until iCount < 0
                    Me.Close()
                Catch ex As Exception
                End Try
            Case "highscores"
                Dim myform15 As New HighscoreShow
                myform15.ShowDialog()
                myform15 = Nothing
            Case "mouse"
                ' Unlike the checkbox handlers, these cases neither swap the checkbox images nor
                ' call Save; the choice is saved when the form closes.
                myGame = "mouse"
                My.Settings.gameType = myGame
            Case "keyboard"
                myGame = "keyboard"
                My.Settings.gameType = myGame
            Case "browse"
                myGame = "browse"
                My.Settings.gameType = myGame
            ' Launches a game for the selected region. Form10 is shown modeless at design offset
            ' (364, 318) from the menu's top-left corner, the menu fades out and hides, and the
            ' mode's game form then runs modally.
            Case "USA", "South America", "Canada", "Central America", "Africa", "Oceania", "Eurasia", "World", "Europe"
                Dim X As Integer = Me.Left + CSng(364 * scalingX)
                Dim Y As Integer = Me.Top + CSng(318 * scalingX)
                ' goAway is reset before the new Form10 is created.
                goAway = False
                myform10 = New Form10
                myform10.Location = New Point(X, Y)
                myform10.Show()
                iCount = 1
                Do
                    Me.Opacity = iCount
                    Me.Refresh()
                    Thread.Sleep(15) 'This is acceptable for a form here.
                    iCount = iCount - 0.05
                Loop Until iCount < 0
                Me.Visible = False
                Select Case myGame
                    Case "mouse"
                        ' Only when Acquire returned a message does the per-region counter decide
                        ' whether the mouse game may start. With an empty message the game opens
                        ' directly.
                        If strMsg <> "" Then 'error code
                            'the idea is to see if they are opening the hidden file too many times
                            If RunsGoodHiddenFolder() Then
                                Dim myform1 As New Form1
                                myform1 = New Form1
                                myform1.ShowDialog()
                            Else
                                ' Refusal path: dropForm10 is called, the count is shown as myRuns
                                ' - 1 (3 after the clamp to 4), and the menu is made visible and
                                ' faded back in. Exit Sub then skips the shared redraw and fade-in
                                ' below.
                                dropForm10()
                                Dim myform9a As New splash1b
                                myform9a.lblInfo.Text = Dec("3D3.4C5.507.160.478.42B.512.457.160.507.4F1.457.44C.160") + CStr(myRuns - 1) + Dec("160.4C5.507.4FC.160.4C5.462.160.231.160.4FC.4E6.483.42B.4A4.160.4E6.507.4BA.4F1.160.462.4C5.4E6.160.4FC.478.483.4F1.160.386.457.46D.483.4C5.4BA.1FA") + vbLf + Dec("370.4A4.457.42B.4F1.457.160.4D0.507.4E6.441.478.42B.4F1.457.160.302.4A4.42B.46D.391.441.478.4C5.4A4.42B.4E6.160.462.4C5.4E6.160.4FC.478.457.160.4A4.4C5.51D.160.4D0.4E6.483.441.457.160.4C5.462.160.18C.23C.1FA.273.273.1FA.160.3D3.4C5.507.160.51D.483.4A4.4A4.160.436.457.160.42B.436.4A4.457.160.4FC.4C5.160.4D0.4A4.42B.533.160.457.42B.441.478.160.4E6.457.46D.483.4C5.4BA.160.42B.4F1.160.4AF.42B.4BA.533.160.4FC.483.4AF.457.4F1.160.42B.4F1.160.533.4C5.507.160.51D.483.4F1.478.160.42B.4BA.44C.160.4FC.478.457.160.4D0.4E6.4C5.46D.4E6.42B.4AF.160.51D.483.4A4.4A4.160.4BA.457.512.457.4E6.160.457.528.4D0.483.4E6.457.16B")
                                myform9a.cmdTry.Text = Dec("34F.42B.483.4BA.160.34F.457.4BA.507")
                                myform9a.cmdTry.Visible = True
                                myform9a.cmdTry.Left = CSng(12 * scalingX)
                                myform9a.ProgressBar1.Visible = False
                                myform9a.cmdRefgister.Left = CSng(166 * scalingX)
                                myform9a.ShowDialog()
                                Me.Opacity = 0
                                Me.Visible = True
                                iCount = 0
                                Do
                                    Me.Opacity = iCount
                                    Me.Refresh()
                                    Thread.Sleep(5) 'This is acceptable for a form here.
                                    iCount = iCount + 0.1
                                Loop Until iCount > 1
                                Exit Sub
                            End If
                        Else
                            Dim myform1 As New Form1
                            myform1 = New Form1
                            myform1.ShowDialog()
                        End If
                    Case "keyboard"
                        ' Same gate as the mouse case, but RunsGoodHiddenFolder counts keyboard
                        ' plays in the doubled slot.
                        If strMsg <> "" Then 'error code
                            'the idea is to see if they are opening the hidden file too many times
                            If RunsGoodHiddenFolder() Then
                                Dim myform1 As New keyboardForm
                                myform1.ShowDialog()
                            Else
                                dropForm10()
                                Dim myform9a As New splash1b
                                myform9a.lblInfo.Text = Dec("3D3.4C5.507.160.478.42B.512.457.160.507.4F1.457.44C.160") + CStr(myRuns - 1) + Dec("160.4C5.507.4FC.160.4C5.462.160.231.160.4FC.4E6.483.42B.4A4.160.4E6.507.4BA.4F1.160.462.4C5.4E6.160.4FC.478.483.4F1.160.386.457.46D.483.4C5.4BA.1FA") + vbLf + Dec("370.4A4.457.42B.4F1.457.160.4D0.507.4E6.441.478.42B.4F1.457.160.302.4A4.42B.46D.391.441.478.4C5.4A4.42B.4E6.160.462.4C5.4E6.160.4FC.478.457.160.4A4.4C5.51D.160.4D0.4E6.483.441.457.160.4C5.462.160.18C.23C.1FA.273.273.1FA.160.3D3.4C5.507.160.51D.483.4A4.4A4.160.436.457.160.42B.436.4A4.457.160.4FC.4C5.160.4D0.4A4.42B.533.160.457.42B.441.478.160.4E6.457.46D.483.4C5.4BA.160.42B.4F1.160.4AF.42B.4BA.533.160.4FC.483.4AF.457.4F1.160.42B.4F1.160.533.4C5.507.160.51D.483.4F1.478.160.42B.4BA.44C.160.4FC.478.457.160.4D0.4E6.4C5.46D.4E6.42B.4AF.160.51D.483.4A4.4A4.160.4BA.457.512.457.4E6.160.457.528.4D0.483.4E6.457.16B")
                                myform9a.cmdTry.Text = Dec("34F.42B.483.4BA.160.34F.457.4BA.507")
                                myform9a.cmdTry.Visible = True
                                myform9a.cmdTry.Left = CSng(12 * scalingX)
                                myform9a.ProgressBar1.Visible = False
                                myform9a.cmdRefgister.Left = CSng(166 * scalingX)
                                myform9a.ShowDialog()
                                Me.Opacity = 0
                                Me.Visible = True
                                iCount = 0
                                Do
                                    Me.Opacity = iCount
                                    Me.Refresh()
                                    Thread.Sleep(5) 'This is acceptable for a form here.
                                    iCount = iCount + 0.1
                                Loop Until iCount > 1
                                Exit Sub
                            End If
                        Else
                            Dim myform2 As New keyboardForm
                            myform2.ShowDialog()
                        End If
                    Case "browse"
                        ' Browse opens the map form in both branches, so it never consults the run
                        ' counter.
                        If strMsg <> "" Then 'error code
                            Dim myform3 As New mapForm
                            myform3.ShowDialog()
                        Else
                            Dim myform3 As New mapForm
                            myform3.ShowDialog()
                        End If
                    Case Else
                End Select
                ' After the game closes, the plain background is redrawn to remove the region
                ' highlight left from the hover before fading the menu back in. LetFade stays
                ' False so Activated does not fade a second time.
                LetFade = False
                Dim myRectTo As New Rectangle(0, 0, scalingX * 1024, scalingX * 768)
                Dim myRectFrom As New Rectangle(0, 0, CSng(1024), CSng(768))
                myBackgroundGraphics.DrawImage(My.Resources.mainmenu_none, myRectTo, myRectFrom, GraphicsUnit.Pixel)
                Me.BackgroundImage = myBackground
                'Fade in
                Me.Visible = True
                iCount = 0
                Do
                    Me.Opacity = iCount
                    Thread.Sleep(15) 'This is acceptable for a form here.
                    iCount = iCount + 0.05
                Loop Until iCount > 1
                ' Forces full opacity because the loop ends just below 1.
                Me.Opacity = 1
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Each checkbox handler shows one box checked, sets myGame and saves the setting immediately,
    ''' so the choice survives even if the form never closes normally.
    ''' </summary>
    Private Sub PictureBox3_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox2.Image = My.Resources.mainmenu_unchecked
        PictureBox3.Image = My.Resources.mainmenu_checked
        PictureBox5.Image = My.Resources.mainmenu_unchecked

        myGame = "keyboard"
        My.Settings.gameType = myGame
        My.Settings.Save()
    End Sub

    Private Sub PictureBox2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.Image = My.Resources.mainmenu_checked
        PictureBox3.Image = My.Resources.mainmenu_unchecked
        PictureBox5.Image = My.Resources.mainmenu_unchecked

        myGame = "mouse"
        My.Settings.gameType = myGame
        My.Settings.Save()
    End Sub

    Private Sub PictureBox5_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        PictureBox2.Image = My.Resources.mainmenu_unchecked
        PictureBox3.Image = My.Resources.mainmenu_unchecked
        PictureBox5.Image = My.Resources.mainmenu_checked

        myGame = "browse"
        My.Settings.gameType = myGame
        My.Settings.Save()
    End Sub

    Private Sub PictureBox4_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        'this code allows the window to be moved around by the top bar... very important
        mblnMouseDown = True
        ' Stores where inside the bar the cursor grabbed it.
        msngX = e.X
        msngY = e.Y
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub PictureBox4_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        'this code allows the window to be moved around by the top bar... very important
        If mblnMouseDown = True Then
            ' MouseMove coordinates are relative to the bar, which moves with the form, so
            ' shifting the form by the cursor's offset from the grab point keeps that point under
            ' the cursor.
            Me.Left = CInt(Me.Left + (e.X - msngX))
            Me.Top = CInt(Me.Top + (e.Y - msngY))
        End If
    End Sub

    Private Sub PictureBox4_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp
        'this code allows the window to be moved around by the top bar... very important
        mblnMouseDown = False
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Deletes tmp.jpg from the storage folder if present, ignoring any failure, and then saves the
    ''' current game mode.
    ''' </summary>
    Private Sub mainmenu_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If File.Exists(myStorageArea + "\tmp.jpg") Then Kill(myStorageArea + "\tmp.jpg")
        Catch
        End Try
        My.Settings.gameType = myGame
        My.Settings.Save()
    End Sub

    Private Sub mainmenu_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Character 27 is Escape, so the form closes here as well as in KeyDown.
        If e.KeyChar = Chr(27) Then Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True on the first argument found anywhere in x, compared case-insensitively. If none
    ''' match, or no arguments are given, the loop ends and the default False is returned.
    ''' </summary>
    Public Function Instring(x As String, ParamArray MyArray() As Object) As Boolean
        Dim y As Object

        For Each y In MyArray
            If InStr(1, x, y, vbTextCompare) > 0 Then
                Return (True)
            End If
        Next y
    End Function

    ''' <summary>
    ''' Keeps eighteen underscore-separated counters, encrypted, in a file inside a special-folder
    ''' subfolder whose name comes from getCode. It increments the counter for the current region
    ''' and game mode and returns True while that counter is at most 3.
    ''' </summary>
    Public Function RunsGoodHiddenFolder() As Boolean
        ' Any error, including a failed decrypt or an unreadable file, returns False, so it is
        ' treated the same as an exhausted count.
        On Error GoTo MyError
        'this code checks to see how many times the user has run flagscholar (mouse/keyboard)
        'the user is free to access the startup menu an infinite amount of times- there are no time limits
        'but the number of times it plays the game is limited
        Dim sLineFromFile As String
        Dim strHiddenFldr As String
        Dim strHiddenFilename As String
        Dim myArray() As String
        ' The folder name comes from decrypting a fixed code with the shared cipher settings, so
        ' Load must already have assigned them.
        strHiddenFldr = ActivelockGetSpecialFolder(46) & getCode("83hX2xzy9kZTg8s1s4HM6Spl765Yt2KnkVAYBtrGkpY=")
        If Directory.Exists(strHiddenFldr) = False Then MkDir(strHiddenFldr) 'create the path if it does not exist
        Dim strHdnFileName1 As String = Dec("3BD.51D.4BA.3B2.42B.210.21B.318.4F1.533.441.44C.51D.483.51D.512.4BA.1D9.512.478.35A.37B.29F.29F")
        ' Builds the same path that HiddenFolderFunction returns.
        strHiddenFilename = strHiddenFldr + Dec("3F4") + "Recycled_2" + strHdnFileName1 + ".lst"
        Dim myWriter As StreamWriter

        Dim tmp As Double
        Dim boolReturn As Boolean
        If Directory.Exists(strHiddenFldr) Then
            ' Clears the hidden, system and read-only attributes on the folder through attrib, in
            ' a hidden window, without waiting for the command to finish. The file is then set to
            ' normal so it can be rewritten.
            tmp = Shell("ATTRIB -h -s -r """ & strHiddenFldr & """", 0, False, -1)
            If fileExist(strHiddenFilename) Then SetAttr(strHiddenFilename, vbNormal)
        Else
            MkDir(strHiddenFldr)
        End If
        ' Writes the folder's Desktop.ini once, if absent.
        CreateHdnFile()

        'see if the file exists
        If fileExist(strHiddenFilename) Then 'the file exists, read the information
            ' Reads the whole file, decrypts it and splits it on underscores into one string per
            ' slot.
            Dim myReader As New IO.StreamReader(strHiddenFilename)
            sLineFromFile = myReader.ReadToEnd()
            myReader.Close()
            sLineFromFile = RijndaelSimple.Decrypt(sLineFromFile, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keysize)
            myArray = sLineFromFile.Split("_")
        Else 'the file doesn't exist, so create it and write to it
            ' First use: ReDim 18 gives 19 elements, and only slots 0 to 17 are zeroed. They are
            ' joined as eighteen zeros with seventeen underscores, encrypted and written out.
            ReDim myArray(18)
            Dim myArrayS As String
            For x = 0 To 17
                myArray(x) = 0
            Next
            myArrayS = ""
            For x = 0 To 16
                myArrayS = myArrayS + myArray(x) + "_"
            Next
            myArrayS = myArrayS + myArray(17)
            myArrayS = RijndaelSimple.Encrypt(myArrayS, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keysize)
            myWriter = New StreamWriter(strHiddenFilename, False)
            myWriter.Write(myArrayS)
            myWriter.Close()
        End If
        ' The mouse game uses slot retIndex and the keyboard game uses slot retIndex times 2. For
        ' example, Canada (2) uses slot 2 for mouse and slot 4 for keyboard, and Europe (8) uses
        ' slot 16 for keyboard, within the 18 slots.
        If myGame = "mouse" Then
            myRuns = CInt(myArray(retIndex(myRegionSelection)))
        End If
        If myGame = "keyboard" Then
            myRuns = CInt(myArray(retIndex(myRegionSelection) * 2))
        End If
        ' A stored value of 2 becomes 3 and is allowed. A stored 3 becomes 4, which is refused,
        ' and the slot is kept at 4 from then on, so each slot allows three plays.
        myRuns = myRuns + 1
        If myRuns > 3 Then 'max runs is 4
            myRuns = 4
            boolReturn = False
        Else
            boolReturn = True
        End If
        If myGame = "mouse" Then
            myArray(retIndex(myRegionSelection)) = CStr(myRuns)
        End If
        If myGame = "keyboard" Then
            myArray(retIndex(myRegionSelection) * 2) = CStr(myRuns)
        End If

        Dim myArrayString As String
        myArrayString = ""
        ' Rebuilds exactly slots 0 to 17, so any extra values read from an existing file are
        ' dropped when it is rewritten.
        For x = 0 To 16
            myArrayString = myArrayString + myArray(x) + "_"
        Next
        myArrayString = myArrayString + myArray(17)
        myArrayString = RijndaelSimple.Encrypt(myArrayString, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keysize)
        myWriter = New StreamWriter(strHiddenFilename, False)
        myWriter.Write(myArrayString)
        myWriter.Close()
        ' Marks the file read-only, hidden and system, then sets the same attributes on the folder
        ' through attrib.
        If fileExist(strHiddenFilename) Then SetAttr(strHiddenFilename, vbReadOnly + vbHidden + vbSystem)
        tmp = Shell("ATTRIB +h +s +r """ & strHiddenFldr & """", 0, False, -1)

        Return boolReturn
MyError:
        Return False
    End Function

    ''' <summary>
    ''' Passes a 260-character buffer, which the API fills with a null-terminated path, and cuts the
    ''' string at the first null. The Boolean result of the call is not checked, and any exception
    ''' is re-raised through Err.Raise.
    ''' </summary>
    Public Function ActivelockGetSpecialFolder(ByVal CSIDL As Long) As String
        Dim RetVal As Long
        Dim sPath As String
        Dim strReturn As String

        sPath = Space(260)
        strReturn = ""
        Try
            RetVal = SHGetSpecialFolderPath(0, sPath, CSIDL, False)
            If Trim$(sPath) <> vbNullChar Then
                sPath = Strings.Left(sPath, InStr(sPath, vbNullChar) - 1)
            End If
            strReturn = sPath
            Return (strReturn)
        Catch e As Exception
            Err.Raise("File Not Found Error 9")
        End Try
    End Function

    ''' <summary>
    ''' GetAttr raises an error when the path does not exist, and the handler turns that into False.
    ''' A directory path also returns True.
    ''' </summary>
    Public Function fileExist(ByVal TestFileName As String) As Boolean
        On Error GoTo File_Err
        Dim test As Short
        test = GetAttr(TestFileName)
        Return True
File_Err: 'Error - file not found
        Return False
    End Function

    ''' <summary>
    ''' Only when the folder's Desktop.ini is absent does it write the CLSID value into its
    ''' .ShellClassInfo section through the INIFile indexer.
    ''' </summary>
    Private Sub CreateHdnFile()
        Dim myobj As New INIFile
        If fileExist(HiddenFile) = False Then
            With myobj
                .File = HiddenFile
                .Section = ".ShellClassInfo"
                myobj("CLSID") = CLSIDSTR
            End With
        End If
    End Sub
    Private Function HiddenFile() As String
        HiddenFile = ActivelockGetSpecialFolder(46) + getCode("83hX2xzy9kZTg8s1s4HM6Spl765Yt2KnkVAYBtrGkpY=") + "\Desktop.ini"
    End Function

    ''' <summary>
    ''' Returns the full path of the counter file, built exactly as RunsGoodHiddenFolder builds it.
    ''' </summary>
    Private Function HiddenFolderFunction() As String
        Dim FilePart As String
        Dim FilePartB As String
        FilePartB = Dec("3BD.51D.4BA.3B2.42B.210.21B.318.4F1.533.441.44C.51D.483.51D.512.4BA.1D9.512.478.35A.37B.29F.29F")
        FilePart = "\Recycled_2" + FilePartB + ".lst"
        HiddenFolderFunction = ActivelockGetSpecialFolder(46) + getCode("83hX2xzy9kZTg8s1s4HM6Spl765Yt2KnkVAYBtrGkpY=") + FilePart
    End Function

    ''' <summary>
    ''' getCode and setCode are thin wrappers that decrypt or encrypt a string with the shared
    ''' cipher settings.
    ''' </summary>
    Private Function getCode(ByVal mycode As String) As String
        Dim myCodeD As String
        myCodeD = RijndaelSimple.Decrypt(mycode, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keysize)
        Return (myCodeD)
    End Function

    Private Function setCode(ByVal mycode As String) As String
        Dim myCodeD As String
        myCodeD = RijndaelSimple.Encrypt(mycode, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keysize)
        Return (myCodeD)
    End Function
    ''' <summary>
    ''' Maps the nine region names to 0 to 8 for the counter slots. Any other string is passed
    ''' straight to CInt, so a numeric string returns its own value and anything else raises an
    ''' error, which makes RunsGoodHiddenFolder return False.
    ''' </summary>
    Private Function retIndex(ByVal myRC As String) As Integer
        Select Case myRC
            Case "USA"
                myRC = CStr(0)
            Case "South America"
                myRC = CStr(1)
            Case "Canada"
                myRC = CStr(2)
            Case "Central America"
                myRC = CStr(3)
            Case "Africa"
                myRC = CStr(4)
            Case "Oceania"
                myRC = CStr(5)
            Case "Eurasia"
                myRC = CStr(6)
            Case "World"
                myRC = CStr(7)
            Case "Europe"
                myRC = CStr(8)
        End Select
        Return CInt(myRC)
    End Function
    ''' <summary>
    ''' Encodes the string as UTF-7, takes its MD5 hash and returns it as 32 lowercase hex
    ''' characters. BitConverter gives "AB-CD-...", which becomes "abcd...". The argument is
    ''' declared ByRef but is not modified.
    ''' </summary>
    Public Function ComputeHash(ByRef strMessage As String) As String
        Dim i As Integer
        Dim objUTF7 As New UTF7Encoding
        Dim buffer() As Byte
        Dim hash() As Byte
        Dim md5obj As New System.Security.Cryptography.MD5CryptoServiceProvider
        buffer = objUTF7.GetBytes(strMessage)
        hash = md5obj.ComputeHash(buffer)
        Dim hashtext As String = BitConverter.ToString(hash)
        Return (hashtext).Replace("-", "").ToLower()
    End Function
End Class
