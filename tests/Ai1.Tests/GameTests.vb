''' <summary>
''' Drives the main form's game and TeamSpeak controls and checks what they leave on disk:
''' settings.ini in the copied documents folder, the movie files and their backup, Setup.txt and
''' TSSetup.txt in the program's folder, and the logs that the launched programs write. Each test
''' calls NewPlaces for fresh copies and fresh setup files, then Started for a shown form whose
''' pages have loaded. Launches run outside the test, so their logs are read through LogLines, which
''' waits for them. The Program collection shares one web server fixture, and the tests run one at a
''' time.
''' </summary>
<Collection("Program")>
Public Class GameTests

    ''' <summary>
    ''' Waits up to Pump's ten seconds for the file to exist with at least count lines, then reads
    ''' it anyway, so a log that is still missing throws here and a short one fails the caller's
    ''' assert.
    ''' </summary>
    Private Shared Function LogLines(ByVal file As String, ByVal count As Integer) As String()
        Pump(Function() IO.File.Exists(file) AndAlso IO.File.ReadAllLines(file).Length >= count)
        Return IO.File.ReadAllLines(file)
    End Function

    <Fact>
    Public Sub SaveSettingsWritesSettingsIniAndTheNextStartReadsItBack()
        Dim root As String = NewPlaces()
        Using main As Ai1.Form1 = Started()
            main.width2.Text = "1280"
            main.preset.SelectedItem = "Medium"
            main.Aniso.Text = "4"
            ' Answering returns the texts of the message boxes the click shows, so exactly one
            ' confirmation is expected.
            Assert.Equal({"BC2 Settings Saved"}, Answering(Sub() Raise(main.savesettings, "OnClick")))
        End Using
        ' The form is disposed before this read, so the check is on what reached disk, and the
        ' second start can only get these values back from that file.
        Assert.Contains("Water=Medium", File.ReadAllLines(Path.Combine(root, "documents", "settings.ini")))
        Using main As Ai1.Form1 = Started()
            ' Textures and water come back as Medium and bloom as Off even though only the preset
            ' was set, because choosing Medium filled them before the save.
            Assert.Equal({"1280", "Medium", "Medium", "Medium", "Off", "4"}, {main.width2.Text.Trim(), main.preset.Text.Trim(), main.textures.Text.Trim(), main.water.Text.Trim(), main.bloom.Text.Trim(), main.Aniso.Text.Trim()})
        End Using
    End Sub

    <Fact>
    Public Sub SkipIntrosMovesTheMoviesToBackupStaysOnAtTheNextStartAndClearingItPutsThemBack()
        Dim root As String = NewPlaces()
        Dim movies As String = Path.Combine(root, "game", "Output", "win32", "movies")
        ' Non-empty text marks the game's own movie, so its copy in backup can be told apart from
        ' the empty file left in its place.
        File.WriteAllText(Path.Combine(movies, "dolbydigital.res"), "game's own")
        Using main As Ai1.Form1 = Started()
            main.skipintros.Checked = True
            ' Checking the box is enough, because the move happens in its change handler: the
            ' original goes to backup and an empty file stays in the movies folder.
            Assert.Equal("game's own", File.ReadAllText(Path.Combine(movies, "backup", "dolbydigital.res")))
            Assert.True(File.Exists(Path.Combine(movies, "backup", "ea_logo_hd.res")))
            Assert.Equal("", File.ReadAllText(Path.Combine(movies, "dolbydigital.res")))
            ' ea_logo_hd.res leaves the program's intro folder and shows up in backup.
            Assert.False(File.Exists(Path.Combine(Folder, "intro", "ea_logo_hd.res")))
            ' Setup.txt holds key=value pairs with no separators, so SkipIntro's value runs
            ' straight into the next key.
            Assert.Contains("SkipIntro=TrueTeamSpeakDir=", File.ReadAllText(Path.Combine(Folder, "Setup.txt")))
        End Using
        Using main As Ai1.Form1 = Started()
            Assert.True(main.skipintros.Checked)
            ' No Form2 means the rewritten Setup.txt still reads as complete, and 1024 shows that
            ' the start went on to read settings.ini.
            Assert.Empty(Application.OpenForms.OfType(Of Ai1.Form2)())
            Assert.Equal("1024", main.width2.Text.Trim())
            Assert.Equal("game's own", File.ReadAllText(Path.Combine(movies, "backup", "dolbydigital.res")))
            ' Unchecking reverses all of it: the original movie comes back, the backup folder is
            ' removed and the intro file returns.
            main.skipintros.Checked = False
            Assert.Equal("game's own", File.ReadAllText(Path.Combine(movies, "dolbydigital.res")))
            Assert.False(Directory.Exists(Path.Combine(movies, "backup")))
            Assert.True(File.Exists(Path.Combine(Folder, "intro", "ea_logo_hd.res")))
            Assert.Contains("SkipIntro=FalseTeamSpeakDir=", File.ReadAllText(Path.Combine(Folder, "Setup.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub PlayStartsTheUpdaterWithFullProcessOrMinimizedToTheTray()
        Dim root As String = NewPlaces()
        Dim log As String = Path.Combine(root, "game", "BFBC2Updater.log")
        ' With the log deleted, LogLines counts only the lines from this test's launches.
        File.Delete(log)
        Using main As Ai1.Form1 = Started()
            main.fullprocess.Checked = True
            Raise(main.PlayBC2, "OnClick")
            ' The updater is started with +fullproc only while the full process box is checked.
            Assert.Equal({"started +fullproc"}, LogLines(log, 1))
            main.fullprocess.Checked = False
            main.minimize.Checked = True
            Raise(main.PlayBC2, "OnClick")
            ' With minimize set, Play hides the form and shows the tray icon.
            Assert.False(main.Visible)
            Assert.True(main.systemtray.Visible)
            ' Without full process the argument is empty, so the line ends in a space after
            ' started.
            Assert.Equal("started ", LogLines(log, 2)(1))
            ' A left double click on the tray icon shows the form again and hides the icon.
            Raise(main.systemtray, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
            Assert.True(main.Visible)
            Assert.False(main.systemtray.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TeamSpeakSavesTestsAndJoinsWithTheClientForTheSystem()
        Dim root As String = NewPlaces()
        Dim log As String = Path.Combine(root, "teamspeak", "ts3client.log")
        File.Delete(log)
        Using main As Ai1.Form1 = Started()
            main.TSNickname.Text = "Ace One"
            main.TSTag.Text = "[X]"
            Assert.Equal({"TS Settings Saved"}, Answering(Sub() Raise(main.TSSave, "OnClick")))
            ' TSSetup.txt uses the same run-together key=value format as Setup.txt.
            Assert.Equal("TSNickname=Ace OneTSTag=[X]", File.ReadAllText(Path.Combine(Folder, "TSSetup.txt")))
            Assert.Equal({root & "/teamspeak/ exists"}, Answering(Sub() Raise(main.testdir2, "OnClick")))
            main.OSVersion.Checked = True
            Raise(main.ts1join, "OnClick")
            ' Waiting for the first line before the second launch keeps the two lines in launch
            ' order.
            LogLines(log, 1)
            main.OSVersion.Checked = False
            Raise(main.ts1join, "OnClick")
            ' OSVersion picks the win64 client, otherwise win32; the nickname is the tag followed
            ' by the name, percent-encoded, so [X] becomes %5BX%5D and the space becomes %20.
            Assert.Equal({"ts3client_win64.exe ts3server://203.0.113.10/?port=9103&nickname=%5BX%5DAce%20One",
                          "ts3client_win32.exe ts3server://203.0.113.10/?port=9103&nickname=%5BX%5DAce%20One"}, LogLines(log, 2))
            main.TeamSpeakDir.Text = ""
            ' An empty TeamSpeak folder stops the join with a prompt, and nothing is launched.
            Assert.Equal({"Please enter the location of your Teamspeak."}, Answering(Sub() Raise(main.ts1join, "OnClick")))
        End Using
    End Sub

    <Fact>
    Public Sub AFolderChosenWithBrowseGetsTheTrailingSeparatorThatJoinNeeds()
        Dim root As String = NewPlaces()
        Dim log As String = Path.Combine(root, "teamspeak", "ts3client.log")
        File.Delete(log)
        Using main As Ai1.Form1 = Started()
            main.TeamSpeakDir.Text = ""
            ' SelectedPath is built with Path.Combine and has no trailing separator, which the
            ' join path needs.
            main.FolderBrowse.SelectedPath = Path.Combine(root, "teamspeak")
            ' The folder dialog is modal and blocks Raise. Its message loop still runs this timer,
            ' which sets OK on every visible modal form and so closes the dialog.
            Dim timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(open) open.Modal AndAlso open.Visible).ToList()
                        dialog.DialogResult = DialogResult.OK
                    Next
                End Sub
            timer.Start()
            Raise(main.tsbrowser, "OnClick")
            ' Disposing the timer stops it, so it cannot close dialogs opened later in the test.
            timer.Dispose()
            Raise(main.ts1join, "OnClick")
            ' The empty nickname comes from the TSSetup.txt that NewPlaces writes, and win32 from
            ' its OSVersion=False; the client starting at all shows that the browsed folder was
            ' usable.
            Assert.Equal({"ts3client_win32.exe ts3server://203.0.113.10/?port=9103&nickname="}, LogLines(log, 1))
        End Using
    End Sub
End Class
