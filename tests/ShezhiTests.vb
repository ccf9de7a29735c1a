Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Launches the built program under mono to check it keeps running at start, then clicks the shezhi
''' form's Button1 and reads back the desktop shortcut file as Name=value lines.
''' </summary>
Public Class ShezhiTests

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "天傲抓屏截图工具.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' WaitForExit returns False while the process still runs after 5 seconds, so an
                ' early exit fails the test.
                Assert.False(program.WaitForExit(5000), "the program exited at start")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ButtonWritesTheF7ShortcutOnTheDesktop()
        Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Directory.CreateDirectory(desktop)
        Dim shortcut = Path.Combine(desktop, "天傲抓屏截图工具.lnk")
        ' A stale line written first means the Stale check below passes only if the button
        ' replaces the whole file.
        File.WriteAllText(shortcut, "Stale=an earlier shortcut")

        Using form As New 天傲抓屏截图工具.shezhi, closer As New Timer With {.Interval = 500}
            ' Each 500 ms tick closes one form other than shezhi, so a window opened by the click
            ' cannot block PerformClick.
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            If open IsNot form Then open.Close() : Return
                                        Next
                                    End Sub
            form.Show()
            closer.Start()
            CType(form.Controls("Button1"), Button).PerformClick()
        End Using

        ' Keys end at the first '=' and values keep any later '='; a repeated key makes
        ' ToDictionary throw.
        Dim values = File.ReadAllLines(shortcut).ToDictionary(Function(l) l.Split("="c)(0), Function(l) l.Substring(l.IndexOf("="c) + 1))
        Assert.False(values.ContainsKey("Stale"))
        Assert.Equal(Application.StartupPath & "\天傲抓屏截图工具.exe", values("TargetPath"))
        Assert.Equal(values("TargetPath") & ",0", values("IconLocation"))
        Assert.Equal("/?", values("Arguments"))
        Assert.Equal("F7", values("Hotkey"))
        Assert.Equal("7", values("WindowStyle"))
    End Sub
End Class
