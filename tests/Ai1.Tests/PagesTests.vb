''' <summary>
''' Checks the pages the main form loads at start: the update notice that only an address in
''' update3.html raises, the game and patcher versions, the help page, and the chat that loads after
''' I Accept.
''' </summary>
<Collection("Program")>
Public Class PagesTests

    <Fact>
    Public Sub UpdatePageNoneSaysNothingAndAnAddressAsks()
        NewPlaces()
        Dim updateFile As String = Path.Combine(Out, "web", "update3.html")
        ' With the update file as shipped, the start shows no message box at all.
        Assert.Empty(Answering(Sub() Started().Dispose()))
        Try
            File.WriteAllText(updateFile, "http://launcher.example/Ai1-1.4.zip ")
            ' No declines the download, so the start carries on and the form can be disposed.
            Dim asked As List(Of String) = Answering(Sub() Started().Dispose(), DialogResult.No)
            Assert.Equal({"Their Is A New Update Available Do You Want To Download It Now?"}, asked)
        Finally
            ' Finally puts the shared update file back even when an assert fails, so later starts
            ' are not asked.
            File.WriteAllText(updateFile, "none ")
        End Try
    End Sub

    <Fact>
    Public Sub GameAndPatcherVersionComeFromInstallationDataEvenWithAShortSettingsFile()
        Dim root As String = NewPlaces()
        ' A one-line settings.ini checks that the versions do not depend on the settings file's
        ' length.
        File.WriteAllText(Path.Combine(root, "documents", "settings.ini"), "Fov=55" & vbLf)
        Using main As Ai1.Form1 = Started()
            Assert.Equal("Game Version: 795745", main.gameversion.Text)
            Assert.Equal("Patcher Version: 2.0.0.12", main.patchversion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpTabShowsTheGamesHelpPageAndIAcceptLoadsTheChat()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            Assert.StartsWith("Technical Support Technical Support Help for the game", main.help.Document.Body.InnerText.Trim())
            Raise(main.accept, "OnClick")
            ' The chat loads only after the click, so Started's wait does not cover it.
            Pump(Function() main.livechat.ReadyState = WebBrowserReadyState.Complete)
            Assert.Contains("The chat room opens here.", main.livechat.Document.Body.InnerText)
        End Using
    End Sub
End Class
