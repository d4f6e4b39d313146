' Stand-in for the Windows shell, built into the program only off Windows (see the .vbproj).
' Form1's Process.Start calls bind here before System.Diagnostics.Process; instead of opening
' the URI with the program registered for its scheme, it writes the URI to standard output.
Friend Class Process

    Public Shared Sub Start(fileName As String)
        Console.WriteLine(fileName)
    End Sub
End Class
