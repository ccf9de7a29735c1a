''' <summary>
''' Form whose button uses the WScript.Shell COM object to write a desktop shortcut to the
''' executable in the application's startup folder, with F7 as its launch hotkey.
''' </summary>
Public Class shezhi

    Private Sub shezhi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim objShell
        Dim objShortcut
        Dim desktop As String
        objShell = CreateObject("WScript.Shell")
        desktop = objShell.SpecialFolders("desktop")
        ' CreateShortcut only builds the shortcut in memory; nothing is written to disk until Save
        ' runs.
        objShortcut = objShell.CreateShortcut(desktop & "\天傲抓屏截图工具.lnk")
        With objShortcut
            .Arguments = "/?"
            .Description = "按F7直接运行，无需双击鼠标"
            .IconLocation = Application.StartupPath & "\天傲抓屏截图工具.exe,0"
            .Hotkey = "F7"
            .TargetPath = Application.StartupPath & "\天傲抓屏截图工具.exe"
            ' 7 starts the target minimized.
            .WindowStyle = 7
            .WorkingDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            .Save()
        End With
        MsgBox("OK!", MsgBoxStyle.Information)


    End Sub

End Class
