' Stand-in for the App Loader (Loader.exe), a Windows program for the phone that can't run here.
' It only says that it was started: on its console and in Loader.log in the folder it starts in.
Module Loader

    Sub Main()
        Dim Message As String = "Loader.exe (stand-in App Loader) was started."
        Console.WriteLine(Message)
        File.AppendAllText("Loader.log", Message & Environment.NewLine)
    End Sub

End Module
