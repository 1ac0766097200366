''' <summary>
''' Preset-name dialog. Ok or Enter stores the text in pMyPresetName; Cancel sets didCancel instead.
''' </summary>
Public Class ButtonName
    Dim charactersAllowed As String = " abcdefghijklmnopqrstuvwxyz1234567890"

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pMyPresetName = TextBox1.Text
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        didCancel = True
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Key code 13 is Enter, which saves the same way Ok does.
        If Asc(e.KeyChar) = 13 Then
            pMyPresetName = TextBox1.Text
            Me.Close()
        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        Dim originalText As String = TextBox1.Text
        Dim myCurPos As Integer = TextBox1.SelectionStart
        Dim tmpFound As Integer = 0

        For i As Integer = 0 To TextBox1.Text.Length - 1
            Dim tmpString As String = TextBox1.Text.Substring(i, 1)
            If charactersAllowed.IndexOf(tmpString) = -1 Then
                originalText = originalText.Replace(tmpString, String.Empty)
                tmpFound = 1
            End If
        Next

        ' Assigning Text moves the caret, so the saved position is restored, one place back if
        ' anything was removed.
        TextBox1.Text = originalText
        TextBox1.Select(myCurPos - tmpFound, 0)

    End Sub

    Private Sub ButtonName_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every designer value is multiplied by the same factor, so the layout keeps its shape:
        ' scalingX 1.5 gives 300 by 176.
        Me.Width = 200 * scalingX
        Me.Height = 117 * scalingX

        TextBox1.Left = 19 * scalingX
        TextBox1.Top = 42 * scalingX
        TextBox1.Width = 164 * scalingX
        TextBox1.Height = 18 * scalingX

        Button1.Left = 18 * scalingX
        Button1.Top = 75 * scalingX
        Button1.Width = 75 * scalingX
        Button1.Height = 23 * scalingX

        Button2.Left = 108 * scalingX
        Button2.Top = 75 * scalingX
        Button2.Width = 75 * scalingX
        Button2.Height = 23 * scalingX

    End Sub
End Class
