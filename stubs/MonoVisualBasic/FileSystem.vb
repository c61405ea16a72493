' Stand-in support for Mono's Microsoft.VisualBasic file calls (not part of the program): with MONO_IOMAP=all, Mono maps
' the program's Windows paths (C:\Program Files\ZALREVAN\DATA\...) where a file or folder is opened, made, copied or
' deleted, but not where it is only asked whether one exists, so My.Computer.FileSystem.FileExists and DirectoryExists
' answer False for what the other calls made (the second start then fails copying NOTHING.JPG over itself). This
' FileSystem, under the name that the code reaches through My.Computer, asks with the path as MONO_IOMAP maps it (the
' backslashes as slashes) and hands every other call on to Microsoft.VisualBasic's own.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem() As MappedFileSystem
            Get
                Return New MappedFileSystem(MyBase.FileSystem)
            End Get
        End Property
    End Class

    Friend NotInheritable Class MappedFileSystem
        Private ReadOnly proxy As Global.Microsoft.VisualBasic.MyServices.FileSystemProxy

        Public Sub New(ByVal proxy As Global.Microsoft.VisualBasic.MyServices.FileSystemProxy)
            Me.proxy = proxy
        End Sub

        Public Function FileExists(ByVal file As String) As Boolean
            Return proxy.FileExists(file.Replace("\"c, "/"c))
        End Function

        Public Function DirectoryExists(ByVal directory As String) As Boolean
            Return proxy.DirectoryExists(directory.Replace("\"c, "/"c))
        End Function

        Public ReadOnly Property CurrentDirectory() As String
            Get
                Return proxy.CurrentDirectory
            End Get
        End Property

        Public Sub CreateDirectory(ByVal directory As String)
            proxy.CreateDirectory(directory)
        End Sub

        Public Sub CopyFile(ByVal sourceFileName As String, ByVal destinationFileName As String)
            proxy.CopyFile(sourceFileName, destinationFileName)
        End Sub

        Public Sub DeleteFile(ByVal file As String)
            proxy.DeleteFile(file)
        End Sub

        Public Sub WriteAllText(ByVal file As String, ByVal text As String, ByVal append As Boolean)
            proxy.WriteAllText(file, text, append)
        End Sub
    End Class
End Namespace
