' Stand-in for OS_Driver_Checker.exe: the USB driver here is the PhoneComm stand-in, so USB can
' be used when PhoneComm.dll lies beside this program. Prints TRUE or FALSE.
Module Checker
    Sub Main()
        Dim Folder As String = IO.Path.GetDirectoryName(GetType(Checker).Assembly.Location)
        Console.WriteLine(If(IO.File.Exists(IO.Path.Combine(Folder, "PhoneComm.dll")), "TRUE", "FALSE"))
    End Sub
End Module
