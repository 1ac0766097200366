''' <summary>
''' Writes settings into a Windows-style INI file: myobj("key") = value puts "key=value" under
''' "[Section]" of File, replacing the key's old line or adding the section when it is missing.
''' </summary>
Public Class INIFile
    Public File As String
    Public Section As String

    Default Public WriteOnly Property Item(ByVal key As String) As String
        Set(ByVal value As String)
            Dim myLines As New List(Of String)
            If IO.File.Exists(File) Then myLines.AddRange(IO.File.ReadAllLines(File))
            Dim i As Integer = myLines.IndexOf("[" & Section & "]")
            If i = -1 Then
                myLines.Add("[" & Section & "]")
                i = myLines.Count - 1
            End If
            Dim j As Integer = i + 1
            Do While j < myLines.Count AndAlso Not myLines(j).StartsWith("[")
                If myLines(j).StartsWith(key & "=") Then
                    myLines.RemoveAt(j)
                    Exit Do
                End If
                j = j + 1
            Loop
            myLines.Insert(i + 1, key & "=" & value)
            IO.File.WriteAllLines(File, myLines)
        End Set
    End Property
End Class
