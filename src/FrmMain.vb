Public Class FrmMain
    ''' <summary>
    ''' Key of the tree node whose page is open, so that a new language can open it again.
    ''' </summary>
    Private OpenKey As String
    Private Status As info_Text = info_Text.未连接

#Region "窗体控制"
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainWindow = Me
        SysInit()
        COM.BaudRate = _BaudRate
        PortToolStripComboBox.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        PortToolStripComboBox.Items.Add("USB")
        PortToolStripComboBox.SelectedItem = ComPort
        ' Choosing a port from the list connects, the saved one again too; showing it at start does
        ' not.
        AddHandler PortToolStripComboBox.DropDownClosed, AddressOf PortChosen
        Linguister()
    End Sub

    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveConfig()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        OpenKey = e.Node.Name
        ContrConfig.TreeViewEvents(e)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        CancelFlag = True
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            FileToolStripMenuItem.Text = "文件"
            NewToolStripMenuItem.Text = "新建"
            OpenToolStripMenuItem.Text = "打开"
            SaveToolStripMenuItem.Text = "保存"
            PrintToolStripMenuItem.Text = "打印"
            PrintLabelToolStripMenuItem.Text = "打印标签"
            ExitToolStripMenuItem.Text = "退出"
            ComToolStripMenuItem.Text = "通讯"
            ReadToolStripMenuItem.Text = "读取配置"
            WriteToolStripMenuItem.Text = "写入配置"
            ModelToolStripMenuItem.Text = "型号"
            LanguageToolStripMenuItem.Text = "语言"
            Button1.Text = "取消"
        Else
            FileToolStripMenuItem.Text = "File"
            NewToolStripMenuItem.Text = "New"
            OpenToolStripMenuItem.Text = "Open"
            SaveToolStripMenuItem.Text = "Save"
            PrintToolStripMenuItem.Text = "Print"
            PrintLabelToolStripMenuItem.Text = "Print Label"
            ExitToolStripMenuItem.Text = "Exit"
            ComToolStripMenuItem.Text = "Communication"
            ReadToolStripMenuItem.Text = "Read Config"
            WriteToolStripMenuItem.Text = "Write Config"
            ModelToolStripMenuItem.Text = "Model"
            LanguageToolStripMenuItem.Text = "Language"
            Button1.Text = "Cancel"
        End If
        ChineseToolStripMenuItem.Checked = (LanguageSoft = Language.简体中文)
        EnglishToolStripMenuItem.Checked = Not ChineseToolStripMenuItem.Checked
        ShowStatus(Status)
    End Sub

    Private Sub ShowStatus(ByVal Text As info_Text)
        Status = Text
        Label2.Text = "  " & Info(Text)
        If Text = info_Text.已连接 Then Label2.Text &= "  " & ContrConfig.ModuleName & "  " & ContrConfig.ModuleVer
    End Sub

    ''' <summary>
    ''' Runs a read or write off the UI thread while the window goes on answering, and returns its
    ''' result.
    ''' </summary>
    Private Function RunOffUI(ByVal Job As Func(Of Boolean)) As Boolean
        Dim Result As Boolean
        Dim Worker As New Threading.Thread(Sub() Result = Job())
        MenuStrip1.Enabled = False
        TreeView1.Enabled = False
        Worker.Start()
        Do While Worker.IsAlive
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        MenuStrip1.Enabled = True
        TreeView1.Enabled = True
        Return Result
    End Function

    ''' <summary>
    ''' The open page takes its values from ContrConfig again.
    ''' </summary>
    Private Sub RefreshPage()
        ReadWriteFlag = _ReadWriteFlag.读配置
        UI_Set_fr_From()
        ReadWriteFlag = _ReadWriteFlag.无动作
    End Sub
#End Region

#Region "通讯"
    Private Sub PortChosen(ByVal sender As Object, ByVal e As System.EventArgs)
        If PortToolStripComboBox.SelectedIndex < 0 Then Exit Sub
        If Connect(PortToolStripComboBox.Text) AndAlso MsgBox(Info(info_Text.通讯已连接是否读取配置), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Info(info_Text.提示)) = MsgBoxResult.Yes Then
            ReadFromModule()
        End If
    End Sub

    ''' <summary>
    ''' Opens the port and reads the module's name and version. Only a module of the current model
    ''' counts as connected.
    ''' </summary>
    Friend Function Connect(ByVal Port As String) As Boolean
        ComPort = Port
        USB_Com = (Port = "USB")
        If Not (OpenCom() AndAlso RunOffUI(AddressOf ContrConfig.ReadMoudleInfo)) Then
            ShowStatus(info_Text.通讯失败)
            Return False
        End If
        ShowStatus(info_Text.已连接)
        If ContrConfig.ModuleName <> ContrConfig.Name Then
            MsgBox(Info(info_Text.请选择正确的模块型号), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Return False
        End If
        Return True
    End Function

    Private Sub ReadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReadToolStripMenuItem.Click
        ReadFromModule()
    End Sub

    Friend Function ReadFromModule() As Boolean
        If Not RunOffUI(AddressOf ContrConfig.ReadConfigs) Then
            SetProgressBarValue(-1)
            MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Return False
        End If
        RefreshPage()
        MsgBox(Info(info_Text.读取配置完成), MsgBoxStyle.Information, Info(info_Text.提示))
        Return True
    End Function

    Private Sub WriteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WriteToolStripMenuItem.Click
        If MsgBox(Info(info_Text.确认将配置写入模块_非专业人员请勿操作), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Info(info_Text.提示)) = MsgBoxResult.Yes Then
            WriteToModule()
        End If
    End Sub

    ''' <summary>
    ''' Takes in the open page's edits and writes what differs from the module; a failure offers
    ''' to write again.
    ''' </summary>
    Friend Sub WriteToModule()
        ReadWriteFlag = _ReadWriteFlag.写配置
        UI_Set_fr_From()
        ReadWriteFlag = _ReadWriteFlag.无动作
        CancelFlag = False
        UI_Set_Exitbutton(True)
        Dim Done As Boolean = RunOffUI(AddressOf ContrConfig.WriteConfigs)
        UI_Set_Exitbutton(False)
        SetProgressBarValue(-1)
        If Done Then
            MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
        ElseIf Frm_Rewrite.ShowDialog() = DialogResult.OK Then
            WriteToModule()
        End If
    End Sub
#End Region

#Region "文件"
    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        If MsgBox(Info(info_Text.新建), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Info(info_Text.提示)) = MsgBoxResult.Yes Then
            ContrConfig.InitConfigs()
            RefreshPage()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Using Dialog As New OpenFileDialog With {.Filter = "*.hgm|*.hgm"}
            If Dialog.ShowDialog() = DialogResult.OK Then OpenFile(Dialog.FileName)
        End Using
    End Sub

    Friend Sub OpenFile(ByVal FileName As String)
        If LoadConfigs(FileName) Then RefreshPage()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Using Dialog As New SaveFileDialog With {.Filter = "*.hgm|*.hgm", .DefaultExt = "hgm"}
            If Dialog.ShowDialog() = DialogResult.OK Then SaveTo(Dialog.FileName)
        End Using
    End Sub

    Friend Sub SaveTo(ByVal FileName As String)
        Dim Saved As Boolean
        Try
            Saved = SaveFile(FileName)
        Catch ex As Exception
            Saved = False
        End Try
        MsgBox(Info(IIf(Saved, info_Text.文件保存成功, info_Text.文件保存失败)), MsgBoxStyle.Information, Info(info_Text.提示))
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
#End Region

#Region "型号、语言"
    Private Sub CMM3663GToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMM3663GToolStripMenuItem.Click
        ReadWriteFlag = _ReadWriteFlag.更换型号
        Define.fr.Close()
        ReadWriteFlag = _ReadWriteFlag.无动作
        OpenKey = Nothing
        Label1.Text = ""
        ContrConfig = New SG363_2G
        ContrConfig.LoadTree(TreeView1)
    End Sub

    Private Sub ChineseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChineseToolStripMenuItem.Click
        SetLanguage(Language.简体中文)
    End Sub

    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        SetLanguage(Language.英文)
    End Sub

    ''' <summary>
    ''' The tree, the main window and the open page follow the new language.
    ''' </summary>
    Friend Sub SetLanguage(ByVal Lang As Language)
        Dim Key As String = OpenKey
        LanguageSoft = Lang
        ContrConfig.LoadTree(TreeView1)
        InitConTypeKeyValues()
        Linguister()
        If Key IsNot Nothing Then TreeView1.SelectedNode = TreeView1.Nodes.Find(Key, True)(0)
    End Sub
#End Region

#Region "打印"
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Prepare()
    End Sub

    Private Sub PrintLabelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintLabelToolStripMenuItem.Click
        ReadPrintConfig()
        If PrinterPara.打印机名称 = "" Then
            MsgBox(Info(info_Text.请选择打印机), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Exit Sub
        End If
        PrintLabel(InputBox("ID", PrintLabelToolStripMenuItem.Text, BarCode))
    End Sub

    ''' <summary>
    ''' Prints the label of an ID: its QR code at the error-correction level 纠错率 (0-3: L, M, Q, H)
    ''' and the ID as text, 打印张数 copies on the printer and paper of the print settings. An empty
    ''' ID prints nothing.
    ''' </summary>
    Friend Sub PrintLabel(ByVal ID As String)
        If Trim(ID) = "" Then Exit Sub
        BarCode = Trim(ID)
        Try
            Using Data As QRCoder.QRCodeData = New QRCoder.QRCodeGenerator().CreateQrCode(BarCode, CType(Val(PrinterPara.纠错率), QRCoder.QRCodeGenerator.ECCLevel)),
                  Image As Bitmap = New QRCoder.QRCode(Data).GetGraphic(10),
                  Label As New Printing.PrintDocument()
                Label.PrinterSettings.PrinterName = PrinterPara.打印机名称
                Label.PrinterSettings.Copies = PrinterPara.打印张数
                Label.DefaultPageSettings.PaperSize = New Printing.PaperSize("Label", PrinterPara.纸张宽度, PrinterPara.纸张高度)
                Label.DefaultPageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
                AddHandler Label.PrintPage, Sub(Sender As Object, Page As Printing.PrintPageEventArgs) PrinterBarCode(Image, BarCode, Page)
                Label.Print()
            End Using
        Catch ex As Exception
            MsgBox(Info(info_Text.打印发生错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End Try
    End Sub
#End Region
End Class
