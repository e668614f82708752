''' <summary>
''' Wraps the Windows ANSI profile API to read and write keys in one INI file whose path is fixed at
''' construction. Every write is followed by a flush, so the change reaches the disk before
''' WriteString returns.
''' </summary>
Public Class clsIniFile
    Private strFilename As String

    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" Alias "GetPrivateProfileStringA" ( _
    ByVal lpApplicationName As String, _
    ByVal lpKeyName As String, _
    ByVal lpDefault As String, _
    ByVal lpReturnedString As System.Text.StringBuilder, _
    ByVal nSize As Integer, _
    ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" ( _
    ByVal lpApplicationName As String, _
    ByVal lpKeyName As String, _
    ByVal lpString As String, _
    ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Binds the same export again with Integer parameters so zeros can be passed as null pointers.
    ''' A call with a null section, key and value flushes the API's cached copy of the named file.
    ''' </summary>
    Private Declare Function FlushPrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" ( _
    ByVal lpApplicationName As Integer, _
    ByVal lpKeyName As Integer, _
    ByVal lpString As Integer, _
    ByVal lpFileName As String) As Integer


    Public Sub New(ByVal Filename As String)
        strFilename = Filename
    End Sub

    Public Function GetKey(ByVal Section As String, ByVal Key As String, ByVal [Default] As String) As String
        Dim i As Integer
        Dim strTemp As New System.Text.StringBuilder(256)
        ' The return value counts the characters copied, not counting the terminator. When the key
        ' is absent, Default is copied instead. Values longer than 255 characters come back cut
        ' short.
        i = GetPrivateProfileString(Section, Key, [Default], strTemp, strTemp.Capacity, strFilename)
        ' When no characters are copied, the assignment is skipped and the function returns
        ' Nothing, not an empty string.
        If i > 0 Then
            GetKey = Microsoft.VisualBasic.Left(strTemp.ToString, i)
            End If
    End Function

    Public Function GetString(ByVal Section As String, ByVal Key As String, ByVal [Default] As String) As String
        Dim i As Integer
        Dim strTemp As New System.Text.StringBuilder(256)
        ' This call is the same as the one in GetKey, so both methods return identical results for
        ' identical arguments.
        i = GetPrivateProfileString(Section, Key, [Default], strTemp, strTemp.Capacity, strFilename)
        If i > 0 Then
            GetString = Microsoft.VisualBasic.Left(strTemp.ToString, i)
            End If
    End Function

    Public Sub WriteString(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        WritePrivateProfileString(Section, Key, Value, strFilename)
        Flush()
    End Sub

    Private Sub Flush()
        FlushPrivateProfileString(0, 0, 0, strFilename)
    End Sub

End Class
