''' <summary>
''' Runs the whole program from Main in a temporary working directory and checks what it leaves
''' behind: the playlist files its startup keeps and the settings it saves on exit. xUnit constructs
''' and disposes the class around each test, so each test gets reset settings and its own folder,
''' and the earlier working directory is restored afterwards.
''' </summary>
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' A random name under the temp path, so no two test instances share files.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly before As String = Environment.CurrentDirectory

    Public Sub New()
        Media_Player_X10.My.Settings.Reset()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = before
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' For example, Playlist(2, "Contents") gives C:\ProgramData\Media Player
    ''' X10\Playlists\Playlist2Contents.txt.
    ''' </summary>
    Private Shared Function Playlist(ByVal n As Integer, ByVal part As String) As String
        ' Under Mono on Linux the program's Windows path is one file name in the working directory
        Return "C:\ProgramData\Media Player X10\Playlists\Playlist" & n & part & ".txt"
    End Function

    <Fact>
    Public Sub StartChecksThePlaylistsThenHandsOverFromTheSplashToTheMainWindow()
        ' Playlist 1 has both files, playlists 2 and 3 have one file each and playlist 4 has none.
        ' Afterwards only playlist 1's files and name remain, and the stale fourth name is
        ' cleared.
        For Each existing In {Playlist(1, "Contents"), Playlist(1, "SafeFileNames"), Playlist(2, "Contents"), Playlist(3, "SafeFileNames")}
            File.WriteAllText(existing, "x")
        Next
        Media_Player_X10.My.Settings.Playlist4_Name = "Old Name"

        RunProgram(Sub() Assert.Equal("Media Player X10", Media_Player_X10.My.Forms.frmMain.Text))

        ' Reload reads the saved file, so these values are what the program wrote on exit.
        Media_Player_X10.My.Settings.Reload()
        Assert.Equal({"Playlist 1", "", "", ""}, {Media_Player_X10.My.Settings.Playlist1_Name, Media_Player_X10.My.Settings.Playlist2_Name, Media_Player_X10.My.Settings.Playlist3_Name, Media_Player_X10.My.Settings.Playlist4_Name})
        ' Ordinal ordering puts Contents before SafeFileNames.
        Assert.Equal({Playlist(1, "Contents"), Playlist(1, "SafeFileNames")}, Directory.GetFiles(".").Select(AddressOf Path.GetFileName).OrderBy(Function(f) f, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub WhatTheCreateDialogSetsIsSavedOnExitAndReadBack()
        RunProgram(Sub()
                       Media_Player_X10.My.Forms.frmMain.Button1.PerformClick()
                       Media_Player_X10.My.Forms.Settings.Button1.PerformClick()
                       Fill(Media_Player_X10.My.Forms.Create_a_Username_And_password, "alice", "pw12", "pw12", "AB12")
                       ClickAndAnswer(Media_Player_X10.My.Forms.Create_a_Username_And_password.Button1)
                   End Sub)

        ' The name is overwritten in memory and then reloaded, so alice can only come from the
        ' save the program made on exit.
        Media_Player_X10.My.Settings.UserName = "not saved"
        Media_Player_X10.My.Settings.Reload()
        Assert.Equal("alice", Media_Player_X10.My.Settings.UserName)
        Assert.True(Media_Player_X10.My.Settings.Created)
    End Sub

End Class
