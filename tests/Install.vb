Imports System.IO
Imports Microsoft.Win32

''' <summary>Copies of the stand-in install (stubs/game) in temporary folders.</summary>
Friend Module Install

    Friend Const RegistryKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Ion Storm\Thief - Deadly Shadows"

    ''' <summary>A new copy of stubs/game; with minimalist, the Minimalist uninstaller is added.</summary>
    Friend Function Copy(Optional ByVal minimalist As Boolean = False) As String
        Dim source As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(source, "stubs", "game"))
            source = Path.GetDirectoryName(source.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        source = Path.Combine(source, "stubs", "game")
        Dim target As String = Path.Combine(Path.GetTempPath(), "TDS-" & Path.GetRandomFileName())
        ' cp keeps the executables' run bits.
        Process.Start("cp", "-r """ & source & """ """ & target & """").WaitForExit()
        If minimalist Then System.IO.File.WriteAllText(Path.Combine(target, "Uninstall_Minimalist_Project_1-4-1.exe"), "")
        Return target
    End Function

    ''' <summary>The path of a file in an install, from a path relative to it.</summary>
    Friend Function PathOf(ByVal folder As String, ByVal relative As String) As String
        Return Path.Combine(folder, relative.Replace("\"c, Path.DirectorySeparatorChar))
    End Function

    ''' <summary>What the stand-in executables wrote to launch.log, once one has (five seconds at most).</summary>
    Friend Function LaunchLog(ByVal folder As String) As String
        Dim log As String = PathOf(folder, "launch.log")
        For waited As Integer = 1 To 100
            If System.IO.File.Exists(log) Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return System.IO.File.ReadAllText(log).Trim()
    End Function

    ''' <summary>Replaces text in a file of an install.</summary>
    Friend Sub Edit(ByVal folder As String, ByVal relative As String, ByVal oldText As String, ByVal newText As String)
        Dim name As String = PathOf(folder, relative)
        Dim text As String = System.IO.File.ReadAllText(name)
        Assert.Contains(oldText, text)
        System.IO.File.WriteAllText(name, text.Replace(oldText, newText))
    End Sub

End Module

''' <summary>
''' The main window started as the program starts it: on a new copy of the stand-in install that
''' ION_ROOT points at, with settings at their defaults, a user name saved and fading off. Dispose
''' closes it and puts the old ION_ROOT back.
''' </summary>
Friend Class Started
    Implements IDisposable

    Friend ReadOnly Folder As String
    Friend ReadOnly Window As T3GTweak
    Friend ReadOnly StartWindows As List(Of String)
    Private ReadOnly oldRoot As Object = Registry.GetValue(Install.RegistryKey, "ION_ROOT", Nothing)

    Friend Shared ReadOnly Property Settings As T3GoldTweak.My.MySettings
        Get
            Return T3GoldTweak.My.MySettings.Default
        End Get
    End Property

    Friend Sub New(Optional ByVal minimalist As Boolean = False, Optional ByVal prepare As Action(Of String) = Nothing)
        Settings.Reset()
        Settings.UserName = "Tester"
        Settings.NoFading = True
        Folder = Install.Copy(minimalist)
        If prepare IsNot Nothing Then prepare(Folder)
        Registry.SetValue(Install.RegistryKey, "ION_ROOT", Folder)
        Window = Program.Forms.T3GTweak
        StartWindows = Modal.Answer(Sub() Window.Show())
    End Sub

    Friend Sub Dispose() Implements IDisposable.Dispose
        If Not Window.IsDisposed Then Window.Close()
        Window.Dispose()
        ' The other windows read the install folder when they are made: the next test gets new ones.
        With Program.Forms
            .frmEditorTweaks = Nothing
            .frmConfigPreviewEditor = Nothing
            .frmConfigPreview = Nothing
            .frmUIDesigner = Nothing
            .frmCurrentInstallTemp = Nothing
            .frmTDSIniEdit = Nothing
            .MDISchemaEditor = Nothing
        End With
        If oldRoot Is Nothing Then
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Ion Storm\Thief - Deadly Shadows", True)
                key.DeleteValue("ION_ROOT", False)
            End Using
        Else
            Registry.SetValue(Install.RegistryKey, "ION_ROOT", oldRoot)
        End If
    End Sub

End Class
