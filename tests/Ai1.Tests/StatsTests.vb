''' <summary>
''' Checks the stats tab. GetStats picks a platform, enters a name, clicks getstats and waits for
''' the web box to fill, after which each text box holds one value from the player's page. Button6
''' puts the total score in statsscore, and an empty or unknown name gives a prompt or a not-found
''' line.
''' </summary>
<Collection("Program")>
Public Class StatsTests

    ''' <summary>
    ''' Clearing web first makes it turning non-empty the sign that this request's page has arrived;
    ''' if nothing arrives, Pump gives up after ten seconds.
    ''' </summary>
    Private Shared Sub GetStats(ByVal main As Ai1.Form1, ByVal platform As RadioButton, ByVal name As String)
        platform.Checked = True
        main.statsusernamesearch.Text = name
        main.web.Text = ""
        Raise(main.getstats, "OnClick")
        Pump(Function() main.web.Text <> "")
    End Sub

    <Fact>
    Public Sub GetStatsFillsEveryFieldForThePlayerOnThePlatformAndButton6GivesTheTotalScore()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            GetStats(main, main.pc, "PlayerOne")
            Assert.Equal("User Name: PlayerOne", main.statsusername.Text)
            ' Scores show as plain digits here, unlike the formatted top players text.
            Assert.Equal({"11299017", "53214", "30111", "1.77", "512h", "1204400", "880210", "402300", "1930040", "1412", "367", "864", "2210", "61s", "2h", "4h"},
                         {main.TextBox1.Text, main.TextBox2.Text, main.TextBox3.Text, main.TextBox4.Text, main.TextBox5.Text, main.TextBox6.Text, main.TextBox7.Text,
                          main.TextBox8.Text, main.TextBox14.Text, main.TextBox12.Text, main.TextBox13.Text, main.TextBox11.Text, main.TextBox9.Text,
                          main.TextBox10.Text, main.laststats.Text, main.nextstats.Text})
            Raise(main.Button6, "OnClick")
            Assert.Equal("Total Score 11299017", main.statsscore.Text)
            GetStats(main, main.ps3, "MedicMike")
            ' A second search on another platform replaces the earlier values.
            Assert.Equal({"2203001", "0.86", "3h"}, {main.TextBox1.Text, main.TextBox4.Text, main.nextstats.Text})
        End Using
    End Sub

    <Fact>
    Public Sub APageWithASpaceAfterEachLabelAndTheTeamScoreFirstFillsTheFieldsAndTheTotalScore()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            GetStats(main, main.pc, "RifleRita")
            ' This page puts a space after each label and the team score first, yet each box still
            ' gets the player's own value.
            Assert.Equal({"3120400", "15020", "812000", "402000", "2h"}, {main.TextBox1.Text, main.TextBox2.Text, main.TextBox6.Text, main.TextBox7.Text, main.nextstats.Text})
            Raise(main.Button6, "OnClick")
            Assert.Equal("Total Score 3120400", main.statsscore.Text)
            Dim page As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            ' A tab after Kills: and CRLF line ends check that the value is found after any
            ' whitespace.
            File.WriteAllText(page, "Score: 11299017" & vbCrLf & "Kills:" & vbTab & "53214" & vbCrLf & "Deaths: 30111" & vbCrLf)
            main.web.Text = ""
            ' Navigating WebBrowser1 without getstats still fills the boxes, so the page is parsed
            ' whenever WebBrowser1 loads one.
            main.WebBrowser1.Navigate(page)
            Pump(Function() main.web.Text <> "")
            Assert.Equal({"11299017", "53214", "30111"}, {main.TextBox1.Text, main.TextBox2.Text, main.TextBox3.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyNameAsksForOneAndAnUnknownPlayerIsNotFound()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            ' An empty name gives a prompt.
            Assert.Equal({"Please Enter A User Name"}, Answering(Sub() GetStats(main, main.xbox360, "")))
            GetStats(main, main.xbox360, "PlayerOne")
            ' PlayerOne searched on xbox360 gives the not-found text in statsusername.
            Assert.Equal("User Name: Sorry We Could Not Find Your Stats", main.statsusername.Text)
        End Using
    End Sub
End Class
