' A stand-in for AUTOinstall.exe, PrineTec's installer (an outside program): it installs nothing and
' only notes in AUTOinstall.log, beside itself, that the program handed the upgrade over to it.
Module AUTOinstall
    Sub Main()
        Dim log As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AUTOinstall.log")
        IO.File.AppendAllText(log, DateTime.Now.ToString("s") & " AUTOinstall started: the upgrade would be installed here." & Environment.NewLine)
    End Sub
End Module
