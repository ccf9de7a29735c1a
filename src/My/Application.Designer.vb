Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.天傲抓屏截图工具.shezhi
        End Sub
    End Class
End Namespace
