Imports System.IO
Imports Xunit

Public Class ShezhiTests

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "天傲抓屏截图工具.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Assert.False(program.WaitForExit(5000), "the program exited at start")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
