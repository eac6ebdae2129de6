Imports System.Reflection

''' <summary>
''' Starts frmmain and checks what its Load leaves on the five tabs and the tray icon, then drives
''' the copy buttons with PerformClick and the tray icon with a MouseUp raised through reflection.
''' MemoryTests needs no form: it calls the form's private shared kernel32 declaration directly.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsFrmmainWithClearedStatusAndTrayIcon()
        Dim form = Start()
        For i = 1 To 5
            Assert.Equal("", Find(Of Label)(form, "Lab", i).Text)
        Next
        ' Assert.Same wants the very same Icon object on the form and the tray icon, not an equal
        ' one.
        Assert.Same(form.Icon, form.NotifyIcon1.Icon)
        Assert.Equal("快易查1.0.0" & vbLf & "点击显示主窗口", form.NotifyIcon1.Text)
    End Sub

    <Fact>
    Public Sub EachCopyButtonCopiesItsOwnTabsNumber()
        Dim form = Start()
        For i = 1 To 5
            Find(Of TextBox)(form, "TxtSel", i).Text = "YD" & i
        Next
        For i = 1 To 5
            ' Each button is pressed with its own tab current, so button 3 should put YD3 on the
            ' clipboard and write the status on Lab3.
            form.Tab1.SelectedIndex = i - 1
            Find(Of Button)(form, "BtnCopy", i).PerformClick()
            Assert.Equal("YD" & i, Clipboard.GetText())
            Assert.Equal("已复制单号至剪切板...", Find(Of Label)(form, "Lab", i).Text)
        Next
    End Sub

    <Fact>
    Public Sub LeftClickOnTrayIconShowsTheHiddenWindow()
        Dim form = Start()
        form.Hide()
        ' A right click must leave the hidden window hidden; only the left one shows it.
        ClickTray(form, MouseButtons.Right)
        Assert.False(form.Visible)
        ClickTray(form, MouseButtons.Left)
        Assert.True(form.Visible)
    End Sub

    ' Raises the tray icon's MouseUp as a click on it does.
    Private Shared Sub ClickTray(ByVal form As Global.KuaiYiCha.frmmain, ByVal button As MouseButtons)
        GetType(NotifyIcon).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.NotifyIcon1, {New MouseEventArgs(button, 1, 0, 0, 0)})
    End Sub
End Class

Public Class MemoryTests

    <Fact>
    Public Sub TrimmingMemoryReachesKernel32()
        ' The declaration is private and shared, so it is looked up with NonPublic and Static and
        ' invoked with no instance.
        Dim trim = GetType(Global.KuaiYiCha.frmmain).GetMethod("SetProcessWorkingSetSize", BindingFlags.NonPublic Or BindingFlags.Static)
        ' Passing -1 for both sizes asks Windows to trim the working set as far as it can; a True
        ' result means the call reached kernel32 and succeeded.
        Assert.True(trim.Invoke(Nothing, {Process.GetCurrentProcess().Handle, -1, -1}))
    End Sub
End Class
