Imports System.Diagnostics
Imports System.IO
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub TheProgramOpensItsWindowAndMakesItsDatabase()
        ' The program runs from a new temporary folder holding only its executable, config and
        ' report library.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        For Each name In {"EZContacts.exe", "EZContacts.exe.config", "Microsoft.ReportViewer.WinForms.dll"}
            File.Copy(Path.Combine(AppContext.BaseDirectory, name), Path.Combine(folder, name))
        Next
        Dim start As New ProcessStartInfo("mono", "EZContacts.exe") With {.WorkingDirectory = folder, .UseShellExecute = False}
        ' HOME is the folder and XDG_DATA_HOME is removed, so the program's settings fall under
        ' the folder, not the user's home.
        start.EnvironmentVariables("HOME") = folder
        start.EnvironmentVariables.Remove("XDG_DATA_HOME")
        Using program = Process.Start(start)
            Try
                Dim database = Path.Combine(folder, "Contacts.db")
                Dim waited = Stopwatch.StartNew()
                ' Polls every 200 ms, for at most 60 seconds, until Contacts.db appears or the
                ' process ends.
                Do Until File.Exists(database) OrElse program.HasExited OrElse waited.Elapsed.TotalSeconds > 60
                    Threading.Thread.Sleep(200)
                Loop
                ' Three more seconds let a crash after the database is made show up as an exited
                ' process.
                Threading.Thread.Sleep(3000)
                Assert.True(File.Exists(database))
                Assert.False(program.HasExited)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

End Class
