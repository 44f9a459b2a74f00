' Stand-in for the game, which can't be had here: a program the setup can be given as the game's
' exe. It records that it was started, with its arguments, in started.txt beside itself.
Module Game
    Sub Main(args() As String)
        Dim record = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "started.txt")
        IO.File.AppendAllText(record, DateTime.Now.ToString("s") & " started " & String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
