' Stand-in for Windows Script Host's WScript.Shell, which only Windows has: the members that
' shezhi.vb calls. A shortcut is saved as a plain-text file of Name=value lines.
<Runtime.InteropServices.ProgId("WScript.Shell")>
Public Class WScriptShell

    Public Function SpecialFolders(ByVal name As String) As String
        Return Environment.GetFolderPath(CType([Enum].Parse(GetType(Environment.SpecialFolder), name, True), Environment.SpecialFolder))
    End Function

    Public Function CreateShortcut(ByVal path As String) As WshShortcut
        Return New WshShortcut(path)
    End Function
End Class

Public Class WshShortcut
    Private ReadOnly path As String
    Public Arguments As String
    Public Description As String
    Public IconLocation As String
    Public Hotkey As String
    Public TargetPath As String
    Public WindowStyle As Integer
    Public WorkingDirectory As String

    Public Sub New(ByVal path As String)
        Me.path = path
    End Sub

    Public Sub Save()
        IO.File.WriteAllLines(path, {
            "Arguments=" & Arguments,
            "Description=" & Description,
            "IconLocation=" & IconLocation,
            "Hotkey=" & Hotkey,
            "TargetPath=" & TargetPath,
            "WindowStyle=" & WindowStyle,
            "WorkingDirectory=" & WorkingDirectory})
    End Sub
End Class
