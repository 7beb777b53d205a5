''' <summary>
''' Checks the main form's settings controls: the preset filling the detail boxes, the launch
''' options panel and the file it saves, the setup tab's folder test and save, and the exit and
''' advanced stats prompts.
''' </summary>
<Collection("Program")>
Public Class SettingsTests

    <Fact>
    Public Sub PresetsFillTheDetailBoxesAndOthersLeaveThem()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            ' Each preset sets the detail boxes at once through its change handler; for example,
            ' Low turns bloom and HBAO off.
            main.preset.SelectedItem = "Low"
            Assert.Equal({"Low", "Low", "Off", "Off"}, {main.effects.Text, main.textures.Text, main.bloom.Text, main.hbao.Text})
            main.preset.SelectedItem = "Medium"
            Assert.Equal({"Medium", "Medium", "Off"}, {main.shadow.Text, main.water.Text, main.bloom.Text})
            main.preset.SelectedItem = "High"
            Assert.Equal({"High", "On", "On"}, {main.detail.Text, main.bloom.Text, main.hbao.Text})
            ' Custom changes nothing, so the boxes keep the values that High set.
            main.preset.SelectedItem = "Custom"
            Assert.Equal("High", main.detail.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaunchOptionsShowSaveAndCloseAndMinimizeExcludeEachOther()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            Raise(main.lauchoptionsbutton, "OnClick")
            Assert.True(main.launchoptions.Visible)
            main.closeai.Checked = True
            ' Checking minimize clears closeai, so the two are never on together.
            main.minimize.Checked = True
            Assert.False(main.closeai.Checked)
            main.fullprocess.Checked = True
            Raise(main.launchoptionsok, "OnClick")
            Assert.False(main.launchoptions.Visible)
            ' OK hides the panel and writes the three flags as run-together key=value pairs.
            Assert.Equal("closeai=Falseminimize=Truefullprocess=True", File.ReadAllText(Path.Combine(Folder, "launchoptions.txt")))
            main.closeai.Checked = True
            ' The exclusion also works the other way: checking closeai clears minimize.
            Assert.False(main.minimize.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub SetupTabTestsTheFoldersAndSavesSetup()
        Dim root As String = NewPlaces()
        Using main As Ai1.Form1 = Started()
            ' A folder that does not exist checks that the test reports it and goes on.
            main.BC2DirInfo.Text = root & "/nowhere/"
            ' testdir reports the documents folder first and the game folder second, one message
            ' box each.
            Assert.Equal({root & "/documents/ exists", root & "/nowhere/ does not exist"}, Answering(Sub() Raise(main.testdir, "OnClick")))
            main.OSVersion.Checked = True
            Assert.Equal({"BC2 Settings Saved"}, Answering(Sub() Raise(main.Save, "OnClick")))
            ' Save writes what the boxes hold, here the missing folder, together with the checked
            ' OSVersion.
            Assert.Equal("BC2Dir=" & root & "/nowhere/BC2Documents=" & root & "/documents/SkipIntro=FalseTeamSpeakDir=" & root & "/teamspeak/OSVersion=True",
                         File.ReadAllText(Path.Combine(Folder, "Setup.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndAdvancedStatsIsComingSoon()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            ' Answering No to the exit question leaves the form open.
            Assert.Equal({"Have you saved settings before closing program?"}, Answering(Sub() Raise(main.exitbc2, "OnClick"), DialogResult.No))
            Assert.True(main.Visible)
            Assert.Equal({"Coming Soon"}, Answering(Sub() Raise(main.Advancedstats, "OnClick")))
        End Using
    End Sub
End Class
