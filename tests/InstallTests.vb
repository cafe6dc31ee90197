Imports System.IO

Public Class InstallTests

    Private Shared Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    Private Shared Sub ClickInstall(folder As String)
        Using form As New frmInstall()
            form.AppPath = folder
            form.Show()
            CType(form.Controls("btnInstall"), Button).PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub InstallHereRunsSetupFromAppPath()
        Dim folder As String = NewFolder()
        ' The copied Setup.exe writes setup.log beside itself, so the log appears in this folder
        ' only if the program is started from here.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Setup.exe"), Path.Combine(folder, "Setup.exe"))
        Dim log As String = Path.Combine(folder, "setup.log")
        ClickInstall(folder)
        Dim waited As Integer = 0
        ' Setup.exe runs as its own process, so this polls every 200 ms for up to 30000 ms (150
        ' checks); if the log never appears, ReadAllText throws and the test fails.
        While Not File.Exists(log) AndAlso waited < 30000
            Threading.Thread.Sleep(200)
            waited += 200
        End While
        Assert.StartsWith("Setup started from ", File.ReadAllText(log))
    End Sub

    <Fact>
    Public Sub InstallHereReportsMissingSetup()
        Dim caption As String = Nothing
        ' Tick fires on the UI thread, even while the click's modal box is blocking.
        Using closer As New Timer With {.Interval = 200}
            ' Closes the message box that the click opens, which would otherwise wait for a user.
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            ' Any open form other than the one under test is taken
                                            ' to be the box.
                                            If TypeOf open IsNot frmInstall Then
                                                caption = open.Text
                                                open.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            ' The fresh folder holds no Setup.exe.
            ClickInstall(NewFolder())
        End Using
        ' Caption stays Nothing unless a second form was opened.
        Assert.NotNull(caption)
    End Sub
End Class
