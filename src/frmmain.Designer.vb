<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmain))
        Me.Tab1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnDel1 = New System.Windows.Forms.Button()
        Me.BtnSave1 = New System.Windows.Forms.Button()
        Me.BtnCopy1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cb1 = New System.Windows.Forms.ComboBox()
        Me.TxtSel1 = New System.Windows.Forms.TextBox()
        Me.Web1 = New System.Windows.Forms.WebBrowser()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Lab2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnDel2 = New System.Windows.Forms.Button()
        Me.BtnSave2 = New System.Windows.Forms.Button()
        Me.BtnCopy2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Cb2 = New System.Windows.Forms.ComboBox()
        Me.TxtSel2 = New System.Windows.Forms.TextBox()
        Me.Web2 = New System.Windows.Forms.WebBrowser()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Lab3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BtnDel3 = New System.Windows.Forms.Button()
        Me.BtnSave3 = New System.Windows.Forms.Button()
        Me.BtnCopy3 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Cb3 = New System.Windows.Forms.ComboBox()
        Me.TxtSel3 = New System.Windows.Forms.TextBox()
        Me.Web3 = New System.Windows.Forms.WebBrowser()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Lab4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BtnDel4 = New System.Windows.Forms.Button()
        Me.BtnSave4 = New System.Windows.Forms.Button()
        Me.BtnCopy4 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Cb4 = New System.Windows.Forms.ComboBox()
        Me.TxtSel4 = New System.Windows.Forms.TextBox()
        Me.Web4 = New System.Windows.Forms.WebBrowser()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Lab5 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BtnDel5 = New System.Windows.Forms.Button()
        Me.BtnSave5 = New System.Windows.Forms.Button()
        Me.BtnCopy5 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Cb5 = New System.Windows.Forms.ComboBox()
        Me.TxtSel5 = New System.Windows.Forms.TextBox()
        Me.Web5 = New System.Windows.Forms.WebBrowser()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Webx = New System.Windows.Forms.WebBrowser()
        Me.Tab1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.TabPage1)
        Me.Tab1.Controls.Add(Me.TabPage2)
        Me.Tab1.Controls.Add(Me.TabPage3)
        Me.Tab1.Controls.Add(Me.TabPage4)
        Me.Tab1.Controls.Add(Me.TabPage5)
        Me.Tab1.HotTrack = True
        Me.Tab1.Location = New System.Drawing.Point(-1, 0)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(730, 385)
        Me.Tab1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(722, 359)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1#运单"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Web1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(716, 353)
        Me.Panel1.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lab1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.BtnDel1)
        Me.GroupBox1.Controls.Add(Me.BtnSave1)
        Me.GroupBox1.Controls.Add(Me.BtnCopy1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Cb1)
        Me.GroupBox1.Controls.Add(Me.TxtSel1)
        Me.GroupBox1.Location = New System.Drawing.Point(535, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(177, 344)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        '
        'Lab1
        '
        Me.Lab1.AutoSize = True
        Me.Lab1.ForeColor = System.Drawing.Color.Red
        Me.Lab1.Location = New System.Drawing.Point(20, 300)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(17, 12)
        Me.Lab1.TabIndex = 19
        Me.Lab1.Text = ".."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Location = New System.Drawing.Point(20, 319)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 12)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Provided By PrileVik "
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(8, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 44)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "保存运单信息后, 快易查启动时将自动载入待收快件信息, 免除您遗忘单号的烦恼."
        '
        'BtnDel1
        '
        Me.BtnDel1.Location = New System.Drawing.Point(8, 131)
        Me.BtnDel1.Name = "BtnDel1"
        Me.BtnDel1.Size = New System.Drawing.Size(66, 20)
        Me.BtnDel1.TabIndex = 11
        Me.BtnDel1.Text = "删除单号"
        Me.BtnDel1.UseVisualStyleBackColor = True
        '
        'BtnSave1
        '
        Me.BtnSave1.Location = New System.Drawing.Point(8, 93)
        Me.BtnSave1.Name = "BtnSave1"
        Me.BtnSave1.Size = New System.Drawing.Size(66, 20)
        Me.BtnSave1.TabIndex = 15
        Me.BtnSave1.Text = "保存单号"
        Me.BtnSave1.UseVisualStyleBackColor = True
        '
        'BtnCopy1
        '
        Me.BtnCopy1.Location = New System.Drawing.Point(80, 93)
        Me.BtnCopy1.Name = "BtnCopy1"
        Me.BtnCopy1.Size = New System.Drawing.Size(92, 58)
        Me.BtnCopy1.TabIndex = 10
        Me.BtnCopy1.Text = "复制至剪切板"
        Me.BtnCopy1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "快递公司"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "运单号"
        '
        'Cb1
        '
        Me.Cb1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb1.FormattingEnabled = True
        Me.Cb1.Items.AddRange(New Object() {"EMS", "申通", "圆通", "中通", "汇通", "E邮宝", "顺丰", "韵达", "宅急送", "E邮宝", "天天", "UPS", "A---------------", "AE", "安信达", "B---------------", "BHT", "百福东方", "C---------------", "COE", "D---------------", "DHL", "田德邦", "F---------------", "FedEx", "飞康达", "G---------------", "广东邮政", "能达速递", "挂号信 ", "J---------------", "京广", "佳吉", "佳怡", "急先达 ", "L---------------", "龙邦", "联邦快递", "联昊通 ", "Q---------------", "全一", "全晨", "全日通", "全峰快递", "S---------------", "速尔", "盛辉", "申通E物流", "三态", "T---------------", "TNT", "天地华宇", "特快专递", "X---------------", "新邦", "信丰", "鑫飞鸿", "星晨急便", "Y---------------", "优速", "运通", "源伟丰", "远成", "越丰", "亚风", "元智捷诚", "邮政国内包裹", "邮政快递", "Z---------------", "中铁快运", "中邮物流"})
        Me.Cb1.Location = New System.Drawing.Point(62, 23)
        Me.Cb1.Name = "Cb1"
        Me.Cb1.Size = New System.Drawing.Size(110, 20)
        Me.Cb1.TabIndex = 14
        Me.Cb1.UseWaitCursor = True
        '
        'TxtSel1
        '
        Me.TxtSel1.Location = New System.Drawing.Point(50, 55)
        Me.TxtSel1.Name = "TxtSel1"
        Me.TxtSel1.Size = New System.Drawing.Size(122, 21)
        Me.TxtSel1.TabIndex = 9
        '
        'Web1
        '
        Me.Web1.Location = New System.Drawing.Point(-5, 5)
        Me.Web1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web1.Name = "Web1"
        Me.Web1.ScrollBarsEnabled = False
        Me.Web1.Size = New System.Drawing.Size(540, 340)
        Me.Web1.TabIndex = 11
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(722, 359)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2#运单"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Web2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(716, 353)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Lab2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.BtnDel2)
        Me.GroupBox2.Controls.Add(Me.BtnSave2)
        Me.GroupBox2.Controls.Add(Me.BtnCopy2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Cb2)
        Me.GroupBox2.Controls.Add(Me.TxtSel2)
        Me.GroupBox2.Location = New System.Drawing.Point(535, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(177, 344)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        '
        'Lab2
        '
        Me.Lab2.AutoSize = True
        Me.Lab2.ForeColor = System.Drawing.Color.Red
        Me.Lab2.Location = New System.Drawing.Point(20, 300)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(17, 12)
        Me.Lab2.TabIndex = 19
        Me.Lab2.Text = ".."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Location = New System.Drawing.Point(20, 319)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 12)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Provided By PrileVik "
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Location = New System.Drawing.Point(8, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 44)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "保存运单信息后, 快易查启动时将自动载入待收快件信息, 免除您遗忘单号的烦恼."
        '
        'BtnDel2
        '
        Me.BtnDel2.Location = New System.Drawing.Point(8, 131)
        Me.BtnDel2.Name = "BtnDel2"
        Me.BtnDel2.Size = New System.Drawing.Size(66, 20)
        Me.BtnDel2.TabIndex = 11
        Me.BtnDel2.Text = "删除单号"
        Me.BtnDel2.UseVisualStyleBackColor = True
        '
        'BtnSave2
        '
        Me.BtnSave2.Location = New System.Drawing.Point(8, 93)
        Me.BtnSave2.Name = "BtnSave2"
        Me.BtnSave2.Size = New System.Drawing.Size(66, 20)
        Me.BtnSave2.TabIndex = 15
        Me.BtnSave2.Text = "保存单号"
        Me.BtnSave2.UseVisualStyleBackColor = True
        '
        'BtnCopy2
        '
        Me.BtnCopy2.Location = New System.Drawing.Point(80, 93)
        Me.BtnCopy2.Name = "BtnCopy2"
        Me.BtnCopy2.Size = New System.Drawing.Size(92, 58)
        Me.BtnCopy2.TabIndex = 10
        Me.BtnCopy2.Text = "复制至剪切板"
        Me.BtnCopy2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "快递公司"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "运单号"
        '
        'Cb2
        '
        Me.Cb2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb2.FormattingEnabled = True
        Me.Cb2.Items.AddRange(New Object() {"EMS", "申通", "圆通", "中通", "汇通", "E邮宝", "顺丰", "韵达", "宅急送", "E邮宝", "天天", "UPS", "A---------------", "AE", "安信达", "B---------------", "BHT", "百福东方", "C---------------", "COE", "D---------------", "DHL", "田德邦", "F---------------", "FedEx", "飞康达", "G---------------", "广东邮政", "能达速递", "挂号信 ", "J---------------", "京广", "佳吉", "佳怡", "急先达 ", "L---------------", "龙邦", "联邦快递", "联昊通 ", "Q---------------", "全一", "全晨", "全日通", "全峰快递", "S---------------", "速尔", "盛辉", "申通E物流", "三态", "T---------------", "TNT", "天地华宇", "特快专递", "X---------------", "新邦", "信丰", "鑫飞鸿", "星晨急便", "Y---------------", "优速", "运通", "源伟丰", "远成", "越丰", "亚风", "元智捷诚", "邮政国内包裹", "邮政快递", "Z---------------", "中铁快运", "中邮物流"})
        Me.Cb2.Location = New System.Drawing.Point(62, 23)
        Me.Cb2.Name = "Cb2"
        Me.Cb2.Size = New System.Drawing.Size(110, 20)
        Me.Cb2.TabIndex = 14
        Me.Cb2.UseWaitCursor = True
        '
        'TxtSel2
        '
        Me.TxtSel2.Location = New System.Drawing.Point(50, 55)
        Me.TxtSel2.Name = "TxtSel2"
        Me.TxtSel2.Size = New System.Drawing.Size(122, 21)
        Me.TxtSel2.TabIndex = 9
        '
        'Web2
        '
        Me.Web2.Location = New System.Drawing.Point(-5, 5)
        Me.Web2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Web2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web2.Name = "Web2"
        Me.Web2.ScrollBarsEnabled = False
        Me.Web2.Size = New System.Drawing.Size(540, 340)
        Me.Web2.TabIndex = 15
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(722, 359)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3#运单"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.Web3)
        Me.Panel3.Location = New System.Drawing.Point(3, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(761, 363)
        Me.Panel3.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Lab3)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.BtnDel3)
        Me.GroupBox3.Controls.Add(Me.BtnSave3)
        Me.GroupBox3.Controls.Add(Me.BtnCopy3)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Cb3)
        Me.GroupBox3.Controls.Add(Me.TxtSel3)
        Me.GroupBox3.Location = New System.Drawing.Point(535, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(177, 344)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        '
        'Lab3
        '
        Me.Lab3.AutoSize = True
        Me.Lab3.ForeColor = System.Drawing.Color.Red
        Me.Lab3.Location = New System.Drawing.Point(20, 300)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(17, 12)
        Me.Lab3.TabIndex = 19
        Me.Lab3.Text = ".."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.Location = New System.Drawing.Point(20, 319)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 12)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Provided By PrileVik "
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label11.Location = New System.Drawing.Point(8, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(164, 44)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "保存运单信息后, 快易查启动时将自动载入待收快件信息, 免除您遗忘单号的烦恼."
        '
        'BtnDel3
        '
        Me.BtnDel3.Location = New System.Drawing.Point(8, 131)
        Me.BtnDel3.Name = "BtnDel3"
        Me.BtnDel3.Size = New System.Drawing.Size(66, 20)
        Me.BtnDel3.TabIndex = 11
        Me.BtnDel3.Text = "删除单号"
        Me.BtnDel3.UseVisualStyleBackColor = True
        '
        'BtnSave3
        '
        Me.BtnSave3.Location = New System.Drawing.Point(8, 93)
        Me.BtnSave3.Name = "BtnSave3"
        Me.BtnSave3.Size = New System.Drawing.Size(66, 20)
        Me.BtnSave3.TabIndex = 15
        Me.BtnSave3.Text = "保存单号"
        Me.BtnSave3.UseVisualStyleBackColor = True
        '
        'BtnCopy3
        '
        Me.BtnCopy3.Location = New System.Drawing.Point(80, 93)
        Me.BtnCopy3.Name = "BtnCopy3"
        Me.BtnCopy3.Size = New System.Drawing.Size(92, 58)
        Me.BtnCopy3.TabIndex = 10
        Me.BtnCopy3.Text = "复制至剪切板"
        Me.BtnCopy3.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "快递公司"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 59)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "运单号"
        '
        'Cb3
        '
        Me.Cb3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb3.FormattingEnabled = True
        Me.Cb3.Items.AddRange(New Object() {"EMS", "申通", "圆通", "中通", "汇通", "E邮宝", "顺丰", "韵达", "宅急送", "E邮宝", "天天", "UPS", "A---------------", "AE", "安信达", "B---------------", "BHT", "百福东方", "C---------------", "COE", "D---------------", "DHL", "田德邦", "F---------------", "FedEx", "飞康达", "G---------------", "广东邮政", "能达速递", "挂号信 ", "J---------------", "京广", "佳吉", "佳怡", "急先达 ", "L---------------", "龙邦", "联邦快递", "联昊通 ", "Q---------------", "全一", "全晨", "全日通", "全峰快递", "S---------------", "速尔", "盛辉", "申通E物流", "三态", "T---------------", "TNT", "天地华宇", "特快专递", "X---------------", "新邦", "信丰", "鑫飞鸿", "星晨急便", "Y---------------", "优速", "运通", "源伟丰", "远成", "越丰", "亚风", "元智捷诚", "邮政国内包裹", "邮政快递", "Z---------------", "中铁快运", "中邮物流"})
        Me.Cb3.Location = New System.Drawing.Point(62, 23)
        Me.Cb3.Name = "Cb3"
        Me.Cb3.Size = New System.Drawing.Size(110, 20)
        Me.Cb3.TabIndex = 14
        Me.Cb3.UseWaitCursor = True
        '
        'TxtSel3
        '
        Me.TxtSel3.Location = New System.Drawing.Point(50, 55)
        Me.TxtSel3.Name = "TxtSel3"
        Me.TxtSel3.Size = New System.Drawing.Size(122, 21)
        Me.TxtSel3.TabIndex = 9
        '
        'Web3
        '
        Me.Web3.Location = New System.Drawing.Point(-5, 8)
        Me.Web3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Web3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web3.Name = "Web3"
        Me.Web3.ScrollBarsEnabled = False
        Me.Web3.Size = New System.Drawing.Size(540, 340)
        Me.Web3.TabIndex = 13
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(722, 359)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4#运单"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox4)
        Me.Panel4.Controls.Add(Me.Web4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(722, 359)
        Me.Panel4.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Lab4)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.BtnDel4)
        Me.GroupBox4.Controls.Add(Me.BtnSave4)
        Me.GroupBox4.Controls.Add(Me.BtnCopy4)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Cb4)
        Me.GroupBox4.Controls.Add(Me.TxtSel4)
        Me.GroupBox4.Location = New System.Drawing.Point(538, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(177, 344)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        '
        'Lab4
        '
        Me.Lab4.AutoSize = True
        Me.Lab4.ForeColor = System.Drawing.Color.Red
        Me.Lab4.Location = New System.Drawing.Point(20, 300)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(17, 12)
        Me.Lab4.TabIndex = 19
        Me.Lab4.Text = ".."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Enabled = False
        Me.Label14.Location = New System.Drawing.Point(20, 319)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(155, 12)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Provided By PrileVik "
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label15.Location = New System.Drawing.Point(8, 173)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(164, 44)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "保存运单信息后, 快易查启动时将自动载入待收快件信息, 免除您遗忘单号的烦恼."
        '
        'BtnDel4
        '
        Me.BtnDel4.Location = New System.Drawing.Point(8, 131)
        Me.BtnDel4.Name = "BtnDel4"
        Me.BtnDel4.Size = New System.Drawing.Size(66, 20)
        Me.BtnDel4.TabIndex = 11
        Me.BtnDel4.Text = "删除单号"
        Me.BtnDel4.UseVisualStyleBackColor = True
        '
        'BtnSave4
        '
        Me.BtnSave4.Location = New System.Drawing.Point(8, 93)
        Me.BtnSave4.Name = "BtnSave4"
        Me.BtnSave4.Size = New System.Drawing.Size(66, 20)
        Me.BtnSave4.TabIndex = 15
        Me.BtnSave4.Text = "保存单号"
        Me.BtnSave4.UseVisualStyleBackColor = True
        '
        'BtnCopy4
        '
        Me.BtnCopy4.Location = New System.Drawing.Point(80, 93)
        Me.BtnCopy4.Name = "BtnCopy4"
        Me.BtnCopy4.Size = New System.Drawing.Size(92, 58)
        Me.BtnCopy4.TabIndex = 10
        Me.BtnCopy4.Text = "复制至剪切板"
        Me.BtnCopy4.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "快递公司"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "运单号"
        '
        'Cb4
        '
        Me.Cb4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb4.FormattingEnabled = True
        Me.Cb4.Items.AddRange(New Object() {"EMS", "申通", "圆通", "中通", "汇通", "E邮宝", "顺丰", "韵达", "宅急送", "E邮宝", "天天", "UPS", "A---------------", "AE", "安信达", "B---------------", "BHT", "百福东方", "C---------------", "COE", "D---------------", "DHL", "田德邦", "F---------------", "FedEx", "飞康达", "G---------------", "广东邮政", "能达速递", "挂号信 ", "J---------------", "京广", "佳吉", "佳怡", "急先达 ", "L---------------", "龙邦", "联邦快递", "联昊通 ", "Q---------------", "全一", "全晨", "全日通", "全峰快递", "S---------------", "速尔", "盛辉", "申通E物流", "三态", "T---------------", "TNT", "天地华宇", "特快专递", "X---------------", "新邦", "信丰", "鑫飞鸿", "星晨急便", "Y---------------", "优速", "运通", "源伟丰", "远成", "越丰", "亚风", "元智捷诚", "邮政国内包裹", "邮政快递", "Z---------------", "中铁快运", "中邮物流"})
        Me.Cb4.Location = New System.Drawing.Point(62, 23)
        Me.Cb4.Name = "Cb4"
        Me.Cb4.Size = New System.Drawing.Size(110, 20)
        Me.Cb4.TabIndex = 14
        Me.Cb4.UseWaitCursor = True
        '
        'TxtSel4
        '
        Me.TxtSel4.Location = New System.Drawing.Point(50, 55)
        Me.TxtSel4.Name = "TxtSel4"
        Me.TxtSel4.Size = New System.Drawing.Size(122, 21)
        Me.TxtSel4.TabIndex = 9
        '
        'Web4
        '
        Me.Web4.Location = New System.Drawing.Point(-2, 8)
        Me.Web4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Web4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web4.Name = "Web4"
        Me.Web4.ScrollBarsEnabled = False
        Me.Web4.Size = New System.Drawing.Size(540, 340)
        Me.Web4.TabIndex = 17
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(722, 359)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5#运单"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.GroupBox5)
        Me.Panel5.Controls.Add(Me.Web5)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(722, 359)
        Me.Panel5.TabIndex = 10
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Lab5)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.BtnDel5)
        Me.GroupBox5.Controls.Add(Me.BtnSave5)
        Me.GroupBox5.Controls.Add(Me.BtnCopy5)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Cb5)
        Me.GroupBox5.Controls.Add(Me.TxtSel5)
        Me.GroupBox5.Location = New System.Drawing.Point(538, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(177, 344)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        '
        'Lab5
        '
        Me.Lab5.AutoSize = True
        Me.Lab5.ForeColor = System.Drawing.Color.Red
        Me.Lab5.Location = New System.Drawing.Point(20, 300)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(17, 12)
        Me.Lab5.TabIndex = 19
        Me.Lab5.Text = ".."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Enabled = False
        Me.Label18.Location = New System.Drawing.Point(20, 319)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(155, 12)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Provided By PrileVik "
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label19.Location = New System.Drawing.Point(8, 173)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(164, 44)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "保存运单信息后, 快易查启动时将自动载入待收快件信息, 免除您遗忘单号的烦恼."
        '
        'BtnDel5
        '
        Me.BtnDel5.Location = New System.Drawing.Point(8, 131)
        Me.BtnDel5.Name = "BtnDel5"
        Me.BtnDel5.Size = New System.Drawing.Size(66, 20)
        Me.BtnDel5.TabIndex = 11
        Me.BtnDel5.Text = "删除单号"
        Me.BtnDel5.UseVisualStyleBackColor = True
        '
        'BtnSave5
        '
        Me.BtnSave5.Location = New System.Drawing.Point(8, 93)
        Me.BtnSave5.Name = "BtnSave5"
        Me.BtnSave5.Size = New System.Drawing.Size(66, 20)
        Me.BtnSave5.TabIndex = 15
        Me.BtnSave5.Text = "保存单号"
        Me.BtnSave5.UseVisualStyleBackColor = True
        '
        'BtnCopy5
        '
        Me.BtnCopy5.Location = New System.Drawing.Point(80, 93)
        Me.BtnCopy5.Name = "BtnCopy5"
        Me.BtnCopy5.Size = New System.Drawing.Size(92, 58)
        Me.BtnCopy5.TabIndex = 10
        Me.BtnCopy5.Text = "复制至剪切板"
        Me.BtnCopy5.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "快递公司"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 12)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "运单号"
        '
        'Cb5
        '
        Me.Cb5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb5.FormattingEnabled = True
        Me.Cb5.Items.AddRange(New Object() {"EMS", "申通", "圆通", "中通", "汇通", "E邮宝", "顺丰", "韵达", "宅急送", "E邮宝", "天天", "UPS", "A---------------", "AE", "安信达", "B---------------", "BHT", "百福东方", "C---------------", "COE", "D---------------", "DHL", "田德邦", "F---------------", "FedEx", "飞康达", "G---------------", "广东邮政", "能达速递", "挂号信 ", "J---------------", "京广", "佳吉", "佳怡", "急先达 ", "L---------------", "龙邦", "联邦快递", "联昊通 ", "Q---------------", "全一", "全晨", "全日通", "全峰快递", "S---------------", "速尔", "盛辉", "申通E物流", "三态", "T---------------", "TNT", "天地华宇", "特快专递", "X---------------", "新邦", "信丰", "鑫飞鸿", "星晨急便", "Y---------------", "优速", "运通", "源伟丰", "远成", "越丰", "亚风", "元智捷诚", "邮政国内包裹", "邮政快递", "Z---------------", "中铁快运", "中邮物流"})
        Me.Cb5.Location = New System.Drawing.Point(62, 23)
        Me.Cb5.Name = "Cb5"
        Me.Cb5.Size = New System.Drawing.Size(110, 20)
        Me.Cb5.TabIndex = 14
        Me.Cb5.UseWaitCursor = True
        '
        'TxtSel5
        '
        Me.TxtSel5.Location = New System.Drawing.Point(50, 55)
        Me.TxtSel5.Name = "TxtSel5"
        Me.TxtSel5.Size = New System.Drawing.Size(122, 21)
        Me.TxtSel5.TabIndex = 9
        '
        'Web5
        '
        Me.Web5.Location = New System.Drawing.Point(-2, 8)
        Me.Web5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Web5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web5.Name = "Web5"
        Me.Web5.ScrollBarsEnabled = False
        Me.Web5.Size = New System.Drawing.Size(540, 340)
        Me.Web5.TabIndex = 11
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'Webx
        '
        Me.Webx.Location = New System.Drawing.Point(0, 370)
        Me.Webx.Margin = New System.Windows.Forms.Padding(0)
        Me.Webx.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Webx.Name = "Webx"
        Me.Webx.ScrollBarsEnabled = False
        Me.Webx.Size = New System.Drawing.Size(728, 90)
        Me.Webx.TabIndex = 1
        '
        'frmmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(726, 462)
        Me.Controls.Add(Me.Webx)
        Me.Controls.Add(Me.Tab1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmmain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "快易查-实用桌面快递查询客户端     Powered by 快递100"
        Me.Tab1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnDel1 As System.Windows.Forms.Button
    Friend WithEvents BtnSave1 As System.Windows.Forms.Button
    Friend WithEvents BtnCopy1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cb1 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtSel1 As System.Windows.Forms.TextBox
    Friend WithEvents Web1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Webx As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtnDel2 As System.Windows.Forms.Button
    Friend WithEvents BtnSave2 As System.Windows.Forms.Button
    Friend WithEvents BtnCopy2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Cb2 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtSel2 As System.Windows.Forms.TextBox
    Friend WithEvents Web2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents BtnDel3 As System.Windows.Forms.Button
    Friend WithEvents BtnSave3 As System.Windows.Forms.Button
    Friend WithEvents BtnCopy3 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Cb3 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtSel3 As System.Windows.Forms.TextBox
    Friend WithEvents Web3 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BtnDel4 As System.Windows.Forms.Button
    Friend WithEvents BtnSave4 As System.Windows.Forms.Button
    Friend WithEvents BtnCopy4 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Cb4 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtSel4 As System.Windows.Forms.TextBox
    Friend WithEvents Web4 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Lab5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BtnDel5 As System.Windows.Forms.Button
    Friend WithEvents BtnSave5 As System.Windows.Forms.Button
    Friend WithEvents BtnCopy5 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Cb5 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtSel5 As System.Windows.Forms.TextBox
    Friend WithEvents Web5 As System.Windows.Forms.WebBrowser

End Class
