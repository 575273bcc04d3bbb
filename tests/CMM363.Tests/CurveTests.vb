Public Class CurveTests
    <Fact>
    Public Sub OkKeepsTheEditedPointsInTheSensorsOwnEntries()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                For Each Sensor In {New With {.Node = "可编程传感器1", .First = 17}, New With {.Node = "可编程传感器2", .First = 54}}
                    ChooseNode(Main, Sensor.Node)
                    Dim Curve As ComboBox = Define.fr.Controls.Find("ComboBox2", True)(0)
                    Curve.SelectedIndex = 1
                    Dim Drawn() As Point = Nothing
                    OnDialog(Of Frm_Curve)(Sub(Dialog)
                                               Dialog.NumericUpDown1.Value = 1.5D
                                               Dialog.NumericUpDown9.Value = 135
                                               Drawn = DisCurve.Points
                                               Dialog.OK_Button.PerformClick()
                                           End Sub, AddressOf CType(Define.fr.Controls.Find("Button1", True)(0), Button).PerformClick)
                    Assert.Equal(New Point(150, 135), Drawn(0))
                    Assert.Equal(150, CInt(ContrConfig.BigConfigList(7).ConfigList(Sensor.First).IndataValue))
                    Assert.Equal(135, CInt(ContrConfig.BigConfigList(7).ConfigList(Sensor.First + 8).IndataValue))
                    Assert.Equal(1, Curve.SelectedIndex)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelKeepsTheOldPointsAndCurveAndAnotherCurveIsTakenByThePage()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "可编程传感器1")
                Dim Page As Frm_Sensor1_SG636_2G = Define.fr
                Page.ComboBox2.SelectedIndex = 1
                OnDialog(Of Frm_Curve)(Sub(Dialog)
                                           Dialog.NumericUpDown9.Value = 135
                                           Dialog.ComboBox1.SelectedIndex = 2
                                           Dialog.Cancel_Button.PerformClick()
                                       End Sub, AddressOf Page.Button1.PerformClick)
                Assert.Equal(Initvalue_SG363_2G.InitValue_Sensor(25), ContrConfig.BigConfigList(7).ConfigList(25).IndataValue)
                Assert.Equal(1, Page.ComboBox2.SelectedIndex)
                OnDialog(Of Frm_Curve)(Sub(Dialog)
                                           Dialog.ComboBox1.SelectedIndex = 4
                                           Assert.Null(DisCurve.Points)
                                           Assert.False(Dialog.Panel1.Enabled)
                                           Dialog.OK_Button.PerformClick()
                                       End Sub, AddressOf Page.Button1.PerformClick)
                Assert.Equal(4, Page.ComboBox2.SelectedIndex)
            End Sub)
    End Sub
End Class
