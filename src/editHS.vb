Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' Dialog for erasing one region's high scores in one play mode. Erasures stay in memory until OK
''' writes them back to the encrypted file for the current mode.
''' </summary>
Public Class editHS

    Dim h1 As Highscore
    Private strFileToEncrypt As String
    Private strFileToDecrypt As String
    Private strOutputEncrypt As String
    Private strOutputDecrypt As String
    Private fsInput As System.IO.FileStream
    Private fsOutput As System.IO.FileStream

    Private Enum CryptoAction
        ActionEncrypt = 1
        ActionDecrypt = 2
    End Enum

    Dim bytKey() As Byte
    Dim bytIV() As Byte
    Dim oldMygame As String
    Dim oldMyregionchosen As String

    ''' <summary>
    ''' Region clicks change the shared RegionChosen and myGame, so both are put back to the values
    ''' saved at load whether the dialog closes by OK or Cancel.
    ''' </summary>
    Private Sub editHS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        RegionChosen = oldMyregionchosen
        myGame = oldMygame
    End Sub

    Private Sub editHS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Key and IV come from one password, taken from different slices of the same hash.
        bytKey = CreateKey(Dec("2E1.478.457.42B.4FC.457.4E6.4F1.35A.457.512.457.4E6.3BD.483.4BA"))
        bytIV = CreateIV(Dec("2E1.478.457.42B.4FC.457.4E6.4F1.35A.457.512.457.4E6.3BD.483.4BA"))
        ' Width and height both use scalingX, so the dialog scales uniformly; with scalingX 1.5
        ' the size becomes 492 by 626 (625.5 rounds to even).
        Me.Width = Math.Round(328 * scalingX)
        Me.Height = Math.Round(417 * scalingX)
        Button1.Left = Math.Round(156 * scalingX)
        Button1.Top = Math.Round(380 * scalingX)
        Button1.Width = Math.Round(75 * scalingX)
        Button1.Height = Math.Round(23 * scalingX)
        Button2.Left = Math.Round(239 * scalingX)
        Button2.Top = Math.Round(380 * scalingX)
        Button2.Width = Math.Round(75 * scalingX)
        Button2.Height = Math.Round(23 * scalingX)
        Button3.Left = Math.Round(25 * scalingX)
        Button3.Top = Math.Round(97 * scalingX)
        Button3.Width = Math.Round(108 * scalingX)
        Button3.Height = Math.Round(23 * scalingX)
        Button4.Left = Math.Round(25 * scalingX)
        Button4.Top = Math.Round(126 * scalingX)
        Button4.Width = Math.Round(108 * scalingX)
        Button4.Height = Math.Round(23 * scalingX)
        Button5.Left = Math.Round(25 * scalingX)
        Button5.Top = Math.Round(155 * scalingX)
        Button5.Width = Math.Round(108 * scalingX)
        Button5.Height = Math.Round(23 * scalingX)
        Button6.Left = Math.Round(25 * scalingX)
        Button6.Top = Math.Round(184 * scalingX)
        Button6.Width = Math.Round(108 * scalingX)
        Button6.Height = Math.Round(23 * scalingX)
        Button7.Left = Math.Round(25 * scalingX)
        Button7.Top = Math.Round(213 * scalingX)
        Button7.Width = Math.Round(108 * scalingX)
        Button7.Height = Math.Round(23 * scalingX)
        Button8.Left = Math.Round(25 * scalingX)
        Button8.Top = Math.Round(242 * scalingX)
        Button8.Width = Math.Round(108 * scalingX)
        Button8.Height = Math.Round(23 * scalingX)
        Button9.Left = Math.Round(25 * scalingX)
        Button9.Top = Math.Round(271 * scalingX)
        Button9.Width = Math.Round(108 * scalingX)
        Button9.Height = Math.Round(23 * scalingX)
        Button10.Left = Math.Round(25 * scalingX)
        Button10.Top = Math.Round(300 * scalingX)
        Button10.Width = Math.Round(108 * scalingX)
        Button10.Height = Math.Round(23 * scalingX)
        Button11.Left = Math.Round(25 * scalingX)
        Button11.Top = Math.Round(329 * scalingX)
        Button11.Width = Math.Round(108 * scalingX)
        Button11.Height = Math.Round(23 * scalingX)
        Button12.Left = Math.Round(194 * scalingX)
        Button12.Top = Math.Round(329 * scalingX)
        Button12.Width = Math.Round(108 * scalingX)
        Button12.Height = Math.Round(23 * scalingX)
        Button13.Left = Math.Round(194 * scalingX)
        Button13.Top = Math.Round(300 * scalingX)
        Button13.Width = Math.Round(108 * scalingX)
        Button13.Height = Math.Round(23 * scalingX)
        Button14.Left = Math.Round(194 * scalingX)
        Button14.Top = Math.Round(271 * scalingX)
        Button14.Width = Math.Round(108 * scalingX)
        Button14.Height = Math.Round(23 * scalingX)
        Button15.Left = Math.Round(194 * scalingX)
        Button15.Top = Math.Round(242 * scalingX)
        Button15.Width = Math.Round(108 * scalingX)
        Button15.Height = Math.Round(23 * scalingX)
        Button16.Left = Math.Round(194 * scalingX)
        Button16.Top = Math.Round(213 * scalingX)
        Button16.Width = Math.Round(108 * scalingX)
        Button16.Height = Math.Round(23 * scalingX)
        Button17.Left = Math.Round(194 * scalingX)
        Button17.Top = Math.Round(184 * scalingX)
        Button17.Width = Math.Round(108 * scalingX)
        Button17.Height = Math.Round(23 * scalingX)
        Button18.Left = Math.Round(194 * scalingX)
        Button18.Top = Math.Round(155 * scalingX)
        Button18.Width = Math.Round(108 * scalingX)
        Button18.Height = Math.Round(23 * scalingX)
        Button19.Left = Math.Round(194 * scalingX)
        Button19.Top = Math.Round(126 * scalingX)
        Button19.Width = Math.Round(108 * scalingX)
        Button19.Height = Math.Round(23 * scalingX)
        Button20.Left = Math.Round(194 * scalingX)
        Button20.Top = Math.Round(97 * scalingX)
        Button20.Width = Math.Round(108 * scalingX)
        Button20.Height = Math.Round(23 * scalingX)

        ' Saved only after layout so FormClosing can restore the caller's selection.
        oldMyregionchosen = RegionChosen
        oldMygame = myGame
    End Sub

    Private Function ReadHighScores2()
        Dim path2 As String
        Dim path As String
        Dim i, j As Integer
        Dim x, y, sr, sw, currentC, strO As String
        ' Nine regions by ten score slots; every slot starts as an empty string so unused places
        ' compare equal to "".
        HighScoreList = New String(8, 9) {}
        Dim countryX As Integer
        countryX = -1
        For i = 0 To 8
            For j = 0 To 9
                HighScoreList(i, j) = ""
            Next
        Next

        Dim sr1 As System.IO.StreamReader
        Dim sw1 As System.IO.StreamWriter

        If myGame = "mouse" Then
            path2 = SpecialFolder(eSpecialFolders.SpecialFolder_LocalAppData) & "\FlagScholar\gamedata.dat"
            path2 = myStorageArea & "\gamedata.dat"
            path = myStorageArea & "\gamedatatmp.dat"
        Else
            path2 = myStorageArea & "\gamedata2.dat"
            path = myStorageArea & "\gamedata2tmp.dat"
        End If
        i = 0

        ' Plaintext is decrypted into a temporary file, read line by line, and the temporary file
        ' is deleted in Finally on every exit path.
        If IO.File.Exists(path2) Then
            Try
                EncryptOrDecryptFile(path2, path, bytKey, bytIV, CryptoAction.ActionDecrypt)
                sr1 = New StreamReader(path)
                While sr1.EndOfStream = False
                    strO = sr1.ReadLine
                    If strO.Length > 0 Then
                        ' A line starting with "*" names a region and resets the slot index;
                        ' following non-empty lines fill that region's slots 0 to 9.
                        If Strings.Left(strO, 1) = "*" Then
                            i = 0
                            countryX = returnCountryNum(Strings.Right(strO, Len(strO) - 1))
                        Else
                            ' A score line before any region header stops reading; the slots
                            ' filled so far are kept.
                            If countryX = -1 Then
                                Exit Try
                            End If
                            ' More than ten lines under one header push i past 9, and the
                            ' resulting exception is rethrown.
                            HighScoreList(countryX, i) = strO
                            i = i + 1
                        End If
                    End If
                End While
                ' Exit Function still runs the Finally block, so the temporary file is removed
                ' before returning.
                Exit Function
            Catch ex As Exception
                Throw
            Finally
                If sr1 IsNot Nothing Then
                    sr1.Close()
                    sr1.Dispose()
                End If
                If IO.File.Exists(path) Then
                    Kill(path)
                End If
            End Try
        End If
        ' When no score file exists, a file holding only the nine region headers is written and
        ' encrypted, leaving every slot empty.
        Try
            sw1 = New StreamWriter(path, False)
            sw1.WriteLine("*USA")
            sw1.WriteLine("*CANADA")
            sw1.WriteLine("*CAMERICA")
            sw1.WriteLine("*SAMERICA")
            sw1.WriteLine("*AFRICA")
            sw1.WriteLine("*EUROPE")
            sw1.WriteLine("*EURASIA")
            sw1.WriteLine("*OCEANIA")
            sw1.WriteLine("*WORLD")
        Catch ex As Exception
            Throw
        Finally
            sw1.Close()
            sw1.Dispose()
            EncryptOrDecryptFile(path, path2, bytKey, bytIV, CryptoAction.ActionEncrypt)
            Kill(path)

        End Try
    End Function

    Private Sub WriteHighScores2()
        Dim path2 As String
        Dim path As String
        If myGame = "mouse" Then
            path2 = myStorageArea & "\gamedata.dat"
            path = myStorageArea & "\gamedatatmp.dat"
        Else
            path2 = myStorageArea & "\gamedata2.dat"
            path = myStorageArea & "\gamedata2tmp.dat"
        End If
        Dim sw As System.IO.StreamWriter
        Dim i1 As Integer = 0
        Dim j1 As Integer

        Try
            sw = New StreamWriter(path, False)
            ' Every region header is written in index order, even with no scores, and empty slots
            ' are skipped, so erased entries vanish and the remaining ones keep their order.
            For i1 = 0 To 8
                sw.WriteLine("*" & returnCountryName(i1))
                For j1 = 0 To 9
                    If HighScoreList(i1, j1) <> "" Then
                        sw.WriteLine(HighScoreList(i1, j1))
                    End If
                Next
            Next
        Catch ex As Exception
            Throw
        Finally
            sw.Close()
            sw.Dispose()
            ' Encryption runs only after the writer is closed, so all buffered lines reach the
            ' temporary file before it is read.
            EncryptOrDecryptFile(path, path2, bytKey, bytIV, CryptoAction.ActionEncrypt)
            Kill(path)
        End Try
    End Sub

    Private Sub EncryptOrDecryptFile(ByVal strInputFile As String, _
                                 ByVal strOutputFile As String, _
                                 ByVal bytKey() As Byte, _
                                 ByVal bytIV() As Byte, _
                                 ByVal Direction As CryptoAction)

        Const ciReadSize As Integer = 4096 'The size of the data repeatedly read from the file
        Dim cs As CryptoStream      'The stream that the process writes to

        Try

            'Set up the file streams
            fsInput = New System.IO.FileStream(strInputFile, FileMode.Open, FileAccess.Read)
            ' OpenOrCreate followed by SetLength(0) stops bytes from an older, longer file
            ' surviving past the new end.
            fsOutput = New System.IO.FileStream(strOutputFile, FileMode.OpenOrCreate, FileAccess.Write)
            fsOutput.SetLength(0) 'make sure fsOutput is empty

            'Variables to track the end of the file loop
            Dim bytBuffer(ciReadSize) As Byte       'Holds a block of bytes for processing
            ' The loop ends when the running count reaches the input length read before the loop;
            ' each Read returns at most 4096 bytes.
            Dim lngBytesProcessed As Long = 0       'Running count of bytes processed
            Dim lngFileLength As Long = fsInput.Length   'The length of the file to be processed
            Dim intBytesInCurrentBlock As Integer   'Current bytes being processed

            'Create variables to help with read and write.
            Dim aesDecrypt As RijndaelManaged       'The RijndaelManaged object used to encrypt or decrypt the data

            'Create a RijndaelManaged object
            aesDecrypt = New RijndaelManaged()

            'Determine whether the data is to be encyrpted or decrypted
            Select Case Direction
                ' Both directions write through the CryptoStream into the output file, so the same
                ' read loop serves encryption and decryption.
                Case CryptoAction.ActionEncrypt
                    cs = New CryptoStream(fsOutput, aesDecrypt.CreateEncryptor(bytKey, bytIV), CryptoStreamMode.Write)
                Case CryptoAction.ActionDecrypt
                    cs = New CryptoStream(fsOutput, aesDecrypt.CreateDecryptor(bytKey, bytIV), CryptoStreamMode.Write)
            End Select

            'Use a loop to read then write through the CryptoStream
            Do Until lngBytesProcessed >= lngFileLength
                'Read the next block.
                intBytesInCurrentBlock = fsInput.Read(bytBuffer, 0, ciReadSize)
                'Write the block through the CryptoStream.
                cs.Write(bytBuffer, 0, intBytesInCurrentBlock)
                'Update the total processed so far.
                lngBytesProcessed = lngBytesProcessed + intBytesInCurrentBlock
            Loop

            'Close up the streams
            cs.Close()
            ' Closing the CryptoStream first flushes the final padded block; with RijndaelManaged
            ' defaults (128-bit blocks, CBC, PKCS7) a decrypted file is shorter than its input.
            fsInput.Close()
            fsOutput.Close()

        Catch When Err.Number = 53   ' When file does not exists
            ' Error 53 means the input file was missing; only a message is shown and no output is
            ' produced.
            MsgBox("Highscore File not found.", vbExclamation, "Invalid Path or Filename")

        Catch
            ' Any other error closes both streams and is not rethrown, so callers cannot tell the
            ' operation failed.
            If fsInput IsNot Nothing Then
                fsInput.Close()
            End If
            If fsOutput IsNot Nothing Then
                fsOutput.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' SHA-512 yields 64 bytes; bytes 0 to 31 form a 32-byte key, which RijndaelManaged takes as a
    ''' 256-bit key.
    ''' </summary>
    Private Function CreateKey(ByVal strPassword As String) As Byte()

        'Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray

        'Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)

        'Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash(intLength) As Byte

        'Use For Next to put a char into a byte.
        For i As Integer = 0 To chrData.GetUpperBound(0)
            ' Each character must map to a code from 0 to 255, or CByte throws an
            ' OverflowException.
            bytDataToHash(i) = CByte(Asc(chrData(i)))
        Next

        'Declare what hash to use.
        Dim SHA512 As New System.Security.Cryptography.SHA512Managed()

        'Declare bytResult, Hash bytDataToHash and store it in bytResult.(cant contain char)
        Dim bytResult() As Byte = SHA512.ComputeHash(bytDataToHash)

        'Declare bytKres() as 32 bytes long.
        Dim bytKres(31) As Byte

        'DO FOR 32 BYTES---
        For i As Integer = 0 To 31

            'Store bytResult 0 thru 31 in bytKres 0 thru 31
            bytKres(i) = bytResult(i)

            'Next i
        Next

        'Return the key.
        Return bytKres

        'And end.
    End Function

    ''' <summary>
    ''' Bytes 32 to 47 of the same digest give a 16-byte IV, matching the 128-bit block size and
    ''' never overlapping the key bytes.
    ''' </summary>
    Private Function CreateIV(ByVal strPassword As String) As Byte()

        'Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray

        'Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)

        'Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash(intLength) As Byte

        'Use For Next to put a char into a byte.
        For i As Integer = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = CByte(Asc(chrData(i)))
        Next

        'Declare what hash to use.
        Dim SHA512 As New System.Security.Cryptography.SHA512Managed()

        'Declare bytResult, Hash bytDataToHash and store it in bytResult.(cant contain char)
        Dim bytResult() As Byte = SHA512.ComputeHash(bytDataToHash)

        'Declare bytKres() as 16 bytes long.
        Dim bytKres(15) As Byte

        'DO FOR 16 BYTES---
        For i As Integer = 32 To 47

            'Store bytResult 32 thru 47 in bytKres 0 thru 15
            bytKres(i - 32) = bytResult(i)

            'Next i
        Next

        'Return the IV.
        Return bytKres

        'And end.
    End Function

    ''' <summary>
    ''' The mode and region must be set before reading, because ReadHighScores2 picks the file from
    ''' myGame and killScores picks the row from RegionChosen.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        myGame = "mouse"
        RegionChosen = "USA"
        ' Each click reloads HighScoreList from disk for the chosen mode, replacing any erasure
        ' made by an earlier click.
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        myGame = "mouse"
        RegionChosen = "Canada"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        myGame = "mouse"
        RegionChosen = "Central America"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        myGame = "mouse"
        RegionChosen = "South America"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        myGame = "mouse"
        RegionChosen = "Africa"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        myGame = "mouse"
        RegionChosen = "Europe"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        myGame = "mouse"
        RegionChosen = "Eurasia"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        myGame = "mouse"
        RegionChosen = "Oceania"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        myGame = "mouse"
        RegionChosen = "World"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    ''' <summary>
    ''' Buttons 12 to 20 repeat the regions for keyboard play, which uses the gamedata2 files.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        myGame = "keyboard"
        RegionChosen = "USA"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        myGame = "keyboard"
        RegionChosen = "Canada"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        myGame = "keyboard"
        RegionChosen = "Central America"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        myGame = "keyboard"
        RegionChosen = "South America"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        myGame = "keyboard"
        RegionChosen = "Africa"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        myGame = "keyboard"
        RegionChosen = "Europe"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        myGame = "keyboard"
        RegionChosen = "Eurasia"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        myGame = "keyboard"
        RegionChosen = "Oceania"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        myGame = "keyboard"
        RegionChosen = "World"
        MyHighScores = ReadHighScores2()
        killScores()
    End Sub

    ''' <summary>
    ''' Clears only the in-memory slots of the chosen region after a Yes answer; No leaves
    ''' everything unchanged.
    ''' </summary>
    Private Sub killScores()
        Dim j As Integer
        Dim answer As Integer = MsgBox("Are you sure you want to erase the highscores for this region?", MsgBoxStyle.YesNo)
        If answer = vbYes Then
            Dim countryNo As Integer = returnCountryNum(RegionChosen)
            For j = 0 To 9
                If HighScoreList(countryNo, j) <> "" Then
                    HighScoreList(countryNo, j) = ""
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The write must come before Close, because FormClosing restores myGame and the file choice
    ''' depends on it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        WriteHighScores2()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written here, but a region click may already have created a missing score file
    ''' containing only empty headers.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
