' Runs a parcel-query window with five numbered sets of controls. Each set has a browser, a
' company combo box, a number text box, copy, save and delete buttons and a status label. On load
' every numbered browser opens the same query page, and LoadCfg fills each set from sections No1
' to No5 of a per-user Config.ini. The Save buttons write those sections and the Delete buttons
' blank them. Loading also prepares the tray icon, creates desktop and Start menu shortcuts once
' per user behind a marker file, and trims the working set, which is trimmed again on tab changes.
Imports System.IO
Imports Microsoft.VisualBasic.Interaction
Imports System.Runtime.InteropServices


Public Class frmmain

    ''' <summary>
    ''' Only CompressMemory uses this Win32 import. Passing -1 for both sizes asks Windows to remove
    ''' as many pages as it can from the process working set, so reported memory drops until pages
    ''' are touched again.
    ''' </summary>
    Private Declare Auto Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal procHandle As IntPtr, ByVal min As Integer, ByVal max As Integer) As Boolean

    '主程序
    Private Sub frmmain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '加载窗体

        Web1.ScriptErrorsSuppressed = True
        Web2.ScriptErrorsSuppressed = True
        Web3.ScriptErrorsSuppressed = True
        Web4.ScriptErrorsSuppressed = True
        Web5.ScriptErrorsSuppressed = True

        '加载快易查浏览器
        Web1.Navigate("http://www.kuaidi100.com/frame/app/index2.html")
        Web2.Navigate("http://www.kuaidi100.com/frame/app/index2.html")
        Web3.Navigate("http://www.kuaidi100.com/frame/app/index2.html")
        Web4.Navigate("http://www.kuaidi100.com/frame/app/index2.html")
        Web5.Navigate("http://www.kuaidi100.com/frame/app/index2.html")
        ' Status labels start empty, and each later copy, save or delete click writes its own
        ' message into the matching label.
        Lab1.Text = ""
        Lab2.Text = ""
        Lab3.Text = ""
        Lab4.Text = ""
        Lab5.Text = ""


        ' A sixth browser loads a separate page of its own and takes no part in the saved slot
        ' settings.
        Webx.Navigate("http://www.prilevik.example/blog/mini/k100.htm")

        '加载用户设置
        LoadCfg()

        '准备trayicon
        With NotifyIcon1
            ' The tray tooltip joins the product name, the running version, a line feed and a
            ' hint, and reuses the form's own icon.
            .Icon = Me.Icon
            .Text = "快易查" & _
                    Application.ProductVersion & vbLf & "点击显示主窗口"
            .BalloonTipIcon = ToolTipIcon.Info
        End With


        '设置图标
        SetIcon()

        '清理内存
        CompressMemory()


    End Sub


    Private Sub NotifyIcon1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        '响应trayicon的单击事件
        On Error Resume Next
        ' Only the left button shows the form, and other buttons do nothing. On Error Resume Next
        ' keeps any failure from leaving the tray event.
        If e.Button = Windows.Forms.MouseButtons.Left Then Me.Show()
    End Sub

    ''' <summary>
    ''' The five copy handlers differ only in slot number, and each places that slot's number on the
    ''' clipboard as plain text.
    ''' </summary>
    Private Sub BtnCopy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCopy1.Click
        '复制单号至剪切板
        My.Computer.Clipboard.SetData(DataFormats.Text, TxtSel1.Text)
        Lab1.Text = "已复制单号至剪切板..."
        CompressMemory()
    End Sub

    Private Sub BtnCopy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCopy2.Click
        '复制单号至剪切板
        My.Computer.Clipboard.SetData(DataFormats.Text, TxtSel2.Text)
        Lab2.Text = "已复制单号至剪切板..."
    End Sub
    Private Sub BtnCopy3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCopy3.Click
        '复制单号至剪切板
        My.Computer.Clipboard.SetData(DataFormats.Text, TxtSel3.Text)
        Lab3.Text = "已复制单号至剪切板..."
    End Sub
    Private Sub BtnCopy4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCopy4.Click
        '复制单号至剪切板
        My.Computer.Clipboard.SetData(DataFormats.Text, TxtSel4.Text)
        Lab4.Text = "已复制单号至剪切板..."
    End Sub
    Private Sub BtnCopy5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCopy5.Click
        '复制单号至剪切板
        My.Computer.Clipboard.SetData(DataFormats.Text, TxtSel5.Text)
        Lab5.Text = "已复制单号至剪切板..."
    End Sub

    ''' <summary>
    ''' Each slot is saved under a section named after its number, with keys Comp and Sel. Cb1.Text
    ''' stores the shown text rather than the selected index, so LoadCfg restores by text.
    ''' </summary>
    Private Sub BtnSave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave1.Click
        '保存用户设置
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        SaveINI("No1", "Comp", Cb1.Text, cfg)
        SaveINI("No1", "Sel", TxtSel1.Text, cfg)
        Lab1.Text = "运单信息已保存.."

    End Sub

    Private Sub BtnSave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave2.Click
        '保存用户设置
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        SaveINI("No2", "Comp", Cb2.Text, cfg)
        SaveINI("No2", "Sel", TxtSel2.Text, cfg)
        Lab2.Text = "运单信息已保存.."
    End Sub
    Private Sub BtnSave3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave3.Click
        '保存用户设置
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        SaveINI("No3", "Comp", Cb3.Text, cfg)
        SaveINI("No3", "Sel", TxtSel3.Text, cfg)
        Lab3.Text = "运单信息已保存.."
    End Sub
    Private Sub BtnSave4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave4.Click
        '保存用户设置
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        SaveINI("No4", "Comp", Cb4.Text, cfg)
        SaveINI("No4", "Sel", TxtSel4.Text, cfg)
        Lab4.Text = "运单信息已保存.."
    End Sub

    Private Sub BtnSave5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave5.Click
        '保存用户设置
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        SaveINI("No5", "Comp", Cb5.Text, cfg)
        SaveINI("No5", "Sel", TxtSel5.Text, cfg)
        Lab5.Text = "运单信息已保存.."
    End Sub

    ''' <summary>
    ''' Controls are cleared first, then empty values are written rather than keys removed. The next
    ''' LoadCfg therefore reads blanks and shows an empty slot. SelectedIndex -1 clears the combo
    ''' box selection.
    ''' </summary>
    Private Sub BtnDel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDel1.Click
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        Cb1.SelectedIndex = -1
        TxtSel1.Text = ""
        SaveINI("No1", "Comp", "", cfg)
        SaveINI("No1", "Sel", "", cfg)
        Lab1.Text = "运单记录已删除.."
    End Sub

    Private Sub BtnDel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel2.Click
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        Cb2.SelectedIndex = -1
        TxtSel2.Text = ""
        SaveINI("No2", "Comp", "", cfg)
        SaveINI("No2", "Sel", "", cfg)
        Lab2.Text = "运单记录已删除.."
    End Sub
    Private Sub BtnDel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel3.Click
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        Cb3.SelectedIndex = -1
        TxtSel3.Text = ""
        SaveINI("No3", "Comp", "", cfg)
        SaveINI("No3", "Sel", "", cfg)
        Lab3.Text = "运单记录已删除.."
    End Sub
    Private Sub BtnDel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel4.Click
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        Cb4.SelectedIndex = -1
        TxtSel4.Text = ""
        SaveINI("No4", "Comp", "", cfg)
        SaveINI("No4", "Sel", "", cfg)
        Lab4.Text = "运单记录已删除.."
    End Sub

    Private Sub BtnDel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel5.Click
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\Config.ini"
        Cb5.SelectedIndex = -1
        TxtSel5.Text = ""
        SaveINI("No5", "Comp", "", cfg)
        SaveINI("No5", "Sel", "", cfg)
        Lab5.Text = "运单记录已删除.."
    End Sub


    ''' <summary>
    ''' Reads all five slots, passing "" as the third argument of each GetINI call. Under On Error
    ''' Resume Next a failed read skips to the next line and leaves that control unchanged, so one
    ''' bad slot does not stop the others from loading.
    ''' </summary>
    Sub LoadCfg()
        On Error Resume Next
        Dim cfg As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & _
                            "\Config.ini"
        Cb1.Text = GetINI("No1", "comp", "", cfg)
        TxtSel1.Text = GetINI("No1", "Sel", "", cfg)
        Cb2.Text = GetINI("No2", "comp", "", cfg)
        TxtSel2.Text = GetINI("No2", "Sel", "", cfg)
        Cb3.Text = GetINI("No3", "comp", "", cfg)
        TxtSel3.Text = GetINI("No3", "Sel", "", cfg)
        Cb4.Text = GetINI("No4", "comp", "", cfg)
        TxtSel4.Text = GetINI("No4", "Sel", "", cfg)
        Cb5.Text = GetINI("No5", "comp", "", cfg)
        TxtSel5.Text = GetINI("No5", "Sel", "", cfg)
    End Sub

    Sub SetIcon()

        ' This file only marks that shortcuts were already made, and its contents are never read.
        Dim logPath As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\log.log"
        Dim logFile As New IO.FileInfo(logPath)
        ' When the marker exists the method returns before creating the shell object, so shortcuts
        ' are made once per user profile.
        If logFile.Exists Then

            Exit Sub

        End If

        ' The shell object is late-bound COM, so every member call below is resolved at run time.
        Dim shell As Object = CreateObject("WScript.Shell")
        Dim deskPath As String = shell.SpecialFolders("Desktop")
        Dim StartPath As String = shell.SpecialFolders("StartMenu")

        ' CreateShortcut only prepares an object for the given path, and nothing reaches disk
        ' until Save. An existing shortcut of the same name is replaced.
        Dim ln As Object = shell.CreateShortcut(deskPath + "\快递查询.lnk")
        Dim ln2 As Object = shell.CreateShortcut(StartPath + "\快递查询.lnk")
        With ln
            .Description = "快递查询"
            ' The ",0" suffix selects the first icon resource inside the executable.
            .IconLocation = Application.ExecutablePath & ",0"
            .TargetPath = Application.ExecutablePath
            ' WindowStyle 1 starts the program in a normal window.
            .WindowStyle = 1
            .WorkingDirectory = Application.StartupPath
            Call .Save()
        End With

        With ln2
            .Description = "快递查询"
            .IconLocation = Application.ExecutablePath & ",0"
            .TargetPath = Application.ExecutablePath
            .WindowStyle = 1
            .WorkingDirectory = Application.StartupPath
            Call .Save()
        End With

        ' The marker is written only after both shortcuts have saved. SetIcon has no error
        ' handler, so an earlier failure returns to the caller without the marker, and creation is
        ' tried again on the next launch. Close releases the handle at once so the file is not
        ' held open.
        File.Create(logPath).Close()

    End Sub

    ''' <summary>
    ''' On Error Resume Next makes a failed trim silent, so callers can invoke this at any point
    ''' without guarding it.
    ''' </summary>
    Sub CompressMemory()
        On Error Resume Next


        SetProcessWorkingSetSize(Diagnostics.Process.GetCurrentProcess.Handle, -1, -1)
    End Sub


    ''' <summary>
    ''' Every tab switch trims the working set again.
    ''' </summary>
    Private Sub Tab1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab1.SelectedIndexChanged

        CompressMemory()

    End Sub
End Class
