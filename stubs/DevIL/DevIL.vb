' Stand-in for the DevIL.NET wrapper, which no package registry serves. It holds only the member
' the program calls, DevIL.DevIL.LoadBitmap, and loads the image through Debian's DevIL library
' (libIL.so.1, package libdevil1c2).
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Namespace DevIL

    Public Class DevIL

        Private Const IL_ORIGIN_SET As Integer = &H600
        Private Const IL_ORIGIN_UPPER_LEFT As Integer = &H602
        Private Const IL_IMAGE_WIDTH As Integer = &HDE4
        Private Const IL_IMAGE_HEIGHT As Integer = &HDE5
        Private Const IL_BGRA As Integer = &H80E1
        Private Const IL_UNSIGNED_BYTE As Integer = &H1401

        Private Declare Ansi Sub ilInit Lib "libIL.so.1" ()
        Private Declare Ansi Sub ilGenImages Lib "libIL.so.1" (ByVal num As Integer, ByRef images As Integer)
        Private Declare Ansi Sub ilBindImage Lib "libIL.so.1" (ByVal image As Integer)
        Private Declare Ansi Sub ilDeleteImages Lib "libIL.so.1" (ByVal num As Integer, ByRef images As Integer)
        Private Declare Ansi Function ilEnable Lib "libIL.so.1" (ByVal mode As Integer) As Byte
        Private Declare Ansi Function ilOriginFunc Lib "libIL.so.1" (ByVal mode As Integer) As Byte
        Private Declare Ansi Function ilLoadImage Lib "libIL.so.1" (<MarshalAs(UnmanagedType.LPStr)> ByVal fileName As String) As Byte
        Private Declare Ansi Function ilGetInteger Lib "libIL.so.1" (ByVal mode As Integer) As Integer
        Private Declare Ansi Function ilCopyPixels Lib "libIL.so.1" (ByVal xOff As Integer, ByVal yOff As Integer, ByVal zOff As Integer, ByVal width As Integer, ByVal height As Integer, ByVal depth As Integer, ByVal format As Integer, ByVal type As Integer, ByVal data As IntPtr) As Integer

        Private Shared initialised As Boolean

        ''' <summary>
        ''' Loads an image file (DDS, PNG, TGA and the other formats DevIL reads) into a 32-bit
        ''' Bitmap, top row first. Windows paths with backslashes are turned into this system's form.
        ''' A file that cannot be loaded throws.
        ''' </summary>
        Public Shared Function LoadBitmap(ByVal filename As String) As Bitmap
            Dim path As String = filename.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
            If Not initialised Then
                ilInit()
                ilEnable(IL_ORIGIN_SET)
                ilOriginFunc(IL_ORIGIN_UPPER_LEFT)
                initialised = True
            End If
            Dim image As Integer
            ilGenImages(1, image)
            ilBindImage(image)
            Try
                If ilLoadImage(path) = 0 Then
                    Throw New System.IO.IOException("DevIL could not load " & filename)
                End If
                Dim width As Integer = ilGetInteger(IL_IMAGE_WIDTH)
                Dim height As Integer = ilGetInteger(IL_IMAGE_HEIGHT)
                Dim result As New Bitmap(width, height, PixelFormat.Format32bppArgb)
                Dim data As BitmapData = result.LockBits(New Rectangle(0, 0, width, height), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
                Try
                    ' BGRA bytes are the memory layout of Format32bppArgb; the stride is width * 4.
                    ilCopyPixels(0, 0, 0, width, height, 1, IL_BGRA, IL_UNSIGNED_BYTE, data.Scan0)
                Finally
                    result.UnlockBits(data)
                End Try
                Return result
            Finally
                ilDeleteImages(1, image)
            End Try
        End Function

    End Class

End Namespace
