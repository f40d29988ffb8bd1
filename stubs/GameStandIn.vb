' Stand-in for the game's executable, which these machines lack. The settings form's Play button
' starts it by file name from the working directory; it only says that it started, and where.
Module GameStandIn
    Sub Main()
        Console.WriteLine("Game stand-in started in " & Environment.CurrentDirectory)
    End Sub
End Module
