' Stand-in for NEO_Updater.exe, the separate program that Form8 starts from the current folder
' when a newer version is published. It only reports that it was started and whether Form8 left
' updater.ver beside it, then ends.
Module NEO_Updater
    Sub Main()
        Console.WriteLine("NEO_Updater (stand-in) started; updater.ver present: " & IO.File.Exists(IO.Path.Combine(Environment.CurrentDirectory, "updater.ver")))
    End Sub
End Module
