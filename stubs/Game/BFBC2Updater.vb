' Stand-in for the game's updater: it records each start and its arguments as a line of
' BFBC2Updater.log beside it, and exits.
Module BFBC2Updater

    Sub Main(ByVal args As String())
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BFBC2Updater.log"), "started " & String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
