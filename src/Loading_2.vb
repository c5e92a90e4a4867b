Imports System.IO

Public Class Loading_2

    ''' <summary>
    ''' Runs only after ProgressBar1 reaches 100. ProgressBar2 is hidden, so this phase is a silent
    ''' delay of 50 ticks of 2 at a 5 ms interval.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ProgressBar2.Increment(2) 'Increases the progressbar by 2 with each tick
        If ProgressBar2.Value = 100 Then 'Checks if the progressbar's value is 100
            ' Nothing waits for BackgroundWorker1, so the main form can open before the playlist
            ' check and the settings save have finished.
            frmMain.Show() 'shows the main form
            Me.Close() 'closes this form
        End If
    End Sub

    ''' <summary>
    ''' At 2 per tick and 50 ms per tick, the bar fills in 50 ticks, about 2.5 seconds. Timer1 is
    ''' never stopped. Increment stops at Maximum, so every later tick calls Timer2.Start again on a
    ''' timer that is already running, which has no effect.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(2) 'Increase the progressbar by 2 with each tick
        If ProgressBar1.Value = 100 Then 'Checks if the progressbar's value is 100
            Timer2.Start() 'Starts the 2nd timer
        End If
    End Sub

    ''' <summary>
    ''' Timer1 and the worker start together and run independently of each other.
    ''' </summary>
    Private Sub Loading_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start() 'Starts the 1st timer
        BackgroundWorker1.RunWorkerAsync() 'Start the backgroundworker
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.author-site.example") 'Launches website
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.vendor-site.example") 'Launches website
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only touches the playlist files and the settings in memory.
    ''' Playlist 1 also saves directly, but the other playlists rely on the save in
    ''' RunWorkerCompleted. Each playlist gets two passes: the first clears its name when either of
    ''' its two files is missing, and the second names it when both files exist. So each slot ends
    ''' up either empty or "Playlist N".
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist1Contents.txt") = False Or File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist1SafeFileNames.txt") = False Then 'Checks if the playlist's files exist in correct folder
            My.Settings.Playlist1_Name = "" 'Sets the application settings for the Playlist's name to empty
            My.Settings.Save() 'Saves the application settings
            ' File.Delete passes over a file that is absent, so the other file of the pair is deleted
            ' whichever of the two is missing. Any other exception is ignored.
            Try
                File.Delete("C:\ProgramData\Media Player X10\Playlists\Playlist1SafeFileNames.txt") 'Delete this file
                File.Delete("C:\ProgramData\Media Player X10\Playlists\Playlist1Contents.txt") 'Delete this file
                My.Settings.Playlist1_Name = "" 'Sets the application settings for the Playlist's name to empty
                My.Settings.Save() 'Saves the application settings
            Catch ex As Exception
                'If an error is encountered then ignore it
            End Try
        End If
        If File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist2Contents.txt") = False Or File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist2SafeFileNames.txt") = False Then 'Checks if the playlist's files exist in correct folder
            My.Settings.Playlist2_Name = "" 'Sets the application settings for the Playlist's name to empty
            Try
                File.Delete("C:\ProgramData\Media Player X10\Playlists\Playlist2SafeFileNames.txt") 'Delete this file
                File.Delete("C:\ProgramData\Media Player X10\Playlists\Playlist2Contents.txt") 'Delete this file
            Catch ex As Exception
                'If an error is encountered then ignore it
            End Try
        End If
        If File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist3Contents.txt") = False Or File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist3SafeFileNames.txt") = False Then 'Checks if the playlist's files exist in correct folder
            My.Settings.Playlist3_Name = "" 'Sets the application settings for the Playlist's name to empty
            Try
                File.Delete("C:\ProgramData\Media Player X10\Playlists\Playlist3SafeFileNames.txt") 'Delete this file
                File.Delete("C:\ProgramData\Media Player X10\Playlists\Playlist3Contents.txt") 'Delete this file
            Catch ex As Exception
                'If an error is encountered then ignore it
            End Try
        End If
        If File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist4Contents.txt") = False Or File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist4SafeFileNames.txt") = False Then 'Checks if the playlist's files exist in correct folder
            My.Settings.Playlist4_Name = "" 'Sets the application settings for the Playlist's name to empty
            Try
                File.Delete("C:\ProgramData\Media Player X10\Playlists\Playlist4SafeFileNames.txt") 'Delete this file
                File.Delete("C:\ProgramData\Media Player X10\Playlists\Playlist4Contents.txt") 'Delete this file
            Catch ex As Exception
                'If an error is encountered then ignore it
            End Try
        End If
        ' This pass must come after the reset pass. It replaces any name saved earlier with the
        ' fixed "Playlist N" text.
        If File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist1Contents.txt") = True And File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist1SafeFileNames.txt") = True Then 'Checks if the playlist file already exists in correct folders
            My.Settings.Playlist1_Name = "Playlist 1" 'Sets the playlists app settings to Playlist 1's name so it doesn't ask you to name a new playlist
        End If
        If File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist2Contents.txt") = True And File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist2SafeFileNames.txt") = True Then 'Checks if the playlist file already exists in correct folders
            My.Settings.Playlist2_Name = "Playlist 2" 'Sets the playlists app settings to Playlist 2's name so it doesn't ask you to name a new playlist
        End If
        If File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist3Contents.txt") = True And File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist3SafeFileNames.txt") = True Then 'Checks if the playlist file already exists in correct folders
            My.Settings.Playlist3_Name = "Playlist 3" 'Sets the playlists app settings to Playlist 3's name so it doesn't ask you to name a new playlist
        End If
        If File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist4Contents.txt") = True And File.Exists("C:\ProgramData\Media Player X10\Playlists\Playlist4SafeFileNames.txt") = True Then 'Checks if the playlist file already exists in correct folders
            My.Settings.Playlist4_Name = "Playlist 4" 'Sets the playlists app settings to Playlist 4's name so it doesn't ask you to name a new playlist
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork returns. If DoWork throws, this still runs and saves
    ''' whatever names were set before the exception.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        My.Settings.Save() 'Saves application settings after all the process's are completed in the background
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.author-site.example") 'Launches website
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.software.informer.com") 'Launches website
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.facebook.com/vendorpage") 'Launches website
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.youtube.com/user/vendorpage") 'Launches website
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.twitter.com/vendorpage") 'Launches website
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.vendor-site.example") 'Launches website
    End Sub

End Class
