' Handles the launcher form's events: it reads version and update text from two embedded web
' pages, writes the game's settings.ini from the graphics and sound controls, swaps two intro
' movie files in and out of the game folder, launches the game's updater and a voice client, and
' opens external pages. The folder pickers fill BC2DirInfo, BC2DocumentsDir and TeamSpeakDir with
' a trailing separator. Other file paths are built by appending names straight onto BC2Dir,
' BC2Documents and TeamSpeakDir. Several handlers rewrite Setup.txt, TSSetup.txt and
' launchoptions.txt in the application folder whole, from the current controls. The minimize
' launch option pairs with the tray icon: launching hides the form, and double-clicking the icon
' restores it.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub gameinfo_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles gameinfo.DocumentCompleted
        ' InnerText is the body's rendered text, so the tag names searched for below are matched
        ' as they appear in that text, not in the markup.
        Dim ReadPage As String = gameinfo.Document.Body.InnerText

        Dim start As Object
        Dim i As Object
        Dim searchText As Object
        Dim grabbedtext As Object
        ' The page text is copied into gameinfo2, and both searches below read it back from there.
        gameinfo2.Text = ReadPage

        searchText = "<CurrentVersion>"
        ' InStr returns 0 when the tag is absent, which counts as False, so gameversion keeps its
        ' old text.
        If InStr(gameinfo2.Text, searchText, CompareMethod.Text) Then
            ' start is the first character after the tag. A tag found at position 1 with Len 16
            ' gives start = 17. The scan below stops at the next "<", so grabbedtext is the text
            ' between this tag and whatever tag follows it.
            start = InStr(gameinfo2.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(gameinfo2.Text)
                If Mid(gameinfo2.Text, i, 1) = "<" Then Exit Do
                i = i + 1
            Loop
            ' The length taken is i - start. With the tag at 1, start is 17; a following "<" at 20
            ' makes Mid take 3 characters, such as "1.2".
            grabbedtext = Mid(gameinfo2.Text, start, i - start)
            gameversion.Text = "Game Version: " & grabbedtext
        End If
        searchText = "<PatcherVersion>"
        ' This is the same scan as above, for the second tag. The two blocks are independent, so
        ' either label can update without the other.
        If InStr(gameinfo2.Text, searchText, CompareMethod.Text) Then
            start = InStr(gameinfo2.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(gameinfo2.Text)
                If Mid(gameinfo2.Text, i, 1) = "<" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(gameinfo2.Text, start, i - start)
            patchversion.Text = "Patcher Version: " & grabbedtext
        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim DonateWebsite As String = "https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID"
        ' Process.Start with a web address opens it in the system's default handler; the other
        ' link handlers below work the same way.
        System.Diagnostics.Process.Start(DonateWebsite)
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Dim Website As String = "https://twitter.com/ExampleGameTool"
        System.Diagnostics.Process.Start(Website)
    End Sub

    Private Sub clearsig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearsig.Click
        ' At most one of these three checks can match, and any other selectsig text clears
        ' nothing.
        If selectsig.Text = "Sig1" Then
            sig1.Image = Nothing
        End If
        If selectsig.Text = "Sig2" Then
            sig2.Image = Nothing
        End If
        If selectsig.Text = "Sig3" Then
            sig3.Image = Nothing
        End If

    End Sub

    Private Sub savesettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savesettings.Click
        ' BC2Documents must already end with a separator, or the file name is glued onto the
        ' folder name instead of landing inside it.
        Dim settingsfile As String = BC2Documents.Text & "settings.ini"
        ' The confirmation box appears only on this branch, when a settings file already existed;
        ' CreateText below overwrites the file either way.
        If File.Exists(settingsfile) Then
            ' Delete the file.
            File.Delete(settingsfile)
            MsgBox("BC2 Settings Saved")
        End If
        ' The section and key order written here is the file's whole layout: [WindowSettings],
        ' then [Sound], then [Graphics]. Each value is the control's text exactly as shown.
        Dim sw As StreamWriter = File.CreateText(settingsfile)
        sw.WriteLine("[WindowSettings]")
        sw.WriteLine("Width=" + width2.Text)
        sw.WriteLine("Height=" + Height2.Text)
        sw.WriteLine("Fullscreen=" + fullscreen.Text)
        sw.WriteLine("RefreshRate=" + refreshrate.Text)
        sw.WriteLine("VSync=" + vsync.Text)
        sw.WriteLine("[Sound]")
        sw.WriteLine("Quality=" + sound.Text)
        sw.WriteLine("VoipEnable=" + voip.Text)
        sw.WriteLine("SpeakerCount=" + speaker.Text)
        sw.WriteLine("[Graphics]")
        sw.WriteLine("Effects=" + effects.Text)
        sw.WriteLine("Soldiers=" + solider.Text)
        sw.WriteLine("Vehicles=" + vehicles.Text)
        sw.WriteLine("Overgrowth=" + overgrowth.Text)
        sw.WriteLine("Undergrowth=" + undergrowth.Text)
        sw.WriteLine("StaticObjects=" + staticobjects.Text)
        sw.WriteLine("Terrain=" + terrian.Text)
        sw.WriteLine("Shadows=" + shadow.Text)
        sw.WriteLine("Bloom=" + bloom.Text)
        sw.WriteLine("HSAO=" + hbao.Text)
        sw.WriteLine("MSAA=" + width2.Text)
        sw.WriteLine("Water=" + water.Text)
        ' preset_SelectedIndexChanged has already copied the chosen level into most of the
        ' individual controls written above.
        sw.WriteLine("MainQuality=" + preset.Text)
        sw.WriteLine("Texture=" + textures.Text)
        sw.WriteLine("DxVersion=" + directx.Text)
        sw.WriteLine("Aniso=" + Aniso.Text)
        sw.WriteLine("Detail=" + detail.Text)
        sw.WriteLine("RenderAheadLimit=" + renderahead.Text)
        sw.WriteLine("Fov=" + fieldview.Text)
        ' Close flushes the writer's buffer; without it the last lines may never reach the file.
        sw.Close()

    End Sub


    Private Sub exitbc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbc2.Click
        Dim msg As Integer
        ' Yes ends the whole process at once through End, and No returns with the form left open.
        msg = MsgBox("Have you saved settings before closing program?", vbYesNo, "Ai1")
        If msg = vbYes Then
            End
        Else
            Exit Sub
        End If
    End Sub

    Private Sub skipintros_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles skipintros.CheckedChanged
        ' When the movies are already in backup, as when the form loads with skip intros on, nothing
        ' is moved again.
        If skipintros.Checked = True AndAlso Not IO.Directory.Exists(BC2Dir.Text & "Output\win32\movies\backup\") Then
            Dim dolbyfile As New IO.FileInfo(BC2Dir.Text & "Output\win32\movies\dolbydigital.res")
            Dim EALogofile As New IO.FileInfo(BC2Dir.Text & "Output\win32\movies\ea_logo_hd.res")
            ' CreateDirectory makes the backup folder before anything is moved into it.
            System.IO.Directory.CreateDirectory(BC2Dir.Text & "Output\win32\movies\backup\")

            'Backing up res files
            dolbyfile.MoveTo(BC2Dir.Text & "Output\win32\movies\backup\dolbydigital.res")
            EALogofile.MoveTo(BC2Dir.Text & "Output\win32\movies\backup\ea_logo_hd.res")

            Dim DolbyAI1 As New IO.FileInfo(Application.StartupPath & "\intro\dolbydigital.res")
            Dim EALogoAI1 As New IO.FileInfo(Application.StartupPath & "\intro\ea_logo_hd.res")

            'Moving version from Application.StartupPath to game dir
            DolbyAI1.MoveTo(BC2Dir.Text & "Output\win32\movies\dolbydigital.res")
            EALogoAI1.MoveTo(BC2Dir.Text & "Output\win32\movies\ea_logo_hd.res")


            ' Setup.txt is rewritten whole with the current path fields, so it records the new
            ' skip-intro state alongside them.
            Dim sw As StreamWriter = File.CreateText(Application.StartupPath + "\Setup.txt")
            sw.Write("BC2Dir=" + BC2DirInfo.Text)
            sw.Write("BC2Documents=" + BC2DocumentsDir.Text)
            ' SkipIntro is written as the literal "True" here and "False" in the unchecked branch.
            sw.Write("SkipIntro=" + "True")
            sw.Write("TeamSpeakDir=" + TeamSpeakDir.Text)
            ' The & operator turns the Boolean into the text "True" or "False".
            sw.Write("OSVersion=" & OSVersion.Checked)
            sw.Close()
        End If
        ' Unchecking reverses the swap in mirrored order: the replacement copies return to the
        ' intro folder first, which frees the names the backups are then restored to.
        If skipintros.Checked = False Then
            Dim fullskipdolbyfile As New IO.FileInfo(BC2Dir.Text & "Output\win32\movies\dolbydigital.res")
            Dim fullskipEALogofile As New IO.FileInfo(BC2Dir.Text & "Output\win32\movies\ea_logo_hd.res")

            'Moving version from game dir back to Application.StartupPath
            fullskipdolbyfile.MoveTo(Application.StartupPath & "\intro\dolbydigital.res")
            fullskipEALogofile.MoveTo(Application.StartupPath & "\intro\ea_logo_hd.res")

            Dim backupfile1 As New IO.FileInfo(BC2Dir.Text & "Output\win32\movies\backup\dolbydigital.res")
            Dim backupfile2 As New IO.FileInfo(BC2Dir.Text & "Output\win32\movies\backup\ea_logo_hd.res")

            'Restoring backed up res files to game dir
            backupfile1.MoveTo(BC2Dir.Text & "Output\win32\movies\dolbydigital.res")
            backupfile2.MoveTo(BC2Dir.Text & "Output\win32\movies\ea_logo_hd.res")

            ' Directory.Delete without the recursive flag needs the folder empty, which holds once
            ' both backups have moved out.
            System.IO.Directory.Delete(BC2Dir.Text & "Output\win32\movies\backup\")

            Dim sw2 As StreamWriter = File.CreateText(Application.StartupPath + "\Setup.txt")
            sw2.Write("BC2Dir=" + BC2DirInfo.Text)
            sw2.Write("BC2Documents=" + BC2DocumentsDir.Text)
            sw2.Write("SkipIntro=" + "False")
            sw2.Write("TeamSpeakDir=" + TeamSpeakDir.Text)
            sw2.Write("OSVersion=" & OSVersion.Checked)
            sw2.Close()

        End If


    End Sub

    Private Sub Advancedstats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Advancedstats.Click
        MsgBox("Coming Soon")
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        MsgBox("BC2 Settings Saved")
        ' Unlike skipintros_CheckedChanged, this takes SkipIntro from the skipintrotext box rather
        ' than from the checkbox state.
        Dim sw As StreamWriter = File.CreateText(Application.StartupPath + "\Setup.txt")
        sw.Write("BC2Dir=" + BC2DirInfo.Text)
        sw.Write("BC2Documents=" + BC2DocumentsDir.Text)
        sw.Write("SkipIntro=" + skipintrotext.Text)
        sw.Write("TeamSpeakDir=" + TeamSpeakDir.Text)
        sw.Write("OSVersion=" & OSVersion.Checked)
        sw.Close()

    End Sub

    Private Sub PlayBC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayBC2.Click
        ' End stops the process right after the updater starts, so in this case the options below
        ' are never read.
        If closeai.Checked = True Then
            System.Diagnostics.Process.Start(BC2Dir.Text & "BFBC2Updater.exe")
            End
        End If
        ' The full-process option wins over minimize: the updater gets "+fullproc" and the form
        ' stays visible.
        If fullprocess.Checked = True Then
            System.Diagnostics.Process.Start(BC2Dir.Text & "BFBC2Updater.exe", "+fullproc")
        Else
            If minimize.Checked = True Then
                ' From here on, any error in the hide-and-launch steps is skipped and execution
                ' goes on with the next statement.
                On Error Resume Next
                ShowInTaskbar = False
                Me.Hide()
                ' The tray icon is the way back to the hidden form; systemtray_MouseDoubleClick
                ' shows it again.
                systemtray.Visible = True
                System.Diagnostics.Process.Start(BC2Dir.Text & "BFBC2Updater.exe")

            Else
                System.Diagnostics.Process.Start(BC2Dir.Text & "BFBC2Updater.exe")

            End If


        End If
    End Sub

    Private Sub bc2update_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles bc2update.DocumentCompleted
        Dim ReadPage As String = bc2update.Document.Body.InnerText
        Label16.Text = ReadPage
        ' The comparison includes a trailing space; when it matches, no update is offered. Any
        ' other text is treated as an update address.
        If Label16.Text = "none " Then
            Exit Sub

        End If
        Dim msg As Integer
        msg = MsgBox("Their Is A New Update Available Do You Want To Download It Now?", vbYesNo, "Ai1 New Update Available")
        If msg = vbYes Then
            Dim result As String
            ' The final character is dropped, as the trailing space is in the "none " case. Trim
            ' below removes any whitespace left over.
            result = Label16.Text.Substring(0, Label16.Text.Length - 1)
            Dim updateUri As Uri = Nothing
            ' Only an absolute http or https address is opened; anything else is ignored silently,
            ' even after the user chose Yes.
            If Uri.TryCreate(result.Trim(), UriKind.Absolute, updateUri) AndAlso (updateUri.Scheme = Uri.UriSchemeHttp OrElse updateUri.Scheme = Uri.UriSchemeHttps) Then
                System.Diagnostics.Process.Start(updateUri.AbsoluteUri)
            End If
        Else
            Exit Sub
        End If

    End Sub

    Private Sub comunity1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comunity1.Click
        Dim Website As String = "http://community.example"
        System.Diagnostics.Process.Start(Website)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' This shows the form's default instance without blocking, so this form stays usable.
        My.Forms.AboutBox1.Show()

    End Sub

    ''' <summary>
    ''' End terminates the process immediately, with none of the save question that exitbc2_Click
    ''' asks.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub link1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link1.Click
        Dim Website As String = "http://www.badcompany2.ea.com"
        System.Diagnostics.Process.Start(Website)
    End Sub

    Private Sub link2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link2.Click
        Dim Website As String = "http://www.ea.com"
        System.Diagnostics.Process.Start(Website)
    End Sub

    Private Sub link3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link3.Click
        Dim Website As String = "http://www.pbbans.com/mbi-overview-bfbc2-ov36.html"
        System.Diagnostics.Process.Start(Website)
    End Sub

    Private Sub link4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link4.Click
        Dim Website As String = "http://www.evenbalance.com/index.php?page=support-bc2.php"
        System.Diagnostics.Process.Start(Website)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim Website As String = "http://community.example/e107_plugins/forum/forum_viewforum.php?36"
        System.Diagnostics.Process.Start(Website)
    End Sub

    Private Sub preset_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preset.SelectedIndexChanged

        ' Each preset sets the same 13 controls, and bloom and hbao are On only for High. Any
        ' other preset text leaves them all unchanged, and Aniso, renderahead and fieldview are
        ' never touched by any preset.
        If preset.Text = "Low" Then
            effects.Text = "Low"
            solider.Text = "Low"
            vehicles.Text = "Low"
            overgrowth.Text = "Low"
            undergrowth.Text = "Low"
            staticobjects.Text = "Low"
            detail.Text = "Low"
            terrian.Text = "Low"
            shadow.Text = "Low"
            bloom.Text = "Off"
            hbao.Text = "Off"
            water.Text = "Low"
            textures.Text = "Low"
        End If
        If preset.Text = "Medium" Then
            effects.Text = "Medium"
            solider.Text = "Medium"
            vehicles.Text = "Medium"
            overgrowth.Text = "Medium"
            undergrowth.Text = "Medium"
            staticobjects.Text = "Medium"
            detail.Text = "Medium"
            terrian.Text = "Medium"
            shadow.Text = "Medium"
            bloom.Text = "Off"
            hbao.Text = "Off"
            water.Text = "Medium"
            textures.Text = "Medium"
        End If
        If preset.Text = "High" Then
            effects.Text = "High"
            solider.Text = "High"
            vehicles.Text = "High"
            overgrowth.Text = "High"
            undergrowth.Text = "High"
            staticobjects.Text = "High"
            detail.Text = "High"
            terrian.Text = "High"
            shadow.Text = "High"
            bloom.Text = "On"
            hbao.Text = "On"
            water.Text = "High"
            textures.Text = "High"
        End If

    End Sub

    Private Sub testdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testdir.Click

        ' Specify a "currently active folder"
        Dim activeDir As String = BC2DocumentsDir.Text
        ' The two folders are checked in turn, each with its own message box.
        Dim activeDir2 As String = BC2DirInfo.Text

        ' Check if directory exists
        If (Directory.Exists(activeDir)) Then

            MsgBox(activeDir & " exists")

        Else

            MsgBox(activeDir & " does not exist")

        End If
        If (Directory.Exists(activeDir2)) Then

            MsgBox(activeDir2 & " exists")

        Else

            MsgBox(activeDir2 & " does not exist")


        End If


    End Sub

    Private Sub ts1join_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts1join.Click
        ' The errHandler label is also reached after a successful launch, because nothing exits
        ' before it. The message shows only when TeamSpeakDir is empty, whether or not an error
        ' occurred.
        On Error GoTo errHandler
        ' A checked OSVersion picks the 64-bit client executable, and otherwise the 32-bit one.
        If OSVersion.Checked = True Then
            ' EscapeDataString keeps the nickname inside the query value: tag "T" and nickname "a
            ' b" give "Ta%20b".
            Shell(TeamSpeakDir.Text & "ts3client_win64.exe " & "ts3server://203.0.113.10/?port=9103&nickname=" & Uri.EscapeDataString(TSTag.Text & TSNickname.Text), vbNormalFocus)
        Else
            Shell(TeamSpeakDir.Text & "ts3client_win32.exe " & "ts3server://203.0.113.10/?port=9103&nickname=" & Uri.EscapeDataString(TSTag.Text & TSNickname.Text), vbNormalFocus)
        End If
errHandler:
        If TeamSpeakDir.Text = "" Then
            MsgBox("Please enter the location of your Teamspeak.")

        End If

    End Sub

    Private Sub lauchoptionsbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lauchoptionsbutton.Click
        ' The launchoptions panel stays visible until launchoptionsok_Click hides it.
        launchoptions.Visible = True
    End Sub

    Private Sub systemtray_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles systemtray.MouseDoubleClick
        ' Errors while restoring are ignored, so the tray icon is still hidden even if an earlier
        ' step fails.
        On Error Resume Next
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
        systemtray.Visible = False
    End Sub

    Private Sub minimize_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minimize.CheckedChanged
        ' minimize and closeai exclude each other. Clearing closeai raises its handler, which then
        ' does nothing because closeai is unchecked, so the pair cannot loop.
        If minimize.Checked = True AndAlso closeai.Checked = True Then
            closeai.Checked = False

        End If
    End Sub

    Private Sub closeai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeai.CheckedChanged
        ' This mirrors minimize_CheckedChanged.
        If closeai.Checked = True AndAlso minimize.Checked = True Then
            minimize.Checked = False

        End If
    End Sub

    Private Sub launchoptionsok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles launchoptionsok.Click
        ' Each flag is written as True or False text. PlayBC2_Click reads the checkboxes directly,
        ' not this file.
        Dim sw As StreamWriter = File.CreateText(Application.StartupPath + "\launchoptions.txt")
        sw.Write("closeai=" & closeai.Checked)
        sw.Write("minimize=" & minimize.Checked)
        sw.Write("fullprocess=" & fullprocess.Checked)
        sw.Close()
        launchoptions.Visible = False


    End Sub

    Private Sub server1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles server1.MouseHover
        ' The image is downloaded again on every hover, synchronously on the UI thread, so the
        ' form waits until DownloadData returns.
        Dim wc As New System.Net.WebClient

        Dim bytes() As Byte = wc.DownloadData("http://cache.www.gametracker.com/server_info/203.0.113.11:19567/b_160x400_T1_F-2.png")
        ' The memory stream is left open; a Bitmap built from a stream needs that stream for the
        ' image's lifetime.
        Dim ms As New System.IO.MemoryStream(bytes)
        advanceddetails.Image = New System.Drawing.Bitmap(ms)
        advanceddetails.Visible = True


    End Sub

    Private Sub server1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles server1.MouseLeave
        advanceddetails.Visible = False
    End Sub

    Private Sub server1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles server1.MouseMove
        advanceddetails.Visible = True
        ' The preview follows the pointer, offset 3 pixels from the event's X and Y, and is made
        ' visible again on each move even after a leave.
        advanceddetails.Left = e.X + 3
        advanceddetails.Top = e.Y + 3
    End Sub

    Private Sub ts1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts1.MouseHover

        Dim wc As New System.Net.WebClient

        ' This is the same download as in server1_MouseHover, for the second server. Both handlers
        ' share the one advanceddetails box, so the last hover decides which image it shows.
        Dim bytes() As Byte = wc.DownloadData("http://cache.www.gametracker.com/server_info/203.0.113.10:9103/b_160x400_T1_F-2.png")
        Dim ms As New System.IO.MemoryStream(bytes)
        advanceddetails.Image = New System.Drawing.Bitmap(ms)
        advanceddetails.Visible = True
    End Sub

    Private Sub ts1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts1.MouseLeave
        advanceddetails.Visible = False
    End Sub

    Private Sub ts1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ts1.MouseMove
        advanceddetails.Visible = True
        advanceddetails.Left = e.X + 3
        advanceddetails.Top = e.Y + 3
    End Sub

    Private Sub documentsbrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles documentsbrowser.Click
        If FolderBrowse.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' set BC2Documents, ending with the separator that the joins with file names need
            BC2DocumentsDir.Text = FolderBrowse.SelectedPath & Path.DirectorySeparatorChar
        End If
    End Sub

    Private Sub bc2browser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc2browser.Click
        If FolderBrowse.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' set BC2Dir
            BC2DirInfo.Text = FolderBrowse.SelectedPath & Path.DirectorySeparatorChar
        End If
    End Sub

    Private Sub tsbrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbrowser.Click
        If FolderBrowse.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' set TeamSpeakDir
            TeamSpeakDir.Text = FolderBrowse.SelectedPath & Path.DirectorySeparatorChar
        End If

    End Sub

    Private Sub TSSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSSave.Click
        ' Setup.txt gets the same five fields as in Save_Click. The nickname and tag then go to
        ' TSSetup.txt; ts1join_Click builds its nickname from these same two text boxes.
        Dim sw2 As StreamWriter = File.CreateText(Application.StartupPath + "\Setup.txt")
        sw2.Write("BC2Dir=" + BC2DirInfo.Text)
        sw2.Write("BC2Documents=" + BC2DocumentsDir.Text)
        sw2.Write("SkipIntro=" + skipintrotext.Text)
        sw2.Write("TeamSpeakDir=" + TeamSpeakDir.Text)
        sw2.Write("OSVersion=" & OSVersion.Checked)
        sw2.Close()
        MsgBox("TS Settings Saved")
        Dim sw3 As StreamWriter = File.CreateText(Application.StartupPath + "\TSSetup.txt")
        sw3.Write("TSNickname=" + TSNickname.Text)
        sw3.Write("TSTag=" + TSTag.Text)
        sw3.Close()
    End Sub

    Private Sub testdir2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testdir2.Click
        ' Specify a "currently active folder"
        Dim activeDir As String = TeamSpeakDir.Text
        ' Check if directory exists
        If (Directory.Exists(activeDir)) Then

            MsgBox(activeDir & " exists")

        Else

            MsgBox(activeDir & " does not exist")

        End If
    End Sub
End Class
