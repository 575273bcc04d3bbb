Public Class CommunicationPagesTests
    <Fact>
    Public Sub GatewayShowsTheStoredTextsAndWritesTheTypedOnes()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                With ContrConfig.BigConfigList(0).ConfigList
                    .Item(0).IndataValue = AscW("北"c)
                    .Item(1).IndataValue = AscW("京"c)
                    .Item(20).IndataValue = &H7468
                    .Item(21).IndataValue = &H70
                    .Item(58).IndataValue = 9001
                End With
                ChooseNode(Main, "网关设置")
                Dim Page As Frm_GateWay_SG363_2G = Define.fr
                Assert.Equal("北京", Page.TextBox1.Text)
                Assert.Equal("htp", Page.TextBox2.Text)
                Assert.Equal(9001D, Page.NumericUpDown1.Value)
                Page.TextBox1.Text = "上海站"
                Page.TextBox3.Text = "admin"
                Page.NumericUpDown1.Value = 8000
                ChooseNode(Main, "GPS")
                With ContrConfig.BigConfigList(0).ConfigList
                    Assert.Equal({AscW("上"c), AscW("海"c), AscW("站"c), 0}, (From C In .Take(4) Select CInt(C.IndataValue)).ToArray())
                    Assert.Equal({&H6461, &H696D, &H6E, 0}, (From C In .Skip(40).Take(4) Select CInt(C.IndataValue)).ToArray())
                    Assert.Equal(8000, CInt(.Item(58).IndataValue))
                End With
            End Sub)
    End Sub

    <Fact>
    Public Sub NonAsciiTextIsRefusedAndTheStoredTextStays()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "网关设置")
                Dim Page As Frm_GateWay_SG363_2G = Define.fr
                Page.TextBox2.Text = "http://a.cn"
                ChooseNode(Main, "GSM")
                CType(Define.fr, Frm_GSM_SG363_2G).TextBox1.Text = "网络"
                Assert.Equal({Info(info_Text.包含非法字符)}, Answering(DialogResult.OK, Sub() ChooseNode(Main, "网关设置")))
                Assert.Equal("", AsciiToChar(ContrConfig.BigConfigList(2).ConfigList, 40, 3))
                Page = Define.fr
                Page.TextBox2.Text = "http://例子.cn"
                Assert.Equal({Info(info_Text.包含非法字符)}, Answering(DialogResult.OK, Sub() ChooseNode(Main, "GPS")))
                Assert.Equal("http://a.cn", AsciiToChar(ContrConfig.BigConfigList(0).ConfigList, 40, 20))
            End Sub)
    End Sub

    <Fact>
    Public Sub GpsShowsSignedCoordinatesAndTakesThemOnlyWhileGpsIsOff()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                With ContrConfig.BigConfigList(1).ConfigList
                    ' -122.419416 degrees is &HF8B40728 in millionths, low word first.
                    .Item(1).IndataValue = &H728
                    .Item(2).IndataValue = &HF8B4
                End With
                ChooseNode(Main, "GPS")
                Dim Page As Frm_GPS_SG363_2G = Define.fr
                Assert.Equal(-122.419416D, Page.NumericUpDown1.Value)
                Page.NumericUpDown2.Value = -33.5D
                Page.CheckBox1.Checked = True
                Assert.False(Page.NumericUpDown1.Enabled)
                ChooseNode(Main, "GSM")
                With ContrConfig.BigConfigList(1).ConfigList
                    Assert.Equal(1, CInt(.Item(0).IndataValue))
                    Assert.Equal(-33500000, CU16toInt32(.Item(4).IndataValue, .Item(3).IndataValue))
                End With
            End Sub)
    End Sub

    <Fact>
    Public Sub GsmShowsTheApnAndWritesThePinWhileEnabled()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                CharToAscii(ContrConfig.BigConfigList(2).ConfigList, 40, 3, "cmnet")
                ChooseNode(Main, "GSM")
                Dim Page As Frm_GSM_SG363_2G = Define.fr
                Assert.Equal("cmnet", Page.TextBox1.Text)
                Assert.False(Page.NumericUpDown1.Enabled)
                Page.CheckBox2.Checked = True
                Assert.True(Page.NumericUpDown1.Enabled)
                Page.NumericUpDown1.Value = 4321
                Page.TextBox3.Text = "+8613800"
                ChooseNode(Main, "输出口")
                With ContrConfig.BigConfigList(2)
                    Assert.Equal({1, 4321}, {CInt(.ConfigList(1).IndataValue), CInt(.ConfigList(2).IndataValue)})
                    Assert.Equal("+8613800", AsciiToChar(.ConfigList, 20, 33))
                End With
            End Sub)
    End Sub

    <Fact>
    Public Sub OutputShowsTheActiveTypeAndFunction()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ContrConfig.BigConfigList(3).ConfigList(1).IndataValue = 12
                ChooseNode(Main, "输出口")
                Dim Page As Frm_Output_SG363_2G = Define.fr
                Assert.Equal(Para_SG363_2G.Output_C(12), Page.ComboBox2.Text)
                Page.ComboBox1.SelectedIndex = 1
                Page.ComboBox2.SelectedIndex = 29
                ChooseNode(Main, "GSM")
                Assert.Equal({1, 29}, (From C In ContrConfig.BigConfigList(3).ConfigList Select CInt(C.IndataValue)).ToArray())
            End Sub)
    End Sub
End Class
