' Stand-in for Windows' WScript.Shell COM object, which this system does not have: CreateObject
' finds it by its ProgId. Only what frmmain.SetIcon calls, late-bound.
<Runtime.InteropServices.ProgId("WScript.Shell")>
Public Class WshShell

    ' The user's desktop folder, and for "StartMenu" the folder where the desktop keeps its
    ' application entries; made where missing.
    Public Function SpecialFolders(ByVal name As String) As String
        Dim folder As String
        Select Case name
            Case "Desktop"
                folder = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            Case "StartMenu"
                folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "applications")
            Case Else
                Return ""
        End Select
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    Public Function CreateShortcut(ByVal path As String) As WshShortcut
        Return New WshShortcut(path)
    End Function
End Class

Public Class WshShortcut
    Private ReadOnly fullName As String

    Public Property Description As String
    Public Property IconLocation As String
    Public Property TargetPath As String
    Public Property WindowStyle As Integer
    Public Property WorkingDirectory As String

    Friend Sub New(ByVal path As String)
        fullName = path
    End Sub

    ' Writes the shortcut file, holding its five values as text.
    Public Sub Save()
        IO.File.WriteAllLines(fullName, {
            "Description=" & Description,
            "IconLocation=" & IconLocation,
            "TargetPath=" & TargetPath,
            "WindowStyle=" & WindowStyle,
            "WorkingDirectory=" & WorkingDirectory})
    End Sub
End Class
