' Stand-in for the maker's updater AutoUpdate.exe, which the login window starts from the program's
' folder. The maker's update site can't be had, so it updates nothing: it says what it stands for and
' which program folder it would update, and ends.
Module AutoUpdate
    Sub Main()
        Console.WriteLine("AutoUpdate stand-in: the maker's updater is not available here; nothing is downloaded.")
        ' The program starts it as "<folder>\AutoUpdate.exe"; Mono keeps that backslash in the path.
        Dim exe = Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, IO.Path.DirectorySeparatorChar)
        Console.WriteLine("Program folder it would update: " & IO.Path.GetDirectoryName(exe))
    End Sub
End Module
