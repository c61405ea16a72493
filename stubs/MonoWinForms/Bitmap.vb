' Stand-in support for Mono's System.Drawing (not part of the program): Mono's Bitmap hands the file name to GDI+ as it
' is, so the program's photo paths (C:\Program Files\ZALREVAN\DATA\NOTHING.jpg) never reach the file that MONO_IOMAP
' finds for every other file call. This Bitmap, of the name that the photo code uses, reads the file through .NET's
' own file calls and hands GDI+ the image, which is what the picture boxes are given. A copy of an image and Dispose
' serve the photo code that lets go of the image it no longer shows.
Namespace Global.System.Drawing
    Public NotInheritable Class Bitmap
        Implements Global.System.IDisposable
        Private ReadOnly picture As Global.System.Drawing.Image

        Public Sub New(ByVal filename As String)
            picture = Global.System.Drawing.Image.FromStream(New Global.System.IO.MemoryStream(Global.System.IO.File.ReadAllBytes(filename)))
        End Sub

        Public Sub New(ByVal original As Global.System.Drawing.Image)
            picture = CType(original.Clone(), Global.System.Drawing.Image)
        End Sub

        Public Sub Dispose() Implements Global.System.IDisposable.Dispose
            picture.Dispose()
        End Sub

        Public Shared Widening Operator CType(ByVal bitmap As Bitmap) As Global.System.Drawing.Image
            Return bitmap.picture
        End Operator
    End Class
End Namespace
