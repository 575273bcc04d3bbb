Public Class ConnectionTests
    <Fact>
    Public Sub ConnectReadsThePageFromTheControllerAndWriteSendsItsEdits()
        Run(Sub()
                Dim Registers As String = UseController("2100 1000", "2101 800")
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "负载")
                Assert.True(Main.Connect("USB"))
                Assert.Equal("已连接  CMM363-2G  V1.2", Main.Label2.Text.Trim())
                Assert.Equal({Info(info_Text.读取配置完成)}, Answering(DialogResult.OK, Sub() Main.ReadFromModule()))
                Dim Page As Frm_Load_SG636_2G = Define.fr
                Assert.Equal(800L, Page.EditConfig_2.CValue)
                Page.EditConfig_3.CValue = 555
                Assert.Equal({Info(info_Text.模块配置写入完成)}, Answering(DialogResult.OK, AddressOf Main.WriteToModule))
                Assert.Contains("2102 555", IO.File.ReadAllLines(Registers))
                Assert.Contains("2101 800", IO.File.ReadAllLines(Registers))
            End Sub)
    End Sub

    <Fact>
    Public Sub NoControllerFailsLinkReadAndWriteAndAnotherModuleAsksForTheRightModel()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                Environment.SetEnvironmentVariable("CMM363_REGISTERS", IO.Path.Combine(IO.Path.GetTempPath(), "no-controller", "registers.txt"))
                Assert.False(Main.Connect("USB"))
                Assert.Equal(Info(info_Text.通讯失败), Main.Label2.Text.Trim())
                Assert.Equal({Info(info_Text.读取数据失败)}, Answering(DialogResult.OK, Sub() Assert.False(Main.ReadFromModule())))
                Dim Offers As Integer = 0
                OnDialog(Of Frm_Rewrite)(Sub(Rewrite)
                                             Offers += 1
                                             If Offers = 1 Then Rewrite.OK_Button.PerformClick() Else Rewrite.Cancel_Button.PerformClick()
                                         End Sub, AddressOf Main.WriteToModule)
                Assert.Equal(2, Offers)
                UseController("0 22616")
                Assert.Equal({Info(info_Text.请选择正确的模块型号)}, Answering(DialogResult.OK, Sub() Assert.False(Main.Connect("USB"))))
            End Sub)
    End Sub
End Class
