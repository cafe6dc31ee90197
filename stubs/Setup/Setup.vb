' Stand-in for the product's own Setup.exe, which this project does not hold.
' It installs nothing: it records that it ran, printing the folder it was started from
' and appending that line to setup.log in its own folder.
Imports System.IO

Module Setup

    Sub Main()
        Dim line As String = "Setup started from " & Environment.CurrentDirectory
        Console.WriteLine(line)
        ' The launcher starts "<folder>\Setup.exe"; under Mono the backslash stays in the path.
        Dim ownFolder As String = Path.GetDirectoryName(Environment.GetCommandLineArgs()(0).Replace("\"c, Path.DirectorySeparatorChar))
        File.AppendAllText(Path.Combine(ownFolder, "setup.log"), line & Environment.NewLine)
    End Sub
End Module
