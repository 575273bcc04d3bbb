''' <summary>
''' Controls of the larger program that no CMM363-2G page shows, used as a hosting page would.
''' </summary>
Public Class UnhostedControlsTests
    <Fact>
    Public Sub ControllerTypePickedFromTheMenuGivesItsModuleType()
        Run(Sub()
                Using Host As New Form()
                    Dim Row As New UCCloud()
                    Host.Controls.Add(Row)
                    Host.Show()
                    Assert.Equal({"HGM6110", "1"}, {Row.cboContrType.Text, CStr(Row.ModuleType)})
                    Row.HGM9530ToolStripMenuItem.PerformClick()
                    Assert.Equal({"HGM9530", "2"}, {Row.cboContrType.Text, CStr(Row.ModuleType)})
                    Row.其他ToolStripMenuItem.PerformClick()
                    Assert.Equal(0, CInt(Row.ModuleType))
                    Dim Deleted As Boolean = False
                    AddHandler Row.DeleteMe, Sub() Deleted = Row.Parent Is Nothing
                    Answering(DialogResult.OK, AddressOf Row.btnDelete.PerformClick)
                    Assert.True(Deleted)
                    Assert.Empty(Host.Controls)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub MacPartsShowAsTwoHexDigitsAndTypedHexReadsBack()
        Run(Sub()
                Using Host As New Form()
                    Dim Mac As New MACAddr()
                    Host.Controls.Add(Mac)
                    Host.Show()
                    Mac.MAC1 = 10
                    Mac.MAC2 = &H1AB
                    Assert.Equal({"0A", "AB"}, {Mac.txtMAC1.Text, Mac.txtMAC2.Text})
                    Mac.txtMAC3.Text = "1f"
                    Assert.Equal(31, CInt(Mac.MAC3))
                End Using
            End Sub)
    End Sub
End Class
