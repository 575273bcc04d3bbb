Public Class MonitorTests
    <Fact>
    Public Sub LiveBlockIsShownWithTheAlarmNamesOfItsStatusWords()
        Run(Sub()
                UseController("5012 5", "5014 512", "5006 65531")
                Dim Main As FrmMain = MainForm()
                ContrConfig.BigConfigList(7).ConfigList(37).IndataValue = 1
                Assert.True(Main.Connect("USB"))
                ChooseNode(Main, "模块监控")
                Dim Page As Frm_Monitor_SG363_2G = Define.fr
                Assert.Equal("123456", Page.lblModuleID.Text)
                WaitFor(Function() Page.lblVolt.Text <> "")
                Assert.Equal({"230 V", "50.0 Hz", "12.34 A", "24.1 V", "85°C , 185°F", "-5°C , 23°F", "12h 34min "},
                             {Page.lblVolt.Text, Page.lblFreq.Text, Page.lblCurrent.Text, Page.lblBattery.Text, Page.lblSensor1.Text, Page.lblSensor2.Text, Page.lblRunTime.Text})
                Assert.Equal({"停机报警:发电过频报警停机", "停机报警:发电过压停机", "警告报警:传感器2开路警告"}, Page.ListBox1.Items.Cast(Of String)().Select(Function(S) S.Replace(" ", "")).ToArray())
                ChooseNode(Main, "负载")
                Assert.False(ComTimer.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub WithoutALinkThePageShowsNoValues()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                Environment.SetEnvironmentVariable("CMM363_REGISTERS", IO.Path.Combine(IO.Path.GetTempPath(), "no-controller", "registers.txt"))
                Main.Connect("USB")
                ChooseNode(Main, "模块监控")
                Dim Page As Frm_Monitor_SG363_2G = Define.fr
                Dim Seen As Date = Now.AddSeconds(2.5)
                WaitFor(Function() Now > Seen)
                Assert.Equal("", Page.lblVolt.Text & Page.lblModuleID.Text)
                Assert.Equal(0, Page.ListBox1.Items.Count)
            End Sub)
    End Sub
End Class
