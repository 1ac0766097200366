' Shows a rotating highscore board for one of two game modes, cycling through nine regions on a
' timer with a darkening fade between them. Scores live in an encrypted file. ReadHighScores2
' decrypts it to a temporary plaintext file, parses region headers and name:score lines into the
' shared HighScoreList grid, deletes the temporary file, and returns the current region's entries
' as Highscore objects. putScoresIntoSortedArrays orders those entries and fills nameArray and
' scoreArray, which DrawBoard renders. The key and IV must be set in Load before any read, and
' each timer tick fades out, advances the region, re-reads the file and fades back in.
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D

Public Class HighscoreShow
    Dim h1 As Highscore
    ''' <summary>
    ''' Declared with upper bound 10, so there are eleven slots, but only indices 0 to 9 are filled
    ''' and drawn.
    ''' </summary>
    Dim nameArray(10) As String
    Dim scoreArray(10) As String
    Dim newScoreIndex As Integer
    ''' <summary>
    ''' The same myRegionIndex picks the label here and the row of HighScoreList. A label is right
    ''' only when its position equals the number returnCountryNum gives for that region's header.
    ''' </summary>
    Dim myRegions() As String = {"USA", "Canada", "Central America", "South America", "Africa", "Europe", "Eurasia", "Oceania", "World"}
    Dim myTitle As String
    Dim myScorefile As String
    Dim myRegionIndex As Integer
    ''' <summary>
    ''' True while a new board fades in and False while the old one fades out; DrawBoard reads it to
    ''' pick the alpha direction.
    ''' </summary>
    Dim isStart As Boolean

    Public MyHighScores2() As Highscore
    Dim strFileToEncrypt As String
    Dim strFileToDecrypt As String
    Dim strOutputEncrypt As String
    Dim strOutputDecrypt As String

    Dim fsInput As System.IO.FileStream
    Dim fsOutput As System.IO.FileStream
    Dim bytKey() As Byte
    Dim bytIV() As Byte
    ''' <summary>
    ''' Holds the clone last shown in PictureBox2 so the next DrawBoard can dispose it.
    ''' </summary>
    Dim myLastFrame As Image

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isStart = True
        ' The key and IV come from one passphrase. They must exist before ReadHighScores2 runs
        ' below, because every read and rewrite of the score file uses them.
        bytKey = CreateKey(Dec("2E1.478.457.42B.4FC.457.4E6.4F1.35A.457.512.457.4E6.3BD.483.4BA"))
        bytIV = CreateIV(Dec("2E1.478.457.42B.4FC.457.4E6.4F1.35A.457.512.457.4E6.3BD.483.4BA"))

        ' First-time set for form to orient differently depending on size of screen.
        'First account for selected screen size
        'This code resizes the form and objects on the form depending on the screen resolution.
        Me.Width = 371 * scalingX
        Me.Height = 495 * scalingX

        'set spacing & location after resize by col & row
        'pic box
        PictureBox1.Left = 12 * scalingX
        PictureBox1.Top = 12 * scalingX
        PictureBox1.Width = 345 * scalingX
        PictureBox1.Height = 375 * scalingX

        PictureBox2.Left = 12 * scalingX
        PictureBox2.Top = 46 * scalingX
        PictureBox2.Width = 345 * scalingX
        PictureBox2.Height = 341 * scalingX

        Button1.Left = 149 * scalingX
        Button1.Top = 458 * scalingX
        Button1.Width = 75 * scalingX
        Button1.Height = 23 * scalingX

        Button2.Left = 20 * scalingX
        Button2.Top = 416 * scalingX
        Button2.Width = 154 * scalingX
        Button2.Height = 23 * scalingX
        Button3.Left = 195 * scalingX
        Button3.Top = 416 * scalingX
        Button3.Width = 154 * scalingX
        Button3.Height = 23 * scalingX

        'initialize 
        myRegionIndex = 0
        newScoreIndex = 0
        myGame = "mouse"
        myRegionIndex = 0
        MyHighScores2 = ReadHighScores2()
        putScoresIntoSortedArrays(MyHighScores2)
        DrawBoard()
        Timer1.Enabled = True

    End Sub
    Private Enum CryptoAction
        ActionEncrypt = 1
        ActionDecrypt = 2
    End Enum
    Private Function ReadHighScores2() As Highscore()
        Dim myLine As String
        ' An upper bound of -1 makes an empty array, so a missing file or a region with no scores
        ' returns zero entries rather than Nothing.
        Dim myHighscoreArray(-1) As Highscore
        Dim myHighscore As Highscore
        Dim myName As String
        Dim tmpArr() As String
        Dim myScore As Integer

        ' Rebuilt as 9 regions by 10 places on every call, so regions absent from the file stay
        ' empty.
        ReDim HighScoreList(8, 9)
        Dim myFile As String
        Dim myTempFile As String
        Dim objReader As System.IO.StreamReader
        Dim mySW As System.IO.StreamWriter
        Dim myCount As Integer
        Dim i As Integer
        Dim mycountry As Integer = -1

        ' initialize HighScoreList and put in a blank name ""
        ' 9 regions
        For myCount = 0 To 8
            ' 10 top score
            For i = 0 To 9
                HighScoreList(myCount, i) = ""
            Next
        Next

        If myGame = "mouse" Then
            myFile = myStorageArea & "\gamedata.dat"
            myTempFile = myStorageArea & "\gamedatatmp.dat"
        Else
            myFile = myStorageArea & "\gamedata2.dat"
            myTempFile = myStorageArea & "\gamedata2tmp.dat"
        End If
        myCount = 0
        Dim myStr() As String
        If System.IO.File.Exists(myFile) Then
            Try
                ' The plaintext lands in a temporary file that the Finally deletes.
                EncryptOrDecryptFile(myFile, myTempFile, bytKey, bytIV, CryptoAction.ActionDecrypt)

                objReader = New System.IO.StreamReader(myTempFile)

                Do While Not objReader.EndOfStream
                    myLine = objReader.ReadLine()
                    If myLine.Length > 0 Then
                        ' A line starting with * is a region header: the rest of the line names
                        ' the region, and the place counter restarts at 0. Other non-empty lines
                        ' are entries for the last header.
                        If Microsoft.VisualBasic.Left(myLine, 1) = "*" Then
                            myCount = 0
                            mycountry = returnCountryNum(Microsoft.VisualBasic.Right(myLine, Len(myLine) - 1))
                        Else
                            If mycountry = -1 Then
                                ' A score line before any header leaves the Try. The Finally still
                                ' deletes the temp file, and execution then falls through to the
                                ' block below that rewrites the file with empty headers.
                                Exit Try
                            End If
                            ' An eleventh line under one header indexes past 9 and throws
                            ' IndexOutOfRangeException, which the Catch rethrows.
                            HighScoreList(mycountry, myCount) = myLine
                            myCount = myCount + 1
                        End If
                    End If
                Loop

                ' now take current region and put into an array of objects
                For i = 0 To 9
                    If Len(HighScoreList(myRegionIndex, i)) > 0 Then

                        ' Entries take the form name:score; a line with no colon or with a
                        ' non-numeric score throws here. For example, ABC:120 gives the name ABC
                        ' and the score 120.
                        myStr = HighScoreList(myRegionIndex, i).Split(":")
                        myName = myStr(0)
                        myScore = CInt(myStr(1))

                        myHighscore = New Highscore(myName, myScore)

                        ' The array grows by one per entry, so its length equals the number of
                        ' filled places, at most 10.
                        ReDim Preserve myHighscoreArray(myHighscoreArray.GetUpperBound(0) + 1)
                        myHighscoreArray(myHighscoreArray.GetUpperBound(0)) = myHighscore
                    End If
                Next
                Return myHighscoreArray
            Catch ex As Exception
                Throw
            Finally
                ' This runs on every exit from the Try, including Return and Exit Try, so the
                ' decrypted copy is removed each time.
                If objReader IsNot Nothing Then
                    objReader.Close()
                    objReader.Dispose()
                End If
                If System.IO.File.Exists(myTempFile) Then
                    Kill(myTempFile)
                End If

            End Try
        End If

        'file doesn't exist?  -- may be starting up fresh or the directory may not even exist.
        Try
            'write dummy content
            mySW = New System.IO.StreamWriter(myTempFile, False)
            ' Reached when the file is missing or a score line had no header. It writes the nine
            ' region headers with no entries.
            mySW.WriteLine("*USA")
            mySW.WriteLine("*CANADA")
            mySW.WriteLine("*CAMERICA")
            mySW.WriteLine("*SAMERICA")
            mySW.WriteLine("*AFRICA")
            mySW.WriteLine("*EUROPE")
            mySW.WriteLine("*EURASIA")
            mySW.WriteLine("*OCEANIA")
            mySW.WriteLine("*WORLD")
        Catch ex As Exception
            Throw
        Finally
            mySW.Close()
            mySW.Dispose()
            ' The plaintext is encrypted under the real file name and the temp copy deleted, so
            ' the next read finds an encrypted file with empty regions.
            EncryptOrDecryptFile(myTempFile, myFile, bytKey, bytIV, CryptoAction.ActionEncrypt)
            Kill(myTempFile)
        End Try
        Return myHighscoreArray
    End Function


    Private Sub putScoresIntoSortedArrays(ByVal highScores() As Highscore)
        Dim myScore As Highscore
        Dim tmpArr() As String
        Dim myIndex As Integer
        Dim myName As String
        Dim myString As String = ""
        ' Sort uses Highscore's own comparison, and reversing puts the entries that compare
        ' greatest first.
        Array.Sort(highScores)
        Array.Reverse(highScores)

        ' now take current region and put into an array of objects
        myIndex = 0
        ' Only the first ten sorted entries are copied. Slots past the count keep their old text,
        ' which is why the timer clears both arrays first.
        For Each myScore In highScores
            nameArray(myIndex) = myScore.toMyNameArray
            scoreArray(myIndex) = myScore.toMyScoreArray
            myIndex = myIndex + 1
            If myIndex > 9 Then
                Exit For
            End If
        Next
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' False makes the DrawBoard call below fade the current region out before the index
        ' advances.
        isStart = False
        DrawBoard()
        myRegionIndex = myRegionIndex + 1
        ' Wraps after the ninth region, World, back to USA.
        If myRegionIndex = 9 Then
            myRegionIndex = 0
        End If

        ' bust score arrays
        Dim myIndex As Integer
        For myIndex = 0 To 9
            nameArray(myIndex) = ""
            scoreArray(myIndex) = ""
        Next
        ' The file is decrypted and parsed again on each tick, so a mode change from Button2 or
        ' Button3 shows from the next region on.
        MyHighScores = ReadHighScores2()
        putScoresIntoSortedArrays(MyHighScores)
        isStart = True
        DrawBoard()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Stopping the timer first keeps a tick from drawing on a closing form.
        Timer1.Enabled = False
        Me.Close()
    End Sub
    Private Sub DrawBoard()
        ' Three surfaces: the title bitmap for PictureBox1, a source board for the region, and a
        ' frame buffer that the fade redraws.
        Dim myBackBitmap As Bitmap = New Bitmap(CInt(345 * scalingX), CInt(426 * scalingX))
        Dim srcBitmap As Bitmap = New Bitmap(CInt(345 * scalingX), CInt(413 * scalingX))
        Dim myBitmap As Bitmap = New Bitmap(CInt(345 * scalingX), CInt(413 * scalingX))


        Dim totalAlpha As Integer
        Dim start As Integer
        Dim maxAlpha As Integer

        Dim myOriginal As Rectangle = New Rectangle(0, 125 * scalingX, 0, 165 * scalingX)
        Dim myTarget As Rectangle = New Rectangle(165 * scalingX, 125 * scalingX, 0, 165 * scalingX)


        Dim g As Graphics = Graphics.FromImage(myBackBitmap)
        Dim g1 As Graphics = Graphics.FromImage(srcBitmap)
        Dim g2 As Graphics = Graphics.FromImage(myBitmap)

        Dim myRect As Rectangle = New Rectangle(10 * scalingX, 0, 325 * scalingX, 30 * scalingX)
        Dim myRect2 As Rectangle = New Rectangle(10 * scalingX, 0, 325 * scalingX, 50 * scalingX)

        Dim myStringFormat As StringFormat = New StringFormat
        Dim myStringFormat2 As StringFormat = New StringFormat
        Dim myStringFormat3 As StringFormat = New StringFormat
        myStringFormat.Alignment = StringAlignment.Center
        myStringFormat.LineAlignment = StringAlignment.Center

        myStringFormat2.Alignment = StringAlignment.Near
        myStringFormat2.LineAlignment = StringAlignment.Center

        myStringFormat3.Alignment = StringAlignment.Far
        myStringFormat3.LineAlignment = StringAlignment.Center

        Dim myPath As GraphicsPath = New GraphicsPath
        Dim myFamily As FontFamily = New FontFamily("Arial")
        Dim myText As String

        g.TextRenderingHint = TextRenderingHint.AntiAlias
        g.SmoothingMode = SmoothingMode.HighQuality
        myText = "Game Type: " & StrConv(myGame, vbProperCase)
        myPath.AddString(myText, myFamily, CInt(FontStyle.Bold), 20, myRect, myStringFormat)
        Using myBrush As New SolidBrush(Color.FromArgb(100, 0, 0, 0))
            g.FillPath(myBrush, myPath)
        End Using
        ' Shifting up and left after the translucent black fill makes that first fill a drop
        ' shadow, offset 4 scaled pixels down and right of the grey text.
        g.TranslateTransform(-4 * scalingX, -4 * scalingX)
        Using myBrush As New SolidBrush(Color.FromArgb(255, 155, 155, 155))
            g.FillPath(myBrush, myPath)
        End Using

        'new path
        g1.TextRenderingHint = TextRenderingHint.AntiAlias
        g1.SmoothingMode = SmoothingMode.HighQuality

        myPath.Reset()

        myText = StrConv(myRegions(myRegionIndex), vbProperCase)
        myPath.AddString(myText, myFamily, CInt(FontStyle.Bold), 17, myRect2, myStringFormat)
        Using myBrush As New SolidBrush(Color.FromArgb(100, 0, 0, 0))
            g1.FillPath(myBrush, myPath)
        End Using
        ' This translation stays in force for the rows drawn below, so they also sit 4 scaled
        ' pixels up and left.
        g1.TranslateTransform(-4 * scalingX, -4 * scalingX)
        Using myBrush As New SolidBrush(Color.FromArgb(255, 100, 100, 100))
            g1.FillPath(myBrush, myPath)
        End Using

        'loop through first and copy names from array into textboxes
        Dim i As Integer
        Dim myRecf As Rectangle
        Dim myFont As Font = New Font("Tahoma", 10)
        ' UBound is 10, so i runs from 0 to 9 for ten rows. Row i sits at (75 + 20 times i) times
        ' scalingX; for example, row 3 is at 135 when scalingX is 1. Name and score share one
        ' rectangle, with the name near-aligned and the score far-aligned.
        For i = 0 To UBound(nameArray) - 1
            myRecf.X = 40 * scalingX
            myRecf.Y = (75 + i * 20) * scalingX
            myRecf.Width = 265 * scalingX
            myRecf.Height = 20 * scalingX

            g1.DrawString(nameArray(i), myFont, Brushes.Gray, myRecf, myStringFormat2)
            g1.DrawString(scoreArray(i), myFont, Brushes.Gray, myRecf, myStringFormat3)

        Next
        Dim oldImage As Image = PictureBox1.Image
        ' A clone is shown because myBackBitmap is disposed at the end. The previous image is
        ' disposed only after the swap, so the box never holds a disposed image.
        PictureBox1.Image = myBackBitmap.Clone
        If oldImage IsNot Nothing Then
            oldImage.Dispose()
        End If
        PictureBox1.Invalidate()
        ' second graphic
        Dim myRect3 As Rectangle = New Rectangle(0, 0, 345 * scalingX, 413 * scalingX)

        ' Fading in, the dark overlay's alpha goes from 255 down in steps of 25: 255, 230 and so
        ' on to 5. That is eleven frames, ending with a faint overlay rather than none. Fading
        ' out, the alpha goes 0, 25 and so on to 250.
        If isStart Then
            totalAlpha = 255
            start = 0
            maxAlpha = -25
        Else
            totalAlpha = 0
            start = 255
            maxAlpha = +25
        End If
        Dim stop1, j As Integer

        For j = totalAlpha To start Step maxAlpha
            ' Each frame redraws the clean source first so that overlays do not build up.
            g2.DrawImage(srcBitmap, myRect3)
            Using myBrush As New SolidBrush(Color.FromArgb(j, 32, 32, 32))
                g2.FillRectangle(myBrush, myRect3)
            End Using
            PictureBox2.Image = myBitmap
            PictureBox2.Invalidate()
            ' The short sleep paces the fade, and DoEvents lets PictureBox2 repaint between
            ' frames. DoEvents also lets other queued events run in the middle of this method.
            Thread.Sleep(7)
            Application.DoEvents()
        Next

        ' A clone is shown because myBitmap is disposed at the end.
        PictureBox2.Image = myBitmap.Clone
        ' The last final frame is kept here, not read back from PictureBox2, because a tick run by
        ' DoEvents in the loop above leaves PictureBox2 holding its own frame while it draws.
        If myLastFrame IsNot Nothing Then
            myLastFrame.Dispose()
        End If
        myLastFrame = PictureBox2.Image
        PictureBox2.Invalidate()

        g1.Dispose()
        g.Dispose()
        g2.Dispose()
        srcBitmap.Dispose()
        myBitmap.Dispose()
        myBackBitmap.Dispose()
        myFont.Dispose()
        myFamily.Dispose()
        myPath.Dispose()

    End Sub

    ''' <summary>
    ''' Only sets the mode; the board switches files on the next timer tick.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        myGame = "mouse"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        myGame = "keyboard"
    End Sub


    ''' <summary>
    ''' Hashes the passphrase with SHA-512 and keeps the first 32 of its 64 bytes as a 256-bit
    ''' Rijndael key.
    ''' </summary>
    Private Function CreateKey(ByVal strPassword As String) As Byte()
        ' Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray
        ' Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)

        ' Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash(intLength) As Byte

        Dim SHA512 As New SHA512Managed
        Dim bytResult() As Byte

        Dim bytKey(31) As Byte

        Dim i As Integer

        ' Use For Next to convert and store chrData into bytDataToHash.
        For i = 0 To chrData.GetUpperBound(0)
            ' Asc gives the character's code-page value, and a value above 255 does not fit a Byte
            ' and raises an overflow.
            bytDataToHash(i) = Asc(chrData(i))
        Next

        ' Hash bytDataToHash and store it in bytResult.
        bytResult = SHA512.ComputeHash(bytDataToHash)

        ' Loop through bytResult and store value in bytKey.
        For i = 0 To 31
            bytKey(i) = bytResult(i)
        Next

        Return bytKey
    End Function

    ''' <summary>
    ''' Uses the same hash as CreateKey but takes bytes 32 to 47, so the 16-byte IV never overlaps
    ''' the key bytes. Sixteen bytes matches Rijndael's default 128-bit block.
    ''' </summary>
    Private Function CreateIV(ByVal strPassword As String) As Byte()
        ' Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray
        ' Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)

        ' Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash(intLength) As Byte

        Dim SHA512 As New SHA512Managed
        Dim bytResult() As Byte
        Dim bytIV(15) As Byte

        Dim i As Integer

        ' Use For Next to convert and store chrData into bytDataToHash.
        For i = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = Asc(chrData(i))
        Next

        ' Hash bytDataToHash and store it in bytResult.
        bytResult = SHA512.ComputeHash(bytDataToHash)

        ' Loop through bytResult and store value in bytIV.
        For i = 32 To 47
            bytIV(i - 32) = bytResult(i)
        Next

        Return bytIV
    End Function

    ''' <summary>
    ''' Streams one file through a Rijndael transform into another. Both directions write through
    ''' the CryptoStream onto the output file, so the result appears only there.
    ''' </summary>
    Private Sub EncryptOrDecryptFile(ByVal strInputFile As String, ByVal strOutputFile As String, ByVal bytKey() As Byte, ByVal bytIV() As Byte, ByVal Direction As CryptoAction)

        Dim cryStream As CryptoStream

        Try

            fsInput = New System.IO.FileStream(strInputFile, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            fsOutput = New System.IO.FileStream(strOutputFile, System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Write)
            ' OpenOrCreate keeps an existing file's bytes, so truncating to zero stops a shorter
            ' result from leaving stale bytes at the end.
            fsOutput.SetLength(0)

            ' VB bounds make this buffer 4097 bytes, but each read asks for 4096. For example, a
            ' 10000-byte file is read as 4096, 4096 and 1808 bytes.
            Dim bytBuffer(4096) As Byte
            Dim lngBytesProcessed As Long = 0
            Dim lngFileLength As Long = fsInput.Length
            Dim intBytesInCurrentBlock As Integer

            Dim csAction As CryptoAction = Direction
            ' Default settings are used (CBC mode with PKCS7 padding), so encryption and
            ' decryption agree only with the same key and IV.
            Dim cspRM As New RijndaelManaged

            Select Case csAction
                Case CryptoAction.ActionEncrypt
                    cryStream = New CryptoStream(fsOutput, cspRM.CreateEncryptor(bytKey, bytIV), CryptoStreamMode.Write)
                Case CryptoAction.ActionDecrypt
                    cryStream = New CryptoStream(fsOutput, cspRM.CreateDecryptor(bytKey, bytIV), CryptoStreamMode.Write)
            End Select

            Do Until lngBytesProcessed >= lngFileLength
                intBytesInCurrentBlock = fsInput.Read(bytBuffer, 0, 4096)
                cryStream.Write(bytBuffer, 0, intBytesInCurrentBlock)
                lngBytesProcessed = lngBytesProcessed + CLng(intBytesInCurrentBlock)
            Loop
            ' Closing the CryptoStream writes the final padded block and closes fsOutput beneath
            ' it; without this the output would lack its last block.
            cryStream.Close()
            fsInput.Close()
            fsOutput.Close()


        Catch ex As Exception When Err.Number = 53
            MsgBox("Highscore File not found.", MsgBoxStyle.Exclamation, "Invalid Path or Filename")

        Catch ex As Exception

            If fsInput IsNot Nothing Then
                fsInput.Close()
            End If
            If fsOutput IsNot Nothing Then
                fsOutput.Close()
            End If

        End Try

    End Sub

End Class
