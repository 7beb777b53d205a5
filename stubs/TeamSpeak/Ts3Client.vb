' Stand-in for the TeamSpeak client: it connects to nothing; it records the name it was started
' under and the server address it was given as a line of ts3client.log beside it, and exits.
Module Ts3Client

    Sub Main(ByVal args As String())
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ts3client.log"), AppDomain.CurrentDomain.FriendlyName & " " & String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
