''' <summary>
''' The sensor curve dialog. The page fills CurveDefine before it opens; choosing a curve here sets
''' CurveDefine.Curve_Index, which the page takes back. A user-defined curve (index 1 resistance,
''' index 2 4-20 mA) has eight points in the Sensor block (block 7): for sensor 1 the inputs in
''' entries 17-24 and the readings in 25-32, for sensor 2 the inputs in 54-61 and the readings in
''' 62-69. Inputs are in hundredths of an ohm or milliampere. OK keeps the points; Cancel keeps the
''' old points and curve.
''' </summary>
Public Class Frm_Curve
    Private OldIndex As Byte

    Private Function InputEdit(ByVal I As Integer) As NumericUpDown
        Return Panel1.Controls("NumericUpDown" & (I + 1))
    End Function

    Private Function ReadingEdit(ByVal I As Integer) As NumericUpDown
        Return Panel1.Controls("NumericUpDown" & (I + 9))
    End Function

    ''' <summary>
    ''' First entry of the sensor's eight inputs; its readings follow eight entries on.
    ''' </summary>
    Private Function FirstEntry() As Integer
        Return IIf(CurveDefine.Sensor_ID = 1, 17, 54)
    End Function

    Private Sub Frm_Curve_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        OldIndex = CurveDefine.Curve_Index
        Me.Text = CurveDefine.Curve_Name
        Select Case CurveDefine.Curve_Type
            Case _Curve_Type.温度
                AddComboItems(ComboBox1, Temperature_C, Temperature_E)
            Case _Curve_Type.油压
                AddComboItems(ComboBox1, Pressure_C, Pressure_E)
            Case Else
                AddComboItems(ComboBox1, Percentage_C, Percentage_E)
        End Select
        With ContrConfig.BigConfigList(7)
            For I As Integer = 0 To 7
                InputEdit(I).Value = .ConfigList(FirstEntry() + I).IndataValue / 100D
                ReadingEdit(I).Value = .ConfigList(FirstEntry() + 8 + I).IndataValue
            Next
        End With
        Linguister()
        ComboBox1.SelectedIndex = CurveDefine.Curve_Index
        ShowCurve()
    End Sub

    Private Sub Linguister()
        Dim Unit As String = Choose(CurveDefine.Curve_Type + 1, "°C", "kPa", "%")
        Dim InUnit As String = IIf(CurveDefine.Curve_Index = 2, "mA", "Ω")
        If LanguageSoft = Language.简体中文 Then
            Label1.Text = "曲线类型"
            Label2.Text = "输入(" & InUnit & ")"
            Label3.Text = "读数(" & Unit & ")"
            OK_Button.Text = "确定"
            Cancel_Button.Text = "取消"
        Else
            Label1.Text = "Curve"
            Label2.Text = "Input(" & InUnit & ")"
            Label3.Text = "Reading(" & Unit & ")"
            OK_Button.Text = "OK"
            Cancel_Button.Text = "Cancel"
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        CurveDefine.Curve_Index = ComboBox1.SelectedIndex
        CurveDefine.Curve_Name = ComboBox1.Text
        CurveDefine.Curve_User = (ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 2)
        If ComboBox1.SelectedIndex = 2 Then
            CurveDefine.Curve_DefineName = _Curve_DefineName.自定义4_20mA
        ElseIf ComboBox1.SelectedIndex = 1 Then
            CurveDefine.Curve_DefineName = _Curve_DefineName.自定义电阻曲线
        End If
        Linguister()
        ShowCurve()
    End Sub

    ''' <summary>
    ''' Only a user-defined curve has points here; a fixed curve is neither edited nor drawn.
    ''' </summary>
    Private Sub ShowCurve()
        Panel1.Enabled = CurveDefine.Curve_User
        If CurveDefine.Curve_User Then
            ReDim DisCurve.Points(7)
            For I As Integer = 0 To 7
                DisCurve.Points(I) = New Point(InputEdit(I).Value * 100, ReadingEdit(I).Value)
            Next
        Else
            DisCurve.Points = Nothing
        End If
        PictureBox1.Invalidate()
    End Sub

    Private Sub Point_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown6.ValueChanged, NumericUpDown7.ValueChanged, NumericUpDown8.ValueChanged, NumericUpDown9.ValueChanged, NumericUpDown10.ValueChanged, NumericUpDown11.ValueChanged, NumericUpDown12.ValueChanged, NumericUpDown13.ValueChanged, NumericUpDown14.ValueChanged, NumericUpDown15.ValueChanged, NumericUpDown16.ValueChanged
        If Me.Visible Then ShowCurve()
    End Sub

    ''' <summary>
    ''' Draws the points as a line, scaled to the box with the inputs across and the readings up.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If DisCurve.Points Is Nothing Then Exit Sub
        Dim MaxX As Integer = Math.Max(1, DisCurve.Points.Max(Function(P) P.X))
        Dim MaxY As Integer = Math.Max(1, DisCurve.Points.Max(Function(P) P.Y))
        Dim W As Single = PictureBox1.ClientSize.Width - 20
        Dim H As Single = PictureBox1.ClientSize.Height - 20
        Dim Drawn() As PointF = (From P In DisCurve.Points Select New PointF(10 + P.X * W / MaxX, 10 + H - P.Y * H / MaxY)).ToArray()
        e.Graphics.DrawLines(Pens.Blue, Drawn)
        For Each P As PointF In Drawn
            e.Graphics.FillEllipse(Brushes.Red, P.X - 3, P.Y - 3, 6, 6)
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If CurveDefine.Curve_User Then
            With ContrConfig.BigConfigList(7)
                For I As Integer = 0 To 7
                    .ConfigList(FirstEntry() + I).IndataValue = InputEdit(I).Value * 100
                    .ConfigList(FirstEntry() + 8 + I).IndataValue = ReadingEdit(I).Value
                Next
            End With
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Frm_Curve_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then CurveDefine.Curve_Index = OldIndex
    End Sub
End Class
