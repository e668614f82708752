Imports System.IO

Public Class IniFileTests

    ''' <summary>
    ''' Each call writes the text to test.ini in a new random temp folder, so tests never share a
    ''' file.
    ''' </summary>
    Private Shared Function NewIni(ByVal text As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "test.ini"), text)
        ' The program builds Windows paths with backslashes.
        Return folder & "\test.ini"
    End Function

    <Fact>
    Public Sub MissingKeyGivesNothingOrTheDefault()
        Dim ini As New clsIniFile(NewIni("[Flesh]" & vbCrLf & "MouseLagThreshold=0.75" & vbCrLf))
        Assert.Equal("0.75", ini.GetString("Flesh", "MouseLagThreshold", ""))
        ' A missing key with an empty default gives Nothing, not an empty string.
        Assert.Null(ini.GetString("Flesh", "Missing", ""))
        Assert.Equal("1.00", ini.GetString("Flesh", "Missing", "1.00"))
        Assert.Equal("1.00", ini.GetString("NoSuchSection", "MouseLagThreshold", "1.00"))
        ' Appending ".missing" names a file that does not exist, and reading it gives the default.
        Assert.Equal("1.00", New clsIniFile(NewIni("") & ".missing").GetString("Flesh", "MouseLagThreshold", "1.00"))
    End Sub

    <Fact>
    Public Sub WriteStringAddsReplacesAndReadsBackInAnyLetterCase()
        ' A comment line, spaces around "=" and a quoted value, to show what reading tolerates and
        ' what writing keeps.
        Dim file As String = NewIni("; comment" & vbCrLf & "[UI]" & vbCrLf & "Active = ""VISIBLE""" & vbCrLf & "Scale_X=1" & vbCrLf & vbCrLf & "[Other]" & vbCrLf & "Keep=this" & vbCrLf)
        Dim ini As New clsIniFile(file)
        Assert.Equal("VISIBLE", ini.GetString("ui", "ACTIVE", ""))

        ini.WriteString("UI", "Active", "NOT")
        ini.WriteString("UI", "Scale_Y", "0")
        ini.WriteString("Added", "Key", "value")

        ' A replaced key is written back without spaces or quotes, a new key goes after its
        ' section's last key and before the blank line, and a new section goes at the end.
        Assert.Equal("; comment" & vbCrLf & "[UI]" & vbCrLf & "Active=NOT" & vbCrLf & "Scale_X=1" & vbCrLf & "Scale_Y=0" & vbCrLf & vbCrLf & "[Other]" & vbCrLf & "Keep=this" & vbCrLf & "[Added]" & vbCrLf & "Key=value" & vbCrLf,
                     System.IO.File.ReadAllText(file.Replace("\", "/")))
        Assert.Equal("NOT", ini.GetString("ui", "active", ""))
        Assert.Equal("value", ini.GetString("ADDED", "key", ""))
    End Sub

End Class
