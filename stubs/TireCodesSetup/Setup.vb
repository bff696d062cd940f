' Stand-in for the TireCodes installer (tirecodessetup.exe) that the web site serves.
' It installs nothing: it only records that it was started, on its console and in
' tirecodessetup-started.txt in the temp folder, then exits.
Module Setup

    Sub Main()
        Dim stringRecord As String = "TireCodes setup stand-in started " & DateTime.Now.ToString("s") & "; nothing installed."
        Console.WriteLine(stringRecord)
        File.AppendAllText(Path.Combine(Path.GetTempPath(), "tirecodessetup-started.txt"), stringRecord & Environment.NewLine)
    End Sub

End Module
