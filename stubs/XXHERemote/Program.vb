' Stand-in for XXHERemote.exe, the player's remote helper, which cannot be had here. It does not
' control a player: it appends the command it was given (its arguments, one line) to
' XXHERemote.log in the folder it is started in and ends, so that callers can see what they sent.
Module Program
    Function Main(ByVal args As String()) As Integer
        File.AppendAllText(Path.Combine(Environment.CurrentDirectory, "XXHERemote.log"), String.Join(" ", args) & Environment.NewLine)
        Return 0
    End Function
End Module
