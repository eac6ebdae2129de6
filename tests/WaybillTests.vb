''' <summary>
''' Saves a carrier and a number on each of the five tabs, then checks that a new start in the same
''' Home shows them again. It also checks that deleting tabs 1, 3 and 5 empties them at once and
''' after a restart, while tabs 2 and 4 keep their waybills.
''' </summary>
Public Class WaybillTests
    Inherits FormTest

    ''' <summary>
    ''' Entry i - 1 is the carrier picked on tab i, so SaveAll and AssertWaybill pair them the same
    ''' way.
    ''' </summary>
    Private Shared ReadOnly Carriers As String() = {"顺丰", "韵达", "宅急送", "E邮宝", "天天"}

    ' Picks a carrier and types a number on each tab, and saves them.
    Private Shared Sub SaveAll(ByVal form As Global.KuaiYiCha.frmmain)
        For i = 1 To 5
            form.Tab1.SelectedIndex = i - 1
            Find(Of ComboBox)(form, "Cb", i).SelectedItem = Carriers(i - 1)
            Find(Of TextBox)(form, "TxtSel", i).Text = "YD" & i
            Find(Of Button)(form, "BtnSave", i).PerformClick()
            Assert.Equal("运单信息已保存..", Find(Of Label)(form, "Lab", i).Text)
        Next
    End Sub

    ' Tab i shows the waybill SaveAll saved there, or an empty one.
    Private Shared Sub AssertWaybill(ByVal form As Global.KuaiYiCha.frmmain, ByVal i As Integer, ByVal saved As Boolean)
        ' Text is compared rather than SelectedItem, so a tab with no carrier is expected to read
        ' "".
        Assert.Equal(If(saved, Carriers(i - 1), ""), Find(Of ComboBox)(form, "Cb", i).Text)
        Assert.Equal(If(saved, "YD" & i, ""), Find(Of TextBox)(form, "TxtSel", i).Text)
    End Sub

    <Fact>
    Public Sub SavedWaybillsComeBackAtTheNextStart()
        Dim form = Start()
        SaveAll(form)
        form.Close()
        ' The second form starts with the same folders, so whatever it shows must come from what
        ' the first form stored.
        Dim again = Start()
        For i = 1 To 5
            AssertWaybill(again, i, True)
        Next
    End Sub

    <Fact>
    Public Sub DeletedWaybillIsGoneAtOnceAndAtTheNextStartWhileOthersStay()
        Dim form = Start()
        SaveAll(form)
        For Each i In {1, 3, 5}
            form.Tab1.SelectedIndex = i - 1
            Find(Of Button)(form, "BtnDel", i).PerformClick()
            AssertWaybill(form, i, False)
            Assert.Equal("运单记录已删除..", Find(Of Label)(form, "Lab", i).Text)
        Next
        form.Close()
        Dim again = Start()
        For i = 1 To 5
            ' i Mod 2 = 0 holds for tabs 2 and 4, the two left undeleted.
            AssertWaybill(again, i, i Mod 2 = 0)
        Next
    End Sub
End Class
