' STAND-IN for the Windows shell object "Shell.Application" that CreateObject asks for.
' Only Namespace(folder).Self.Path is served: every special folder is the user's local
' application data folder.
<System.Runtime.InteropServices.ProgId("Shell.Application")>
Public Class ShellApplication
    Public Function [Namespace](ByVal folder As Object) As ShellFolder
        Return New ShellFolder
    End Function
End Class

Public Class ShellFolder
    Public ReadOnly Property Self As ShellFolderItem = New ShellFolderItem
End Class

Public Class ShellFolderItem
    Public ReadOnly Property Path As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
End Class
