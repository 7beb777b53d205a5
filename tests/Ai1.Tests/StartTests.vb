''' <summary>
''' Checks what the main form does as it starts. It reads Setup.txt, launchoptions.txt and
''' TSSetup.txt from the program's folder and settings.ini from the documents folder, fills the
''' folder, launch and TeamSpeak controls, and shows the top players and the banners. Form2 opens
''' only when Setup.txt is missing. Form2's Done button, used on its own, writes nothing while a
''' folder is missing or the terms are not accepted.
''' </summary>
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub StartReadsTheSetupFilesAndShowsTopPlayersAndBanners()
        Dim root As String = NewPlaces()
        ' These replace the defaults that NewPlaces wrote, so the checks below show the values
        ' were read from the files.
        File.WriteAllText(Path.Combine(Folder, "launchoptions.txt"), "closeai=Falseminimize=Truefullprocess=True")
        File.WriteAllText(Path.Combine(Folder, "TSSetup.txt"), "TSNickname=AceTSTag=[X]")
        Using main As Ai1.Form1 = Started()
            ' The top players text shows the score with thousands separators.
            Assert.StartsWith("Name: PlayerOne Score: 11,299,017", main.TextBox15.Text)
            Assert.Equal(root & "/game/", main.BC2Dir.Text)
            Assert.Equal(root & "/documents/", main.BC2Documents.Text)
            Assert.Equal(root & "/teamspeak/", main.TeamSpeakDir.Text)
            ' OSVersion comes from the last value in Setup.txt, which NewPlaces sets to False.
            Assert.False(main.OSVersion.Checked)
            Assert.True(main.minimize.Checked)
            Assert.True(main.fullprocess.Checked)
            Assert.Equal("Ace", main.TSNickname.Text)
            Assert.Equal("[X]", main.TSTag.Text)
            Assert.Equal("1024", main.width2.Text.Trim())
            Assert.Equal("High", main.preset.Text.Trim())
            Assert.Equal("16", main.Aniso.Text.Trim())
            Assert.Equal(New Size(350, 20), main.server1.Image.Size)
            Assert.Equal(New Size(350, 20), main.ts1.Image.Size)
            ' A complete Setup.txt means the setup form does not open.
            Assert.Empty(Application.OpenForms.OfType(Of Ai1.Form2)())
        End Using
    End Sub

    <Fact>
    Public Sub TextAfterTheLastValuesAndABadOrMissingFileLeaveTheRestOfTheStart()
        Dim root As String = NewPlaces()
        ' Extra text after the last value in each file must not stop the start from reading what
        ' comes before it.
        File.AppendAllText(Path.Combine(Folder, "Setup.txt"), " (64-bit off)")
        File.WriteAllText(Path.Combine(Folder, "launchoptions.txt"), "closeai=Falseminimize=Truefullprocess=True (saved)")
        Using main As Ai1.Form1 = Started()
            Assert.Empty(Application.OpenForms.OfType(Of Ai1.Form2)())
            Assert.True(main.fullprocess.Checked)
            Assert.Equal("1024", main.width2.Text.Trim())
        End Using
        ' closeai=Yes is not a Boolean and settings.ini is gone, yet minimize is still read and
        ' the banners still load.
        File.WriteAllText(Path.Combine(Folder, "launchoptions.txt"), "closeai=Yesminimize=Truefullprocess=True")
        File.Delete(Path.Combine(root, "documents", "settings.ini"))
        Using main As Ai1.Form1 = Started()
            Assert.True(main.minimize.Checked)
            Assert.Equal(New Size(350, 20), main.ts1.Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub FirstStartOpensTheSetupFormWithDefaultFolders()
        NewPlaces()
        ' Without Setup.txt, the start opens Form2.
        File.Delete(Path.Combine(Folder, "Setup.txt"))
        Using main As Ai1.Form1 = Started()
            Dim setup As Ai1.Form2 = Application.OpenForms.OfType(Of Ai1.Form2)().Single()
            ' The default folders are fixed Windows paths, and the documents one is built from the
            ' current user name.
            Assert.Equal("C:\Users\" & Environment.UserName & "\Documents\BFBC2\", setup.BC2DocumentsDir.Text)
            Assert.Equal("C:\Program Files\Electronic Arts\Battlefield Bad Company 2\", setup.BC2Dir.Text)
            Assert.Equal("C:\Program Files\TeamSpeak 3 Client\", setup.TeamSpeakDir.Text)
            ' With no settings read, the width box stays empty, but the banners still load.
            Assert.Equal("", main.width2.Text)
            Assert.NotNull(main.server1.Image)
            ' Disposed here, so the form does not stay open into the later tests' OpenForms
            ' checks.
            setup.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub DoneWritesNothingWhileAFolderIsMissingOrTheTermsAreNotAccepted()
        Dim root As String = NewPlaces()
        File.Delete(Path.Combine(Folder, "Setup.txt"))
        Using setup As New Ai1.Form2()
            setup.Show()
            setup.BC2DocumentsDir.Text = root & "/documents/"
            setup.BC2Dir.Text = root & "/nowhere/"
            setup.TeamSpeakDir.Text = root & "/teamspeak/"
            setup.accept.Checked = True
            ' Done tests the folders as the setup tab does, and the missing game folder stops it
            ' from writing.
            Assert.Equal({root & "/documents/ exists", root & "/nowhere/ does not exist"}, Answering(Sub() Raise(setup.done, "OnClick")))
            setup.BC2Dir.Text = root & "/game/"
            setup.TeamSpeakDir.Text = root & "/noteamspeak/"
            setup.NoTS.Checked = True
            setup.accept.Checked = False
            ' With NoTS the missing TeamSpeak folder is allowed, so the last message is the one
            ' about the unchecked terms.
            Assert.Equal("Must Accept Terms And Conditions", Answering(Sub() Raise(setup.done, "OnClick")).Last())
            Assert.False(File.Exists(Path.Combine(Folder, "Setup.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub HoveringABannerShowsTheLargeOneByThePointerAndLeavingHidesIt()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            Raise(main.server1, "OnMouseHover")
            Assert.Equal(New Size(160, 400), main.advanceddetails.Image.Size)
            Raise(main.server1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 20, 0))
            ' The large image sits 3 pixels right of and below the pointer, so a pointer at 10,20
            ' gives 13,23.
            Assert.Equal(New Point(13, 23), main.advanceddetails.Location)
            Assert.True(main.advanceddetails.Visible)
            Raise(main.server1, "OnMouseLeave")
            Assert.False(main.advanceddetails.Visible)
            Raise(main.ts1, "OnMouseHover")
            ' Hovering the TeamSpeak banner shows the large image again.
            Assert.True(main.advanceddetails.Visible)
        End Using
    End Sub
End Class
