' The forms share one X display and one process environment, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts frmmain as the program does, with data, desktop and start-menu folders of the test's
' own, which it removes afterwards.
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Home As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly forms As New List(Of Form)

    Protected Sub New()
        For Each name In {"XDG_CONFIG_HOME", "XDG_DATA_HOME", "XDG_DESKTOP_DIR"}
            Environment.SetEnvironmentVariable(name, IO.Path.Combine(Home, name))
        Next
    End Sub

    ' Makes the main form as the start makes it, and shows it, which runs its Load.
    Protected Function Start() As Global.KuaiYiCha.frmmain
        Dim form = New Starter().CreateMainForm()
        forms.Add(form)
        form.Show()
        Return Assert.IsType(Of Global.KuaiYiCha.frmmain)(form)
    End Function

    Protected Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String, ByVal i As Integer) As T
        Return CType(form.Controls.Find(name & i, True)(0), T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In forms
            form.Dispose()
        Next
        IO.Directory.Delete(Home, True)
    End Sub

    Private Class Starter
        Inherits Global.KuaiYiCha.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class
End Class
