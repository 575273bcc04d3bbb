Imports CMM363.Parameter

Public Class UCCloud
    Public Shared CurrUC As UCCloud '当前控件
    <System.ComponentModel.Description("删除该控件时发生")> _
    Public Event DeleteMe As System.EventHandler
    Public Shared ReadOnly Property UHeight() As Integer
        Get
            ' Must match the designer height of 36.
            Return 36
        End Get
    End Property
    Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        cboComPort.Items.Clear()
        cboBit.Items.Clear()
        cboContrType.Items.Clear()
        ' Language is read once per row, so rows already built keep their labels.
        If Define.LanguageSoft = Define.Language.简体中文 Then
            cboComPort.Items.AddRange(ComPort_C)
            cboBit.Items.AddRange(Bit_C)
            btnDelete.Text = "删除"
            Button1.Text = "配置"
            其他ToolStripMenuItem.Text = "其他"
        Else
            cboComPort.Items.AddRange(ComPort_E)
            cboBit.Items.AddRange(Bit_E)
            btnDelete.Text = "Delete"
            Button1.Text = "Config"
            其他ToolStripMenuItem.Text = "Other"
        End If

        ' Both item arrays must be non-empty, or setting index 0 throws.
        cboComPort.SelectedIndex = 0
        cboBit.SelectedIndex = 0
        cboContrType.Text = "HGM6110"
        ' Menu items store their tags as strings, but this default is an Integer, so readers of
        ' Tag must convert it.
        cboContrType.Tag = 6000
        SetModuleType()

    End Sub
    Private Sub UCCloud_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If MsgBox(Info(info_Text.确定删除), MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, Info(info_Text.警告)) = MsgBoxResult.Ok Then
            ' The row must sit inside a parent when deleted, or this line throws.
            Me.Parent.Controls.Remove(Me)
            ' The row is already out of the parent, so handlers see the list without it and find
            ' Parent set to Nothing; Dispose comes last so handlers can still read this row's
            ' values.
            RaiseEvent DeleteMe(Me, e) '向父控件发出消息
            Me.Dispose()
        End If
    End Sub


    Private Sub chkGPS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGPS.CheckedChanged
        ' Manual coordinates are only disabled while GPS is used; their values are kept.
        nudJD.Enabled = Not chkGPS.Checked
        nudWD.Enabled = Not chkGPS.Checked
    End Sub
    ' 闪烁处理
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Clears the WS_CLIPCHILDREN style bit, so this row also paints the area under its
            ' child controls.
            cp.Style = cp.Style And (Not &H2000000)
            Return cp
        End Get
    End Property

    Private Sub TextBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseEnter
        ' Blank or space-only notes get no tooltip.
        If Trim(TextBox1.Text).Length > 0 Then
            ToolTip1.SetToolTip(TextBox1, TextBox1.Text)
        End If
    End Sub

    Private Sub TextBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseLeave
        ' Clears every tooltip held by ToolTip1, not just the note's.
        ToolTip1.RemoveAll()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub cboContrType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboContrType.KeyPress
        ' Typing is blocked so the text only ever comes from the menu, which SetModuleType matches
        ' exactly.
        e.Handled = True
    End Sub

    Private Sub cboContrType_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboContrType.MouseClick
        ' MousePosition is in screen coordinates, which is what Show(x, y) takes. The designer
        ' sets DropDownHeight to 1, so this menu stands in for the native list.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub HGM6XXX_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles HGM6XXX.DropDownItemClicked
        Me.cboContrType.Text = e.ClickedItem.Text
        Me.cboContrType.Tag = e.ClickedItem.Tag
        SetModuleType()
    End Sub

    Private Sub HGM7XXX_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles HGM7XXX.DropDownItemClicked
        Me.cboContrType.Text = e.ClickedItem.Text
        Me.cboContrType.Tag = e.ClickedItem.Tag
        SetModuleType()
    End Sub

    Private Sub HGM4XX_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles HGM4XX.DropDownItemClicked
        Me.cboContrType.Text = e.ClickedItem.Text
        Me.cboContrType.Tag = e.ClickedItem.Tag
        SetModuleType()
    End Sub

    Private Sub HGM91XXToolStripMenuItem_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles HGM91XXToolStripMenuItem.DropDownItemClicked, HGM92XXToolStripMenuItem.DropDownItemClicked, HGM93XXToolStripMenuItem.DropDownItemClicked, HGM94XXToolStripMenuItem.DropDownItemClicked, HGM95XXToolStripMenuItem.DropDownItemClicked, HGM96XXToolStripMenuItem.DropDownItemClicked
        Me.cboContrType.Text = e.ClickedItem.Text
        Me.cboContrType.Tag = e.ClickedItem.Tag
        SetModuleType()
    End Sub

    Private Sub 其他ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 其他ToolStripMenuItem.Click
        Me.cboContrType.Text = Me.其他ToolStripMenuItem.Text
        Me.cboContrType.Tag = Me.其他ToolStripMenuItem.Tag
        SetModuleType()
    End Sub

    Private Sub SetModuleType()
        Dim mTypeStr As String = cboContrType.Text

        ' Mapping goes by display text, so renaming a menu item changes its module type. For
        ' example, picking HGM9530 gives 2. The "Other" entry in either language falls to Case
        ' Else and gives 0.
        Select Case mTypeStr
            Case "HGM6120", "HGM7X20", "HGM420", "HGM9120", "HGM9220", "HGM9320", "HGM9420", "HGM9620"
                Me.ModuleType = 0
            Case "HGM6110", "HGM7X10", "HGM410", "HGM9210", "HGM9310", "HGM9410", "HGM9610"
                Me.ModuleType = 1
            Case "HGM9510", "HGM9530"
                Me.ModuleType = 2
            Case "HGM9520", "HGM9540"
                Me.ModuleType = 3
            Case "HGM9560"
                Me.ModuleType = 4
            Case "HGM9580"
                Me.ModuleType = 5
            Case Else
                Me.ModuleType = 0
        End Select
    End Sub

    Private _ModuleType As UShort

    Public Property ModuleType() As UShort
        Get
            Return _ModuleType
        End Get
        Set(ByVal value As UShort)
            _ModuleType = value
        End Set
    End Property
    Private _Speed As String

    Public Property Speed() As String
        Get
            Return _Speed
        End Get
        Set(ByVal value As String)
            _Speed = value
        End Set
    End Property
    Private _ACSystem As String

    Public Property ACSystem() As String
        Get
            Return _ACSystem
        End Get
        Set(ByVal value As String)
            _ACSystem = value
        End Set
    End Property
    Private _Voltage As String

    Public Property Voltage() As String
        Get
            Return _Voltage
        End Get
        Set(ByVal value As String)
            _Voltage = value
        End Set
    End Property
    Private _Frequency As String

    Public Property Frequency() As String
        Get
            Return _Frequency
        End Get
        Set(ByVal value As String)
            _Frequency = value
        End Set
    End Property
    Private _Current As String

    Public Property Current() As String
        Get
            Return _Current
        End Get
        Set(ByVal value As String)
            _Current = value
        End Set
    End Property
    Private _kW As String

    Public Property kW() As String
        Get
            Return _kW
        End Get
        Set(ByVal value As String)
            _kW = value
        End Set
    End Property

    Private Sub cboContrType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboContrType.TextChanged

    End Sub
End Class
