''' <summary>
''' Checks that the first start writes both shortcuts, holding the program's path and folder, under
''' the test's own folders, and that a later start, once the log.log marker exists, writes none.
''' </summary>
Public Class ShortcutTests
    Inherits FormTest

    <Fact>
    Public Sub FirstStartMakesBothShortcutsAndLaterStartsNone()
        Dim desktop = IO.Path.Combine(Home, "XDG_DESKTOP_DIR", "快递查询.lnk")
        Dim startMenu = IO.Path.Combine(Home, "XDG_DATA_HOME", "applications", "快递查询.lnk")
        Start().Close()
        For Each link In {desktop, startMenu}
            Dim lines = IO.File.ReadAllLines(link)
            Assert.Contains("TargetPath=" & Application.ExecutablePath, lines)
            Assert.Contains("WorkingDirectory=" & Application.StartupPath, lines)
        Next
        Dim marker = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, "log.log")
        ' The start has let go of the marker, so it opens for writing.
        IO.File.Open(marker, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Close()
        ' With the desktop link removed, a second start that wrote shortcuts again would bring the
        ' file back.
        IO.File.Delete(desktop)
        Start()
        Assert.False(IO.File.Exists(desktop))
    End Sub
End Class
