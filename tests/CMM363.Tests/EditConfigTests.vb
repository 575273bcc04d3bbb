Public Class EditConfigTests
    <Fact>
    Public Sub StoredValueIsShownDividedByTheScaleAndReadBackInStoredUnits()
        Run(Sub()
                Dim Edit As New EditConfig_ With {.CNTScale = 10, .CNumPoint = 1, .CNumIncrement = 0.1, .CNumMax = 75, .CNumMin = 10}
                Dim Changes As Integer = 0
                AddHandler Edit.CValueChange, Sub() Changes += 1
                Edit.CValue = 500
                Assert.Equal(50D, Edit.NumericUpDown1.Value)
                Edit.NumericUpDown1.Value = 45.5D
                Assert.Equal(455L, Edit.CValue)
                Assert.Equal(2, Changes)
                Assert.Throws(Of ArgumentOutOfRangeException)(Sub() Edit.CValue = 800)
            End Sub)
    End Sub

    <Fact>
    Public Sub TimeStyleShowsTheValueAsTimeByItsUnit()
        Run(Sub()
                Dim Edit As New EditConfig_ With {.CNumMax = 600000, .CUnit = "min", .CViewStyle = EditConfig_.CVType.显示时间}
                Edit.CValue = 1500
                Assert.Equal("1d 1h ", Edit.LabelView.Text)
                Edit.CUnit = "s"
                Assert.Equal("25min ", Edit.LabelView.Text)
            End Sub)
    End Sub
End Class
