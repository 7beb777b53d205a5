' Fills the form's controls when it loads by reading several key=value text files and copying each
' value into a text box or check box. Every value is cut out by the same scan: find the key, then
' walk forward to the name of the key expected next, a single marker character, or whitespace, so
' each file must list its keys in a fixed order. Setup.txt comes first because later paths are
' built from its folders; launchoptions.txt, TSSetup.txt and then settings.ini from the documents
' folder follow under On Error Resume Next. A missing Setup.txt, an empty one, or a setup value
' that won't convert instead shows Form2 and skips settings.ini. Both paths end by downloading two
' images into picture boxes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. All error handling is unstructured, and the On Error
    ''' statement in force at each point decides whether a failure skips one statement, jumps to the
    ''' Form2 path, or is not handled at all.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fixed text written on every load; nothing else in this handler reads these ten boxes.
        TextBox15.Text = "Name: PlayerOne Score: 11,299,017 Kills: 53,214 Dogtags: 864"
        TextBox16.Text = "Name: PlayerTwo Score: 10,339,234 Kills: 15,087 Dogtags: 806"
        TextBox17.Text = "Name: PlayerThree Score: 10,271,323 Kills: 51,024 Dogtags: 808"
        TextBox18.Text = "Name: PlayerFour Score: 9,699,965 Kills: 46,839 Dogtags: 765"
        TextBox19.Text = "Name: PlayerFive Score: 9,458,826 Kills: 52,835 Dogtags: 468"
        TextBox20.Text = "Name: PlayerSix Score: 9,283,126 Kills: 49,579 Dogtags: 661"
        TextBox21.Text = "Name: PlayerSeven Score: 8,976,551 Kills: 39,894 Dogtags: 678"
        TextBox22.Text = "Name: PlayerEight Score: 8,721,473 Kills: 45,751 Dogtags: 1,230"
        TextBox23.Text = "Name: PlayerNine Score: 8,506,544 Kills: 41,074 Dogtags: 1,084"
        TextBox24.Text = "Name: PlayerTen Score: 8,505,116 Kills: 44,817 Dogtags: 928"
        ' Navigate is asynchronous, so the page loads while the rest of this handler runs.
        bc2update.Navigate("launcher.example/update3.html")
        ' This line runs before the first On Error statement, so this method's handlers do not
        ' catch a missing or unreadable cursor file.
        Me.Cursor = New Cursor(Application.StartupPath & "\images\cursor.cur")
        ' Any error while reading or parsing Setup.txt jumps to label 4, which shows Form2 and
        ' goes to label 3, skipping the launch option, TSSetup and settings.ini reads. A missing
        ' Setup.txt triggers this jump from the StreamReader constructor.
        On Error GoTo 4
        Dim setupfile As String
        Dim TSSetupFile As String
        ' Setup.txt is read from the folder of the executable, not from the game folder.
        setupfile = Application.StartupPath & "\Setup.txt"
        Dim sr5 As IO.StreamReader
        sr5 = New IO.StreamReader(setupfile)
        ' The whole file is held in setupinfo's Text. Every search below reads it, and it is
        ' tested again for emptiness before settings.ini is read.
        setupinfo.Text = sr5.ReadToEnd()
        sr5.Close()

        ' InStr is 1-based, case-insensitive here and finds only the first occurrence, so start is
        ' the position just after the '='. Example: in "BC2Dir=C:\Game\ BC2Documents=D:\Docs",
        ' InStr gives 1 and start is 8. The scan stops at 17, where BC2Documents begins, and
        ' Mid(text, 8, 9) is "C:\Game\ ", which trims to "C:\Game\".
        Dim searchText As String = "BC2Dir="
        ' InStr returns 0 when the key is absent, and then the controls keep whatever text they
        ' already had.
        If InStr(setupinfo.Text, searchText, CompareMethod.Text) <> 0 Then
            ' start and i are Object, so the arithmetic and comparisons on them are late-bound at
            ' run time, here and in every block below.
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(setupinfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            ' The loop stops before the last character. If BC2Documents never follows, i ends at
            ' the text's length, so the value runs only to the second-to-last character and the
            ' file's final character is dropped.
            Do While i < Len(setupinfo.Text)
                ' The length passed to Mid, 12, must equal the length of the name it is compared
                ' with, or the match can never succeed. The same rule holds for every terminator
                ' below.
                If Mid(setupinfo.Text, i, 12) = "BC2Documents" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(setupinfo.Text, start, i - start)
            ' BC2Dir is later joined to relative paths with no separator added, so its value is
            ' expected to end in a backslash.
            BC2Dir.Text = Trim(grabbedtext)
            BC2DirInfo.Text = Trim(grabbedtext)
        End If
        searchText = "BC2Documents="
        If InStr(setupinfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(setupinfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(setupinfo.Text)
                ' BC2Documents' value ends where the SkipIntro name starts, so Setup.txt must keep
                ' BC2Dir, BC2Documents, SkipIntro, TeamSpeakDir and OSVersion in that order.
                If Mid(setupinfo.Text, i, 9) = "SkipIntro" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(setupinfo.Text, start, i - start)
            BC2Documents.Text = Trim(grabbedtext)
            BC2DocumentsDir.Text = Trim(grabbedtext)
        End If
        searchText = "SkipIntro="
        If InStr(setupinfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            ' Example: "SkipIntro=True TeamSpeakDir=C:\TS" gives "True ", which trims to True. It
            ' is stored as text here and converted to Boolean only after the file is parsed.
            start = InStr(setupinfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(setupinfo.Text)
                If Mid(setupinfo.Text, i, 12) = "TeamSpeakDir" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(setupinfo.Text, start, i - start)
            skipintrotext.Text = Trim(grabbedtext)
        End If
        searchText = "TeamSpeakDir="
        If InStr(setupinfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(setupinfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(setupinfo.Text)
                If Mid(setupinfo.Text, i, 9) = "OSVersion" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(setupinfo.Text, start, i - start)
            TeamSpeakDir.Text = Trim(grabbedtext)
        End If

        ' OSVersion is the last key in Setup.txt, so no later key name can end its value.
        searchText = "OSVersion="
        If InStr(setupinfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(setupinfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            ' The scan uses <= so that a value at the very end of the file is taken whole.
            Do While i <= Len(setupinfo.Text)
                ' Its value ends at the first space or at the end of the text rather than at another
                ' key's name.
                If Mid(setupinfo.Text, i, 1) = " " Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(setupinfo.Text, start, i - start)
            ' Assigning the string to a Boolean property converts it, and Boolean text or a number
            ' works. Other text raises an error, and because label 4 is still the handler here,
            ' Form2 opens and the rest of the file's processing is skipped.
            OSVersion.Checked = Trim(grabbedtext)
        End If


        ' The help path is built from BC2Dir with no separator, so it relies on BC2Dir's trailing
        ' backslash.
        help.Navigate(BC2Dir.Text + "Support\EA Help\Electronic_Arts_Technical_Support.htm")
        ' This conversion still runs under the label 4 handler, so skipintrotext holding anything
        ' other than Boolean text opens Form2 and skips everything after it, including the launch
        ' options.
        skipintros.Checked = skipintrotext.Text
        ' From here errors jump to label 1, so a failing movie folder check still goes on to read
        ' the launch options. After label 1 a failing statement is skipped, so a missing
        ' setup-related file after this point no longer opens the setup form.
        On Error GoTo 1
        Dim moviedir As String
        ' If this folder exists, the box is checked whatever the SkipIntro value said, because
        ' this check runs after that value has been applied.
        moviedir = BC2Dir.Text & "Output\win32\movies\backup\"
        If IO.Directory.Exists(moviedir) Then
            skipintros.Checked = True
        End If
1:
        ' With a missing file the StreamReader stays Nothing, so ReadToEnd and Close also fail and
        ' are skipped. The parsing below then runs on whatever text the control already held.
        On Error Resume Next
        Dim LaunchOptionsinfofile As String

        LaunchOptionsinfofile = Application.StartupPath & "\launchoptions.txt"
        Dim sr3 As IO.StreamReader
        sr3 = New IO.StreamReader(LaunchOptionsinfofile)
        LaunchOptionsInfo.Text = sr3.ReadToEnd()
        sr3.Close()
        searchText = "closeai="
        If InStr(LaunchOptionsInfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(LaunchOptionsInfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            ' launchoptions.txt must list closeai, minimize and fullprocess in that order, because
            ' each value ends at the next key's name.
            Do While i < Len(LaunchOptionsInfo.Text)
                If Mid(LaunchOptionsInfo.Text, i, 8) = "minimize" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(LaunchOptionsInfo.Text, start, i - start)
            ' Converted to Boolean as with OSVersion; non-Boolean text raises an error, and the
            ' box keeps its state.
            closeai.Checked = Trim(grabbedtext)
        End If
        searchText = "minimize="
        If InStr(LaunchOptionsInfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(LaunchOptionsInfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(LaunchOptionsInfo.Text)
                ' Example: "minimize=False fullprocess=True" gives "False " up to the start of
                ' fullprocess, which trims to False.
                If Mid(LaunchOptionsInfo.Text, i, 11) = "fullprocess" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(LaunchOptionsInfo.Text, start, i - start)
            minimize.Checked = Trim(grabbedtext)
        End If
        searchText = "fullprocess="
        If InStr(LaunchOptionsInfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(LaunchOptionsInfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i <= Len(LaunchOptionsInfo.Text)
                ' The last launch option ends at the first space or at the end of the text rather
                ' than at another key's name.
                If Mid(LaunchOptionsInfo.Text, i, 1) = " " Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(LaunchOptionsInfo.Text, start, i - start)
            fullprocess.Checked = Trim(grabbedtext)
        End If
        'End of LaunchOptions setup file.
        TSSetupFile = Application.StartupPath & "\TSSetup.txt"
        Dim sr4 As IO.StreamReader
        ' TSSetup.txt is also read from beside the executable. TSNickname must come before TSTag,
        ' because the nickname ends where the TSTag name begins.
        sr4 = New IO.StreamReader(TSSetupFile)
        TSsetupInfo.Text = sr4.ReadToEnd()
        sr4.Close()
        searchText = "TSNickname="
        If InStr(TSsetupInfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(TSsetupInfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(TSsetupInfo.Text)
                ' A nickname that itself contains the text TSTag is cut short at that point.
                If Mid(TSsetupInfo.Text, i, 5) = "TSTag" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(TSsetupInfo.Text, start, i - start)
            TSNickname.Text = Trim(grabbedtext)
        End If
        searchText = "TSTag="
        If InStr(TSsetupInfo.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(TSsetupInfo.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i <= Len(TSsetupInfo.Text)
                ' TSTag ends at its first space, so a tag that contains a space keeps only its
                ' first word.
                If Mid(TSsetupInfo.Text, i, 1) = " " Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(TSsetupInfo.Text, start, i - start)
            TSTag.Text = Trim(grabbedtext)
        End If
        'End Of TeamSpeak Setup.
        If setupinfo.Text = "" Then
4:
            ' This point is reached when Setup.txt was read as empty, and also by the jump from
            ' any Setup.txt error. Show is modeless, and the GoTo skips settings.ini, whose folder
            ' would have come from Setup.txt. On this path the On Error Resume Next above never
            ' ran.
            Form2.Show()
            GoTo 3
        End If
2:
        Dim settingsfile As String

        ' Unlike BC2Dir, BC2Documents is joined with a backslash, so a value with no trailing
        ' backslash still forms a path.
        settingsfile = BC2Documents.Text + "\settings.ini"

        Dim sr As IO.StreamReader
        ' Under Resume Next a missing settings.ini leaves settings.Text unchanged, and every key
        ' below is then searched in that old text.
        sr = New IO.StreamReader(settingsfile)
        settings.Text = sr.ReadToEnd()
        sr.Close()

        ' This call is asynchronous like the other Navigate calls; gameinfo shows
        ' InstallationData.xml from the game folder.
        gameinfo.Navigate(BC2Dir.Text + "InstallationData.xml")
        searchText = "WIDTH="
        ' Keys here match in any case, but only their first occurrence in the whole file is used,
        ' whatever section it is in.
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' In settings.ini each value ends at the first given letter after the key, which
                ' is the initial of the key that follows it in the file, here the H of HEIGHT. A
                ' value containing that letter is cut short there; Water's ends at the whole name
                ' MainQuality. These values are not trimmed, so spaces and line breaks before the
                ' next key stay in the field.
                If Mid(settings.Text, i, 1) = "H" Then Exit Do
                i = i + 1
            Loop
            ' Example: "WIDTH=1920" followed by a line break and "HEIGHT=1080" gives "1920" plus
            ' that line break, because the scan stops only at the H.
            grabbedtext = Mid(settings.Text, start, i - start)
            width2.Text = grabbedtext
        End If
        searchText = "HEIGHT="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "F" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            Height2.Text = grabbedtext
        End If
        searchText = "FULLSCREEN="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' FULLSCREEN's value ends at the R of RefreshRate, and RefreshRate's value ends at
                ' the V of VSync.
                If Mid(settings.Text, i, 1) = "R" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            fullscreen.Text = grabbedtext
        End If
        searchText = "RefreshRate="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "V" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            refreshrate.Text = grabbedtext
        End If
        searchText = "VSync="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' VSync closes its section, so its value ends at the next section's opening
                ' bracket, and any blank lines before that bracket stay in the value.
                If Mid(settings.Text, i, 1) = "[" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            vsync.Text = grabbedtext
        End If
        searchText = "Quality="
        ' The text "Quality=" also occurs inside "MainQuality=", so if MainQuality comes first in
        ' the file, sound receives MainQuality's value instead.
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' Quality's value ends at the first V after it, which is the initial of
                ' VoipEnable; a value containing a V is cut there.
                If Mid(settings.Text, i, 1) = "V" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            sound.Text = grabbedtext
        End If
        searchText = "VoipEnable="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "S" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            voip.Text = grabbedtext
        End If
        searchText = "SpeakerCount="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' SpeakerCount ends its section, so like VSync its value ends at the next '['.
                If Mid(settings.Text, i, 1) = "[" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            speaker.Text = grabbedtext
        End If
        searchText = "Effects="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "S" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            effects.Text = grabbedtext
        End If
        searchText = "Soldiers="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "V" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            solider.Text = grabbedtext
        End If
        searchText = "Vehicles="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' Vehicles ends at O, Overgrowth at U and Undergrowth at S. Each terminator is the
                ' initial of the key that follows, so reordering keys in settings.ini changes
                ' which text each control receives.
                If Mid(settings.Text, i, 1) = "O" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            vehicles.Text = grabbedtext
        End If
        searchText = "Overgrowth="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "U" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            overgrowth.Text = grabbedtext
        End If
        searchText = "Undergrowth="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "S" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            undergrowth.Text = grabbedtext
        End If
        searchText = "StaticObjects="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "T" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            staticobjects.Text = grabbedtext
        End If
        searchText = "Terrain="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' Terrain and Undergrowth both end at S, before different following keys; only the
                ' letter decides where a value ends, not which key comes next.
                If Mid(settings.Text, i, 1) = "S" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            terrian.Text = grabbedtext
        End If
        searchText = "Shadows="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "B" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            shadow.Text = grabbedtext
        End If
        searchText = "Bloom="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "H" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            bloom.Text = grabbedtext
        End If
        searchText = "HSAO="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "M" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            hbao.Text = grabbedtext
        End If
        searchText = "Water="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 11) = "MainQuality" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            water.Text = grabbedtext
        End If
        searchText = "MainQuality="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' MainQuality's value ends at the T of Texture, and Texture's value ends at the D
                ' of DxVersion.
                If Mid(settings.Text, i, 1) = "T" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            preset.Text = grabbedtext
        End If
        searchText = "Texture="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "D" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            textures.Text = grabbedtext
        End If
        searchText = "DxVersion="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                ' DxVersion ends at the A of Aniso, Aniso at the D of Detail, Detail at the R of
                ' RenderAheadLimit, and RenderAheadLimit at the F of FOV.
                If Mid(settings.Text, i, 1) = "A" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            directx.Text = grabbedtext
        End If
        searchText = "Aniso="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "D" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            Aniso.Text = grabbedtext
        End If
        searchText = "Detail="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "R" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            detail.Text = grabbedtext
        End If
        searchText = "RenderAheadLimit="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            Do While i < Len(settings.Text)
                If Mid(settings.Text, i, 1) = "F" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            renderahead.Text = grabbedtext
        End If
        searchText = "FOV="
        If InStr(settings.Text, searchText, CompareMethod.Text) <> 0 Then
            Dim start As Object
            Dim i As Object
            Dim grabbedtext As String
            start = InStr(settings.Text, searchText, CompareMethod.Text) + Len(searchText)
            i = start
            ' Example: for a file ending "FOV=70", the loop ends when i passes the last position,
            ' and Mid(start, length + 1 − start) gives "70". Unlike the other settings values,
            ' this one therefore keeps the file's final character.
            Do While i <= Len(settings.Text)
                ' The last value ends at the line break after it or at the end of the text.
                If Mid(settings.Text, i, 1).Trim() = "" Then Exit Do
                i = i + 1
            Loop
            grabbedtext = Mid(settings.Text, start, i - start)
            fieldview.Text = grabbedtext
        End If
3:
        ' Label 3 is reached both by falling through and from the Form2 path. DownloadData blocks
        ' until each image arrives or fails, so Load does not return until both downloads are
        ' done.
        Dim wc As New System.Net.WebClient
        Dim requiredImage As Byte() = wc.DownloadData("http://cache.www.gametracker.com/server_info/203.0.113.10:19567/b_350x20_C692108-381007-FFFFFF-000000.png")
        ' A Bitmap created from a stream needs that stream to stay open for as long as the image
        ' is used, so this MemoryStream must outlive the picture box's image.
        Dim ms As New IO.MemoryStream(requiredImage)
        Me.server1.Image = New Bitmap(ms)
        Dim wc1 As New System.Net.WebClient
        Dim requiredImage1 As Byte() = wc1.DownloadData("http://cache.www.gametracker.com/server_info/203.0.113.20:9103/b_350x20_C692108-381007-FFFFFF-000000.png")
        Dim ms1 As New IO.MemoryStream(requiredImage1)
        ' This second image follows the same steps with its own WebClient and stream, and it goes
        ' to ts1 rather than server1.
        Me.ts1.Image = New Bitmap(ms1)
    End Sub

End Class
