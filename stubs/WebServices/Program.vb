' Placeholder entry point until the stand-in is written.
Module Program
    Sub Main()
    End Sub
End Module
