Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts the web stand-in once for all tests.</summary>
Public Class WebServerFixture
    Implements IDisposable

    Private ReadOnly server As Process = Process.Start("mono", Path.Combine(Ui.Out, "web", "WebServer.exe"))

    Public Sub New()
        For attempt As Integer = 1 To 100
            Try
                Call New Net.WebClient().DownloadString("http://launcher.example/update3.html")
                Exit Sub
            Catch ex As Net.WebException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
    End Sub
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of WebServerFixture)
End Class

''' <summary>Drives the forms as a user would, from the program's folder (the runner's).</summary>
Module Ui
    Public ReadOnly Folder As String = Application.StartupPath
    Public ReadOnly Out As String = Path.GetDirectoryName(Folder)

    ''' <summary>
    ''' Fresh copies of the game, documents and TeamSpeak stand-ins, named in a new Setup.txt, and the
    ''' shipped launchoptions.txt and TSSetup.txt. Returns the folder that holds the copies.
    ''' </summary>
    Function NewPlaces() As String
        Dim root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        For Each name As String In {"game", "documents", "teamspeak"}
            FileIO.FileSystem.CopyDirectory(Path.Combine(Out, name), Path.Combine(root, name))
        Next
        File.WriteAllText(Path.Combine(Folder, "Setup.txt"), "BC2Dir=" & root & "/game/BC2Documents=" & root & "/documents/SkipIntro=False" &
                          "TeamSpeakDir=" & root & "/teamspeak/OSVersion=False")
        File.WriteAllText(Path.Combine(Folder, "launchoptions.txt"), "closeai=Falseminimize=Falsefullprocess=False")
        File.WriteAllText(Path.Combine(Folder, "TSSetup.txt"), "TSNickname=TSTag=")
        Return root
    End Function

    ''' <summary>Shows a new Form1 and waits for its pages to load.</summary>
    Function Started() As Ai1.Form1
        Dim main As New Ai1.Form1()
        main.Show()
        Pump(Function() main.bc2update.ReadyState = WebBrowserReadyState.Complete AndAlso main.gameinfo.ReadyState = WebBrowserReadyState.Complete AndAlso main.help.ReadyState = WebBrowserReadyState.Complete)
        Return main
    End Function

    ''' <summary>Lets the UI thread work until done() holds, for 10 seconds at most.</summary>
    Sub Pump(ByVal done As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(10)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Raises an event of a control through its protected On... method.</summary>
    Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        e = If(e, EventArgs.Empty)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Runs an action, answering the message boxes it shows with the given answers in turn (OK once
    ''' they run out), and returns their texts.
    ''' </summary>
    Function Answering(ByVal action As Action, ByVal ParamArray answers As DialogResult()) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible AndAlso box.DialogResult = DialogResult.None Then
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                        box.DialogResult = If(texts.Count <= answers.Length, answers(texts.Count - 1), DialogResult.OK)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
