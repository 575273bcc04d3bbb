Public Class MainWindowTests
    <Fact>
    Public Sub StartBuildsTheTreeInTheSettingsLanguageAndChecksTheModel()
        Run(Sub()
                CMM363.My.MySettings.Default.Language = Define.Language.英文
                Dim Main As FrmMain = MainForm()
                SysInit()
                Assert.Equal(New String() {"Module", "Module Monitoring"}, (From N As TreeNode In Main.TreeView1.Nodes Select N.Text).ToArray())
                Assert.Equal("Flexible Sensor 2", Main.TreeView1.Nodes.Find("可编程传感器2", True)(0).Text)
                Assert.True(Main.CMM3663GToolStripMenuItem.Checked)
                Assert.False(Main.CMM366ETToolStripMenuItem.Enabled)
                CMM363.My.MySettings.Default.Language = Define.Language.简体中文
                SysInit()
                Assert.Equal("模块配置", Main.TreeView1.Nodes(0).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PageEditsAreKeptWhenAnotherNodeIsChosenAndComeBack()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "负载")
                Dim Page As Frm_Load_SG636_2G = Define.fr
                Assert.Equal(CLng(Initvalue_SG363_2G.InitValue_Load(1)), Page.EditConfig_2.CValue)
                Page.EditConfig_2.CValue = 1234
                ChooseNode(Main, "电池电压")
                Assert.Equal(1234, CInt(ContrConfig.BigConfigList(6).ConfigList(1).IndataValue))
                ChooseNode(Main, "负载")
                Assert.Equal(1234L, CType(Define.fr, Frm_Load_SG636_2G).EditConfig_2.CValue)
                ChooseNode(Main, "模块设置")
                CType(Define.fr, Frm_Module_SG363_2G).ComboBox1.SelectedIndex = 3
                ChooseNode(Main, "负载")
                ChooseNode(Main, "模块设置")
                Assert.Equal(3, CType(Define.fr, Frm_Module_SG363_2G).ComboBox1.SelectedIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub LanguageRelabelsTheTreeAndReopensThePage()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "负载")
                CType(Define.fr, Frm_Load_SG636_2G).EditConfig_2.CValue = 321
                Main.SetLanguage(Define.Language.英文)
                Assert.Equal("Load", Define.fr.Text)
                Assert.Equal("File", Main.FileToolStripMenuItem.Text)
                Assert.Equal(321L, CType(Define.fr, Frm_Load_SG636_2G).EditConfig_2.CValue)
                Main.SetLanguage(Define.Language.简体中文)
                Assert.Equal("负载", Main.TreeView1.SelectedNode.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingTheModelAgainStartsAFreshConfigurationWithoutThePagesEdits()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "负载")
                CType(Define.fr, Frm_Load_SG636_2G).EditConfig_2.CValue = 999
                Main.CMM3663GToolStripMenuItem.PerformClick()
                Assert.Equal(Initvalue_SG363_2G.InitValue_Load(1), ContrConfig.BigConfigList(6).ConfigList(1).IndataValue)
                Assert.True(Main.CMM3663GToolStripMenuItem.Checked)
            End Sub)
    End Sub
End Class
