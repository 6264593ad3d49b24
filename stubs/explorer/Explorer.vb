' Stand-in for Windows Explorer (explorer.exe), which is not rebuilt. It opens no window: it
' writes the folder it was asked to open to standard output and appends it to explorer.log
' beside itself, so that a run and a test can see it.
Module Explorer
    Sub Main(ByVal args() As String)
        Dim folder As String = String.Join(" ", args)
        Console.WriteLine(folder)
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "explorer.log"), folder & Environment.NewLine)
    End Sub
End Module
