Public Class GenPagesTests
    <Fact>
    Public Sub VoltagePageShowsVoltsOfTheRatedVoltageAndWritesItsEntries()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                With ContrConfig.BigConfigList(5).ConfigList
                    .Item(10).IndataValue = 0
                    .Item(11).IndataValue = 110
                End With
                ChooseNode(Main, "发电机电压")
                Dim Page As Frm_Gen_Voltage = Define.fr
                Assert.False(Page.CheckBox2.Checked)
                Assert.False(Page.Panel3.Enabled)
                Assert.Equal("110%(253V)", Page.EditConfig_4.CView)
                Page.EditConfig_9.CValue = 7
                Page.EditConfig_10.CValue = 82
                ChooseNode(Main, "发电机频率")
                Assert.Equal({7, 82}, {CInt(ContrConfig.BigConfigList(5).ConfigList(17).IndataValue), CInt(ContrConfig.BigConfigList(5).ConfigList(19).IndataValue)})
            End Sub)
    End Sub

    <Fact>
    Public Sub FrequencyPageShowsHertzOfTheRatedFrequencyAndWritesItsEntries()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ContrConfig.BigConfigList(5).ConfigList(35).IndataValue = 90
                ChooseNode(Main, "发电机频率")
                Dim Page As Frm_Gen_Frequency = Define.fr
                Assert.Equal("90%(45.0Hz)", Page.EditConfig_10.CView)
                Page.CheckBox1.Checked = False
                Page.EditConfig_2.CValue = 108
                ChooseNode(Main, "发电机电压")
                Assert.Equal({0, 108}, {CInt(ContrConfig.BigConfigList(5).ConfigList(22).IndataValue), CInt(ContrConfig.BigConfigList(5).ConfigList(24).IndataValue)})
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangedRatedVoltageChangesTheShownVolts()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "发电机选项")
                CType(Define.fr, Frm_GenOptions_SG363_2G).EditConfig_2.CValue = 400
                ChooseNode(Main, "发电机电压")
                Assert.Equal("120%(480V)", CType(Define.fr, Frm_Gen_Voltage).EditConfig_1.CView)
            End Sub)
    End Sub
End Class
