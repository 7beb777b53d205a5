' Pre-fills three folder paths, lets the user replace each one through a shared folder dialog, and
' on Done checks that each folder exists before saving the settings. The load handler builds the
' documents path from the Windows user name, which it gets through the advapi32 call. Done stops
' at the first missing folder, except that the third folder may be missing when NoTS is checked.
' Settings are written only when accept is checked, and the application then ends.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class Form2
    ''' <summary>
    ''' The ANSI entry point writes the name into the caller's string buffer, and nSize carries the
    ''' buffer length.
    ''' </summary>
    Public Declare Function GetUserName Lib "advapi32.dll" Alias "GetUserNameA" _
            (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer

    Public Function GetUserName() As String
        ' The buffer holds 50 spaces and the native call writes the name followed by Chr(0), so
        ' the text before the first Chr(0) is the name; for example "abc" & Chr(0) & spaces gives
        ' "abc".
        Dim sUsername As String = StrDup(50, " ")
        Dim lLenght As Integer = 50
        GetUserName(sUsername, lLenght)
        GetUserName = sUsername.Substring(0, sUsername.IndexOf(Chr(0)))
    End Function

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\images\cursor.cur")
        ' Calling with no arguments selects the wrapper above, not the native import.
        BC2DocumentsDir.Text = "C:\Users\" & Me.GetUserName() & "\Documents\BFBC2\"
        BC2Dir.Text = "C:\Program Files\Electronic Arts\Battlefield Bad Company 2\"
        TeamSpeakDir.Text = "C:\Program Files\TeamSpeak 3 Client\"
    End Sub

    Private Sub done_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles done.Click
        Dim BC2DocumentsDirString = BC2DocumentsDir.Text
        Dim BC2DirString = BC2Dir.Text
        Dim TeamSpeakDirString = TeamSpeakDir.Text
        ' Each check shows a message whether it passes or fails, and a failure exits so that later
        ' checks and the save are skipped.
        If System.IO.Directory.Exists(BC2DocumentsDirString) Then

            MsgBox(BC2DocumentsDirString & " exists")
        Else
            MsgBox(BC2DocumentsDirString & " does not exist")
            Exit Sub
        End If

        If System.IO.Directory.Exists(BC2DirString) Then

            MsgBox(BC2DirString & " exists")
        Else
            MsgBox(BC2DirString & " does not exist")
            Exit Sub
        End If

        If System.IO.Directory.Exists(TeamSpeakDirString) Then

            MsgBox(TeamSpeakDirString & " exists")

        ElseIf (NoTS.Checked = True) Then

        Else
            MsgBox(TeamSpeakDirString & " does not exist")
            Exit Sub
        End If

        If (accept.Checked = True) Then
            Dim file As System.IO.StreamWriter
            ' CreateText replaces any existing Setup.txt in the startup folder.
            file = System.IO.File.CreateText(Application.StartupPath() & "\Setup.txt")

            file.Write("BC2Dir=" & BC2Dir.Text)
            file.Write("BC2Documents=" & BC2DocumentsDir.Text)
            file.Write("SkipIntro=False")
            file.Write("TeamSpeakDir=" & TeamSpeakDir.Text)
            ' Checked is written as the Boolean text True or False.
            file.Write("OSVersion=" & OSVersion.Checked)
            file.Close()
            ' After this message, End stops the whole application at once.
            MsgBox("You Must Reload Ai1")
            End
        ElseIf (accept.Checked = False) Then
            MsgBox("Must Accept Terms And Conditions")
        End If
    End Sub


    Private Sub documentsbrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles documentsbrowser.Click
        ' The text box changes only when the user picks OK; on cancel the existing path stays.
        Dim result As DialogResult = FolderBrowse.ShowDialog()
        If (result = DialogResult.OK) Then
            ' The folder ends with the separator that the joins with file names need.
            BC2DocumentsDir.Text = FolderBrowse.SelectedPath & Path.DirectorySeparatorChar
        End If
    End Sub

    Private Sub bc2browser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc2browser.Click
        Dim result As DialogResult = FolderBrowse.ShowDialog()
        If (result = DialogResult.OK) Then
            BC2Dir.Text = FolderBrowse.SelectedPath & Path.DirectorySeparatorChar
        End If
    End Sub

    Private Sub tsbrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbrowser.Click
        Dim result As DialogResult = FolderBrowse.ShowDialog()
        If (result = DialogResult.OK) Then
            TeamSpeakDir.Text = FolderBrowse.SelectedPath & Path.DirectorySeparatorChar

        End If
    End Sub
End Class
