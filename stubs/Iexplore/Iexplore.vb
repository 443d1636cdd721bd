' Stand-in for Iexplore.exe, the web browser to which the program hands its help pages (the
' WebHelp pages are the maker's and are not shipped). It shows nothing: it appends the address it
' was given to Iexplore.log beside itself, one line each.
Module Iexplore

    Sub Main(ByVal args() As String)
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Iexplore.log"), String.Join(" ", args) & Environment.NewLine)
    End Sub

End Module
