' Stand-in for Windows' shell COM library (Shell32), which this machine lacks. It holds only
' what SettingPaths.IsShortcut calls: ShellClass.NameSpace, Folder.ParseName and
' FolderItem.IsLink, which tells whether a file is a symbolic link or a Windows shortcut (.lnk).
Namespace Global.Shell32

    Public Class ShellClass
        ''' <summary>
        ''' The folder at dir, or Nothing when there is no such directory.
        ''' </summary>
        Public Function [NameSpace](ByVal dir As Object) As Folder
            If Not IO.Directory.Exists(CStr(dir)) Then Return Nothing
            Return New Folder(CStr(dir))
        End Function
    End Class

    Public Class Folder
        Private ReadOnly dir As String

        Friend Sub New(ByVal dir As String)
            Me.dir = dir
        End Sub

        ''' <summary>
        ''' The item called name in this folder, or Nothing when there is none.
        ''' </summary>
        Public Function ParseName(ByVal name As String) As FolderItem
            Dim itemPath As String = IO.Path.Combine(dir, name)
            If Not IO.File.Exists(itemPath) And Not IO.Directory.Exists(itemPath) Then Return Nothing
            Return New FolderItem(itemPath)
        End Function
    End Class

    Public Class FolderItem
        Private ReadOnly itemPath As String
        ' A shell link file starts with its header size, 4C 00 00 00, then the link class id.
        Private Shared ReadOnly LinkHeader As Byte() = {&H4C, 0, 0, 0, &H1, &H14, &H2, 0, 0, 0, 0, 0, &HC0, 0, 0, 0, 0, 0, 0, &H46}

        Friend Sub New(ByVal itemPath As String)
            Me.itemPath = itemPath
        End Sub

        Public ReadOnly Property IsLink() As Boolean
            Get
                If (IO.File.GetAttributes(itemPath) And IO.FileAttributes.ReparsePoint) <> 0 Then Return True
                If Not IO.File.Exists(itemPath) Then Return False
                Dim head(LinkHeader.Length - 1) As Byte
                Using file As IO.FileStream = IO.File.OpenRead(itemPath)
                    If file.Read(head, 0, head.Length) < head.Length Then Return False
                End Using
                For i As Integer = 0 To head.Length - 1
                    If head(i) <> LinkHeader(i) Then Return False
                Next
                Return True
            End Get
        End Property
    End Class

End Namespace
