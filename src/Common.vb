' Holds the program-wide helpers behind the main form. SysInit and SaveConfig load and store the
' settings. SaveFile and LoadConfigs write and read the ContrConfig groups as an XML file. OpenCom
' and ReadWriteData move controller registers over a serial port or USB HID, checked by the CRC-16
' that Calc_CRC and ShiftR keep in the shared CRCH/CRCL pair. The remaining functions turn raw
' 16-bit register words into display text, LED and switch images, or packed ASCII and Unicode
' strings and back. SysInit must run first, because it creates ContrConfig, fills the tree and
' sets the language, and later calls depend on these.
Imports System.IO
Imports System.Xml

Module Common
    ''' <summary>
    ''' If reading any setting throws, the catch ignores all stored settings and uses defaults:
    ''' address 1, COM1, 9600 baud, and a language taken from the UI culture. InitConTypeKeyValues
    ''' runs after either path, so its OTHER label follows the language chosen here.
    ''' </summary>
    Public Sub SysInit()
        Try
            ' Val returns 0 for text that is not a number rather than throwing, so a bad number
            ' here does not reach the catch.
            ModAddr = Val(My.Settings.ModAddr)
            LanguageSoft = Val(My.Settings.Language)
            ContrConfig = New SG363_2G
            ContrConfig.LoadTree(FrmMain.TreeView1)
            ComPort = My.Settings.ComPort
            OperatePW(0, 0) = My.Settings.User1
            OperatePW(0, 1) = My.Settings.User2
            OperatePW(1, 0) = My.Settings.Admin
            _BaudRate = Val(My.Settings.波特率)
        Catch ex As Exception
            ContrConfig = New SG363_2G
            ContrConfig.LoadTree(FrmMain.TreeView1)
            ModAddr = 1
            ComPort = "COM1"
            _BaudRate = 9600
            '默认中文
            If Mid(System.Threading.Thread.CurrentThread.CurrentUICulture.CompareInfo.Name, 1, 2) = "zh" Then
                LanguageSoft = Language.简体中文
            Else
                LanguageSoft = Language.英文
            End If
        End Try
        InitConTypeKeyValues()
    End Sub
    ''' <summary>
    ''' The baud rate is taken from COM.BaudRate rather than _BaudRate, so the stored value is the
    ''' one the open port is using.
    ''' </summary>
    Public Sub SaveConfig()
        My.Settings.ModName = ContrConfig.Name
        My.Settings.ModAddr = ModAddr
        My.Settings.Language = LanguageSoft
        My.Settings.ComPort = ComPort
        My.Settings.User1 = OperatePW(0, 0)
        My.Settings.User2 = OperatePW(0, 1)
        My.Settings.Admin = OperatePW(1, 0)
        My.Settings.波特率 = COM.BaudRate
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Returns False without writing unless the name has at least 5 characters and ends in ".hgm",
    ''' in any letter case. For example, "a.HGM" passes: its length is 5 and Mid gives ".HGM".
    ''' XmlWriter exceptions are not caught here and reach the caller.
    ''' </summary>
    Public Function SaveFile(FileName As String) As Boolean
        Dim EmNum As Integer = 0
        SaveFile = False
        If Len(FileName) < 5 Then Exit Function
        If LCase(Mid(FileName, Len(FileName) - 3, 4)) <> ".hgm" Then Exit Function
        ' ReadWriteFlag is set to 写配置 only while UI_Set_fr_From runs, and it returns to 无动作 before
        ' any XML is written.
        ReadWriteFlag = _ReadWriteFlag.写配置
        UI_Set_fr_From()
        ReadWriteFlag = _ReadWriteFlag.无动作
        Dim setting As New XmlWriterSettings
        setting.Indent = True
        ' Layout is Controller, then Info (Version and ConName), then Config, with one element per
        ' group and one child per item. The children are named N0001, N0002 and so on by position
        ' and carry the value in a Value attribute. LoadConfigs ignores the child names and
        ' matches by order only.
        Using writer As XmlWriter = XmlWriter.Create(FileName, setting)
            writer.WriteStartElement("Controller")
            writer.WriteStartElement("Info")
            writer.WriteElementString("Version", Application.ProductVersion)
            writer.WriteElementString("ConName", ContrConfig.Name)
            writer.WriteEndElement()
            writer.WriteStartElement("Config")
            For Each ConfigClass In ContrConfig.BigConfigList
                writer.WriteStartElement(ConfigClass.Name)
                EmNum = 0
                For Each [Class] In ConfigClass.ConfigList
                    EmNum = EmNum + 1
                    ' Format gives "N0001" for the first item; from 10000 on, the number widens to
                    ' five digits.
                    writer.WriteStartElement("N" & Format(EmNum, "0000"))
                    writer.WriteAttributeString("Value", [Class].IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.Flush()
            ' Set only after every element has been written and flushed, so an exception part-way
            ' leaves the result False.
            SaveFile = True
        End Using
    End Function
    Private Sub WriteConfig(ByVal writer As XmlWriter, strName As String, PY As Short, Count As Integer)

    End Sub
    ''' <summary>
    ''' The file is accepted only if its ConName text, trimmed, equals ContrConfig.Name. For each
    ''' group, the first element anywhere with the group's name supplies values by child order to
    ''' ConfigList indexes 0, 1, 2 and so on. Any exception, such as a missing file, bad XML, or a
    ''' missing ConName, group or Value, ends in the catch with a message and False. Groups handled
    ''' before the failure keep their new values.
    ''' </summary>
    Public Function LoadConfigs(ByVal FileName As String) As Boolean
        Dim EmNum As Integer = 0
        Dim xmlDoc As New XmlDocument()
        Try
            Dim RootNode As XmlNode
            Dim SStr As String
            xmlDoc.Load(FileName)
            ' SelectSingleNode returns Nothing when ConName is absent; reading InnerText then
            ' throws, and control goes to the catch.
            RootNode = xmlDoc.SelectSingleNode("//ConName")
            SStr = Trim(RootNode.InnerText)
            If SStr <> ContrConfig.Name Then
                MsgBox(Info(info_Text.文件类型错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
                LoadConfigs = False
                Exit Function
            End If
            For Each ConfigClass In ContrConfig.BigConfigList
                RootNode = xmlDoc.SelectSingleNode("//" & ConfigClass.Name)
                EmNum = 0
                ' Surplus children are cut off by the check below. When there are fewer children
                ' than items, the remaining items keep their current values.
                For Each node As XmlNode In RootNode.ChildNodes
                    ' Val turns attribute text that is not a number into 0 instead of failing.
                    ConfigClass.ConfigList.Item(EmNum).IndataValue = Val(node.Attributes("Value").Value)
                    EmNum = EmNum + 1
                    If EmNum >= ConfigClass.ConfigList.Count Then Exit For
                Next
            Next
            LoadConfigs = True
            Exit Function
        Catch ex As Exception
            MsgBox(Info(info_Text.打开文件时出错), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            LoadConfigs = False
            Exit Function
        Finally
            ' Finally runs even after the Exit Function statements in the Try and Catch blocks.
            xmlDoc = Nothing
        End Try
    End Function
    Private Sub RConfig(ByVal xmlDoc As XmlDocument, strName As String, PY As Short, Count As Integer)

    End Sub
    ''' <summary>
    ''' Any language value other than Simplified Chinese picks the English table.
    ''' </summary>
    Public Function Info(ByVal inftxt As Parameter.info_Text) As String
        If LanguageSoft = Language.简体中文 Then
            Info = info_Text_C(inftxt)
        Else
            Info = info_Text_E(inftxt)
        End If
    End Function
    ''' <summary>
    ''' When ComPort is "USB", the serial port is closed and success is reported without opening
    ''' anything. A port already open under the same name is reused; one open under another name is
    ''' closed and reopened. Any error goes to L0, which closes the port, shows the error text and
    ''' sets Com_Err.
    ''' </summary>
    Public Function OpenCom() As Boolean
        On Error GoTo L0
        If ComPort = "USB" Then
            If COM.IsOpen Then COM.Close()
            Com_Err = False
            OpenCom = True
            Exit Function
        End If

        If COM.IsOpen Then

            If COM.PortName <> ComPort Then
                COM.Close()
            Else
                Com_Err = False
                OpenCom = True
                Exit Function
            End If
        End If
        ' After a failed open, the same port name is not tried again until ComPort changes or
        ' Com_Err is cleared. For example, if COM3 failed before and ComPort is still COM3, the
        ' result is False and no message is shown.
        If Com_Err And COM.PortName = ComPort Then
            OpenCom = False
            Exit Function
        End If

        COM.PortName = ComPort
        COM.Open()
        Com_Err = False
        OpenCom = True
        Exit Function
L0:
        COM.Close()
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        Com_Err = True
        OpenCom = False
    End Function
    ''' <summary>
    ''' Sends an 8-byte request: address, function, start address high and low, count high and low,
    ''' CRC low, CRC high. It then waits for a reply of ByteNum bytes, checks the reply's CRC and
    ''' unpacks the data into the shared InData as big-endian words starting at PyAddr. ComData_Err
    ''' is set from the result.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt16, ByVal DataLeng As UInt16, Optional ByVal ByteNum As UInt16 = 0) As Boolean
        '   USB 通讯协议
        ' 01H, 03H, 地址, 长度 CRCL(V5), CRCH ，长度不能大于 60 个 WORD
        '01H, 04H, 地址, 长度 CRCL(V5), CRCH ，长度不能大于 60 个 WORD
        '01H, 10H, 地址, 长度,,,,,, CRCL(V5), CRCH ，长度不能大于 60 个 WORD
        Dim RData() As Byte, i, DL, BL, Clength As UInt16
        Dim PyAddr As UInt16
        Dim Retries As Short
        Dim DataStart As Byte
        ReadWriteData = False
        PyAddr = 0 : DL = 0
        ' Retries is the budget for the whole call. It is not reset between chunks, so three
        ' failed attempts in total end the call.
        Retries = 3
        ' DataStart is the index in the reply where the data bytes begin; the cases below change
        ' it.
        DataStart = 3
        On Error GoTo L6
        Com_Hold = True
        Do
            '是否为USB 通讯
            If USB_Com Then
                Clength = 93
                If YzCode = 255 Then
                    YzCode = 0
                End If
                YzCode = YzCode + 1
                Addr = YzCode
            Else
                Clength = 120
            End If
            '确定长度
            If DataLeng > Clength And FunNum = &H3 Then
                BL = Clength
            Else
                BL = DataLeng
            End If
            Do
                ReadWriteData = False
                If Com_Err Then GoTo L6
                '确定通讯包总长度
                If ByteNum = 0 Then
                    If FunNum = &H1 Then
                        If BL <= 8 Then
                            ByteNum = 6
                        ElseIf BL > 8 And BL <= 16 Then
                            ByteNum = 7
                        Else
                            ByteNum = (BL \ 8) + IIf(BL Mod 8 <> 0, 1, 0) + 5
                        End If
                        DL = ByteNum - 5
                        DataStart = 3
                    ElseIf FunNum = &H3 Or FunNum = &H4 Then
                        ByteNum = BL * 2 + 5
                        DL = ByteNum - 5
                        DataStart = 3
                    ElseIf FunNum = &H5 Then
                        ByteNum = 8
                        DL = ByteNum - 6
                        DataStart = 4
                    ElseIf FunNum = &H6 Then
                        ByteNum = 8
                        DL = ByteNum - 6
                        DataStart = 4
                    End If
                Else
                    ' When the caller gives ByteNum, 0CH replies are read from index 2 with 4
                    ' bytes of overhead, and all other functions from index 3 with 5 bytes of
                    ' overhead.
                    If FunNum = &HC Then
                        DL = ByteNum - 4
                        DataStart = 2
                    Else
                        DL = ByteNum - 5
                        DataStart = 3
                    End If
                End If
                ReDim RData(7)
                RData(0) = Addr
                RData(1) = FunNum
                RData(2) = (StartAddr + PyAddr) >> 8
                RData(3) = (StartAddr + PyAddr) And &HFF
                RData(4) = BL >> 8
                RData(5) = BL And &HFF
                CRCH = &HFF
                CRCL = &HFF
                Calc_CRC(RData(0))
                Calc_CRC(RData(1))
                Calc_CRC(RData(2))
                Calc_CRC(RData(3))
                Calc_CRC(RData(4))
                Calc_CRC(RData(5))
                RData(6) = CRCL
                RData(7) = CRCH
                If USB_Com Then
                    ' A failed USB write goes straight to L6 without using any retries.
                    If USB_HID.WriteReport(RData) = 0 Then GoTo L6

                Else
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    ' Both buffers are emptied before sending, so leftover bytes from an earlier
                    ' exchange cannot be counted as this reply.
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(RData, 0, 8)
                End If
L0:
                ' If the function code is not one the length cases know and the caller passed no
                ' ByteNum, the request is sent and no reply is read.
                If ByteNum = 0 Then Exit Function
                ReDim RData(ByteNum - 1)
                ' A fixed 200 ms pause comes first. After it, polling runs up to 20,000,000 ticks,
                ' which is 2 s at 100 ns per tick.
                Threading.Thread.Sleep(200)
                Dim Tick_Begin As Long
                Tick_Begin = Now.Ticks
                If USB_Com Then
                    Do
                        ' Both a successful read and a timeout go to L1, so over USB the CRC check
                        ' alone decides whether the reply counts.
                        If USB_HID.ReadReport(RData) Then GoTo L1
                        Threading.Thread.Sleep(20)
                        If Now.Ticks - Tick_Begin > 20000000 Then GoTo L1
                    Loop
                Else
                    ' The serial path busy-waits until exactly ByteNum bytes are buffered. A
                    ' different count after 2 s uses one retry, and Continue Do sends the request
                    ' again.
                    Do While COM.BytesToRead <> ByteNum
                        If Now.Ticks - Tick_Begin > 20000000 Then Exit Do
                    Loop
                End If
                If COM.BytesToRead = ByteNum Then
                    COM.Read(RData, 0, ByteNum)
                Else
                    Retries = Retries - 1
                    If Retries <= 0 Then GoTo L6
                    Continue Do
                End If
L1:
                CRCH = &HFF
                CRCL = &HFF
                ' The CRC covers every byte except the last two, and is then compared with the
                ' reply's trailing low byte and high byte.
                For i = 0 To ByteNum - 3
                    Calc_CRC(RData(i))
                Next i
                If DL > 1 Then
                    ' InData grows so it can hold (DL+1)\2 words at offset PyAddr, and Preserve
                    ' keeps earlier chunks. For example, with DL = 20 and PyAddr = 120, the upper
                    ' bound becomes 129.
                    ReDim Preserve InData((DL + 1) \ 2 - 1 + PyAddr)
                    If RData(ByteNum - 2) = CRCL And RData(ByteNum - 1) = CRCH Then
                        For i = 0 To DL - 1 Step 2
                            InData(i / 2 + PyAddr) = RData(i + DataStart)
                            InData(i / 2 + PyAddr) = (InData(i / 2 + PyAddr) << 8) + RData(i + DataStart + 1)
                        Next i
                        ReadWriteData = True
                    End If
                ElseIf DL = 1 Then
                    ReDim Preserve InData(0)
                    If RData(ByteNum - 2) = CRCL And RData(ByteNum - 1) = CRCH Then
                        InData(0) = RData(DataStart)
                        ReadWriteData = True
                    End If
                End If
                If ReadWriteData Then Exit Do
                ' A CRC mismatch also uses one retry, and the inner loop then sends the request
                ' again.
                Retries = Retries - 1
                If Retries <= 0 Then GoTo L6
            Loop
            ' The next 03H chunk starts Clength words further on. ByteNum is reset so the reply
            ' length is worked out again for the new BL.
            If DataLeng > Clength And FunNum <> &H1 And FunNum <> &H5 And FunNum <> &H6 Then
                PyAddr = PyAddr + Clength
                DataLeng = DataLeng - Clength
                ByteNum = 0
            Else
                Exit Do
            End If
        Loop
' Normal completion, running out of retries, and errors caught by On Error all arrive here.
L6:
        If ReadWriteData = False Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        Com_Hold = False
    End Function
    ''' <summary>
    ''' Adds one byte to the 16-bit CRC held in CRCH:CRCL, using the reflected polynomial A001H (A0
    ''' to the high byte, 01 to the low byte), as in Modbus RTU. Callers set both bytes to FFH
    ''' before the first byte.
    ''' </summary>
    Public Sub Calc_CRC(ByVal Va As Byte)
        Dim i As Integer
        CRCL = CRCL Xor Va
        For i = 0 To 7
            If ((CRCL And 1) = 1) Then
                Call ShiftR(CRCH, CRCL)
                CRCH = CRCH Xor &HA0
                CRCL = CRCL Xor 1
            Else
                Call ShiftR(CRCH, CRCL)
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Shifts the 16-bit pair VH:VL right by one bit, moving VH's low bit into VL's top bit. For
    ''' example, VH = 01H and VL = 02H give VH = 00H and VL = 81H.
    ''' </summary>
    Public Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        VL = VL \ 2
        If (VH And 1) = 1 Then
            VL = VL Or &H80
        End If
        VH = VH \ 2
    End Sub
    Public WithEvents Tmr_Rxd As New System.Timers.Timer
    ''' <summary>
    ''' The timer disables itself, so the flag is raised once for each time the timer is enabled.
    ''' Elapsed comes on a thread-pool thread because no SynchronizingObject is set here.
    ''' </summary>
    Public Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Elapsed
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub

    ''' <summary>
    ''' Reads the unsigned bits as two's complement; for example, 4294967295 gives -1.
    ''' </summary>
    Public Function Cint32(ByVal Data As UInt32) As Int32
        If Data >= 2147483648 Then
            Cint32 = Data - 4294967296
        Else
            Cint32 = Data
        End If
    End Function
    ''' <summary>
    ''' Reverses Cint32; for example, -1 gives 4294967295.
    ''' </summary>
    Public Function CUint32(ByVal Data As Int32) As UInt32
        If Data < 0 Then
            CUint32 = 4294967296 + Data
        Else
            CUint32 = Data
        End If
    End Function
    ''' <summary>
    ''' For example, 65535 gives -1 and 32768 gives -32768.
    ''' </summary>
    Public Function Cint16(ByVal Data As UInt16) As Int16
        If Data >= 32768 Then
            Cint16 = Data - 65536
        Else
            Cint16 = Data
        End If
    End Function
    ''' <summary>
    ''' For example, -2 gives 65534.
    ''' </summary>
    Public Function Cuint16(ByVal Data As Int16) As UInt16
        If Data < 0 Then
            Cuint16 = 65536 + Data
        Else
            Cuint16 = Data
        End If
    End Function
    ''' <summary>
    ''' The top bit selects the scale. For example, 1234 gives "12.34", while 34002 (top bit plus
    ''' 1234) gives "123.4".
    ''' </summary>
    Public Function Calc_Current(ByVal Data As UInt16) As String
        If Data < 32768 Then
            Calc_Current = Format(Data / 100, "0.00")
        Else
            Calc_Current = Format((Data And &H7FFF) / 10, "0.0")
        End If
    End Function
    Public Function BitState(ByVal Data As UInt16, ByVal D As UInt16) As Boolean
        ' D is taken mod 16, so D = 17 tests bit 1.
        BitState = IIf(((Data >> (D Mod 16)) And 1) = 1, True, False)
    End Function
    Public Sub SetLed(ByVal N As UInt16, ByVal N1 As UInt16, ByRef Pic As PictureBox, Optional IsShow As Boolean = False)
        ' A cleared bit with IsShow changes only the image to the unlit one and leaves Visible as
        ' it was; without IsShow, the picture is hidden.
        If BitState(N, N1) Then
            Pic.Visible = True
            Pic.Image = My.Resources.LED亮
        Else
            If IsShow Then
                Pic.Image = My.Resources.Green_Ulight
            Else
                Pic.Visible = False
            End If
        End If
    End Sub
    Public Sub SetInput(ByVal N As UInt16, ByVal N1 As UInt16, ByRef Pic As PictureBox)
        If BitState(N, N1) Then
            Pic.Image = My.Resources.开关_合
        Else
            Pic.Image = My.Resources.开关_断
        End If
    End Sub
    ''' <summary>
    ''' For example, 999 gives "9.99", 1234 gives "12.3" and 12345 gives "123", because integer
    ''' division drops the remainder.
    ''' </summary>
    Public Function Calc_Point(ByVal Data As UInt16) As String
        If Data <= 999 Then
            Calc_Point = Format(Data / 100, "0.00")
        ElseIf Data <= 9999 Then
            Calc_Point = Format(Data / 100, "0.0")
        ElseIf Data <= 99999 Then
            Calc_Point = Data \ 100
        Else
            Calc_Point = "--"
        End If
    End Function
    ''' <summary>
    ''' The drop-down width becomes the widest trimmed item text, plus the scrollbar width when
    ''' there are more items than MaxDropDownItems. It never shrinks below the current
    ''' DropDownWidth. An exception while measuring keeps the widest value found so far.
    ''' </summary>
    Public Sub SetCombobox_DroplistWidth(ByVal Com As ComboBox)
        Dim w, MaxWidth As Short
        Dim hScrollBars As Integer
        Dim Font As System.Drawing.Font
        Dim g As System.Drawing.Graphics

        MaxWidth = Com.DropDownWidth
        w = 0

        Font = Com.Font
        g = Com.CreateGraphics

        hScrollBars = IIf(Com.Items.Count > Com.MaxDropDownItems, System.Windows.Forms.SystemInformation.VerticalScrollBarWidth, 0)

        Try
            For Each S As String In Com.Items
                If Not S Is Nothing Then
                    w = g.MeasureString(S.ToString().Trim, Font).Width + hScrollBars
                    If MaxWidth < w Then MaxWidth = w
                End If
            Next
            Com.DropDownWidth = MaxWidth
        Catch ex As Exception
            Com.DropDownWidth = MaxWidth
        End Try
        g.Dispose()
    End Sub
    ''' <summary>
    ''' For example, 1500 gives "1d 1h ": the zero minutes are left out, and a trailing space stays.
    ''' </summary>
    Public Function DisplayTime_min(ByVal mins As Integer) As String
        If mins = 0 Then Return "0min"
        Dim day, hour, minute As Integer
        minute = mins Mod 60
        hour = (mins \ 60) Mod 24
        day = mins \ (60 * 24)
        Dim sRet As String = ""
        If day > 0 Then sRet = day & "d "
        If hour > 0 Then sRet = sRet & hour & "h "
        If minute > 0 Then sRet = sRet & minute & "min "
        Return sRet
    End Function
    ''' <summary>
    ''' For example, 3661 gives "1h 1min 1s ".
    ''' </summary>
    Public Function DisplayTime_sec(ByVal secs As Integer) As String
        If secs = 0 Then Return "0s"
        Dim day, hour, minute, Second As Integer
        Second = secs Mod 60
        minute = (secs \ 60) Mod 60
        hour = (secs \ (60 * 60)) Mod 24
        day = secs \ (24 * 3600)
        Dim sRet As String = ""
        If day > 0 Then sRet = day & "d "
        If hour > 0 Then sRet = sRet & hour & "h "
        If minute > 0 Then sRet = sRet & minute & "min "
        If Second > 0 Then sRet = sRet & Second & "s "
        Return sRet
    End Function
    ''' <summary>
    ''' The bounds check uses Str_C only, so Str_E is expected to be at least as long.
    ''' </summary>
    Public Function GetDisplayStr(Str_C As String(), Str_E As String(), ByVal Index As Int32)
        If Index > Str_C.Length - 1 Then
            Return "******"
        Else
            If LanguageSoft = Language.简体中文 Then
                Return Str_C(Index)
            Else
                Return Str_E(Index)
            End If
        End If
    End Function
    ''' <summary>
    ''' Each config word holds two characters, low byte first, and Count is the number of
    ''' characters, so Count/2 words are read. Zero bytes and bytes of 127 or more are dropped
    ''' before trimming. For example, 4241H gives "AB".
    ''' </summary>
    Public Function AsciiToChar(ConfigList As List(Of Config), Count As Integer, StartIndex As Integer) As String
        Dim Byte1, Byte2 As Byte
        Dim ch As String = ""
        Dim I As Integer
        For I = 0 To Count / 2 - 1
            Byte1 = ConfigList(StartIndex + I).IndataValue And &HFF
            Byte2 = ConfigList(StartIndex + I).IndataValue >> 8
            If Byte1 > 0 And Byte1 < 127 Then
                ch = ch & Chr(Byte1)
            End If
            If Byte2 > 0 And Byte2 < 127 Then
                ch = ch & Chr(Byte2)
            End If
        Next
        AsciiToChar = Trim(ch)
    End Function
    ''' <summary>
    ''' Count is the character capacity and is expected to be even. Text is trimmed and cut to Count
    ''' characters, characters outside 0 to 127 become spaces, and the rest is filled with zero
    ''' bytes. For example, "AB" with Count 4 stores 4241H and 0000H.
    ''' </summary>
    Public Sub CharToAscii(ConfigList As List(Of Config), Count As Integer, StartIndex As Integer, Str As String)
        Dim W As Char
        Dim b(Count - 1) As Byte
        Dim I As Integer
        Str = Trim(Str)
        If Str.Length > Count Then Str = Left(Str, Count)
        For I = 0 To Str.Length - 1
            W = Mid(Str, I + 1, 1)
            If Asc(W) < 0 Or Asc(W) > 127 Then W = Chr(32)
            b(I) = Asc(W)
        Next
        If Str.Length < Count Then
            For I = Str.Length To Count - 1
                b(I) = 0
            Next
        End If

        For I = 0 To Count / 2 - 1
            ConfigList(StartIndex + I).IndataValue = (CUShort(b(I * 2 + 1)) << 8) + b(I * 2)
        Next
    End Sub

    ''' <summary>
    ''' Checks UTF-16 codes, so an empty string gives True.
    ''' </summary>
    Public Function IsAllAscii(Str As String) As Boolean
        Dim I As Integer
        For I = 1 To Len(Str)
            If AscW(Mid(Str, I, 1)) < 0 Or AscW(Mid(Str, I, 1)) > 127 Then
                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Stores a text box's text as CharToAscii does when IsAllAscii allows it; otherwise the text is
    ''' refused with a message and the box shows the stored text again.
    ''' </summary>
    Public Sub CharToAsciiChecked(Box As TextBox, ConfigList As List(Of Config), Count As Integer, StartIndex As Integer)
        If IsAllAscii(Box.Text) Then
            CharToAscii(ConfigList, Count, StartIndex, Box.Text)
        Else
            MsgBox(Info(info_Text.包含非法字符), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Box.Text = AsciiToChar(ConfigList, Count, StartIndex)
        End If
    End Sub
    ''' <summary>
    ''' Stores one UTF-16 code per word, with no byte packing. For example, "AB" with Count 3 stores
    ''' 65, 66, 0.
    ''' </summary>
    Public Sub CharToUnicode(ConfigList As List(Of Config), Count As Integer, StartIndex As Integer, Str As String)
        Dim W As Char
        Dim I As Integer
        Str = Trim(Str)
        If Str.Length > Count Then Str = Left(Str, Count)

        For I = 0 To Str.Length - 1
            W = Mid(Str, I + 1, 1)
            ConfigList(StartIndex + I).IndataValue = AscW(W)
        Next
        If Str.Length < Count Then
            For I = Str.Length To Count - 1
                ConfigList(StartIndex + I).IndataValue = 0
            Next
        End If
    End Sub

    Public Function UnicodeToChar(ConfigList As List(Of Config), Count As Integer, StartIndex As Integer) As String
        Dim I As Integer
        Dim Str As String = ""
        For I = 0 To Count - 1
            Str = Str & ChrW(ConfigList(StartIndex + I).IndataValue)
        Next
        ' Zero characters are removed wherever they occur, not only at the end, before trimming.
        UnicodeToChar = Trim(Str.Replace(ChrW(0), ""))
    End Function

    Public Sub SetMenuSelect(StrName As String)
        ' Select Case takes the first matching case, so if ContrNames holds the same name twice,
        ' the lower index wins. Index 0 and unknown names clear both menu items.
        Select Case StrName
            Case ContrNames(0)
                FrmMain.CMM366ETToolStripMenuItem.Checked = False
                FrmMain.CMM3663GToolStripMenuItem.Checked = False
            Case ContrNames(1)
                FrmMain.CMM366ETToolStripMenuItem.Checked = True
                FrmMain.CMM3663GToolStripMenuItem.Checked = False
            Case ContrNames(2)
                FrmMain.CMM366ETToolStripMenuItem.Checked = False
                FrmMain.CMM3663GToolStripMenuItem.Checked = True
            Case Else
                FrmMain.CMM366ETToolStripMenuItem.Checked = False
                FrmMain.CMM3663GToolStripMenuItem.Checked = False
        End Select
    End Sub
    Public ConTypeKeyValues As New Dictionary(Of UInt16, String)
    ''' <summary>
    ''' Clearing first lets the method run again, for example after a language change. Otherwise
    ''' Dictionary.Add would throw on the keys already present, and it would also throw if two
    ''' device_name members shared a value.
    ''' </summary>
    Public Sub InitConTypeKeyValues()
        ConTypeKeyValues.Clear()

        ConTypeKeyValues.Add(device_name.HGM6110, "HGM6110")
        ConTypeKeyValues.Add(device_name.HGM6120, "HGM6120")
        ConTypeKeyValues.Add(device_name.HGM7X10, "HGM7X10")
        ConTypeKeyValues.Add(device_name.HGM7X20, "HGM7X20")
        ConTypeKeyValues.Add(device_name.HGM410, "HGM410")
        ConTypeKeyValues.Add(device_name.HGM420, "HGM420")
        ConTypeKeyValues.Add(device_name.HGM9120, "HGM9120")
        ConTypeKeyValues.Add(device_name.HGM9210, "HGM9210")
        ConTypeKeyValues.Add(device_name.HGM9220, "HGM9220")
        ConTypeKeyValues.Add(device_name.HGM9310, "HGM9310")
        ConTypeKeyValues.Add(device_name.HGM9320, "HGM9320")
        ConTypeKeyValues.Add(device_name.HGM9410, "HGM9410")
        ConTypeKeyValues.Add(device_name.HGM9420, "HGM9420")
        ConTypeKeyValues.Add(device_name.HGM9510, "HGM9510")
        ConTypeKeyValues.Add(device_name.HGM9520, "HGM9520")
        ConTypeKeyValues.Add(device_name.HGM9530, "HGM9530")
        ConTypeKeyValues.Add(device_name.HGM9540, "HGM9540")
        ConTypeKeyValues.Add(device_name.HGM9560, "HGM9560")
        ConTypeKeyValues.Add(device_name.HGM9580, "HGM9580")
        ConTypeKeyValues.Add(device_name.HGM9610, "HGM9610")
        ConTypeKeyValues.Add(device_name.HGM9620, "HGM9620")
        ConTypeKeyValues.Add(device_name.HGM9320Z, "HGM9320-ZTE")

        If LanguageSoft = Language.简体中文 Then
            ConTypeKeyValues.Add(device_name.OTHER, "其他")
        Else
            ConTypeKeyValues.Add(device_name.OTHER, "other")
        End If
        ConTypeKeyValues.Add(device_name.DSE7110MKII, "DSE7110MKII")
        ConTypeKeyValues.Add(device_name.DSE7120MKII, "DSE7120MKII")
        ConTypeKeyValues.Add(device_name.DSE7210, "DSE7210")
        ConTypeKeyValues.Add(device_name.DSE7220, "DSE7220")
        ConTypeKeyValues.Add(device_name.DSE7310, "DSE7310")
        ConTypeKeyValues.Add(device_name.DSE7320, "DSE7320")
        ConTypeKeyValues.Add(device_name.DSE7410, "DSE7410")
        ConTypeKeyValues.Add(device_name.DSE7420, "DSE7420")
        ConTypeKeyValues.Add(device_name.DSE7450, "DSE7450")
        ConTypeKeyValues.Add(device_name.DSE8610, "DSE8610")
        ConTypeKeyValues.Add(device_name.DSE8620, "DSE8620")
        ConTypeKeyValues.Add(device_name.MRS10, "MRS10 Ⅱ")
        ConTypeKeyValues.Add(device_name.MRS16, "MRS16 Ⅱ")
        ConTypeKeyValues.Add(device_name.AMF25, "AMF25 Ⅱ")

        ConTypeKeyValues.Add(device_name._GU620A, "GU620A")
        ConTypeKeyValues.Add(device_name._GU621A, "GU621A")
        ConTypeKeyValues.Add(device_name._GU630A, "GU630A")
        ConTypeKeyValues.Add(device_name._GU631A, "GU631A")
        ConTypeKeyValues.Add(device_name._GU620A_00, "GU620A-00")
        ConTypeKeyValues.Add(device_name._GU621A_00, "GU621A-00")
        ConTypeKeyValues.Add(device_name._GU630A_00, "GU630A-00")
        ConTypeKeyValues.Add(device_name._GU631A_00, "GU631A-00")
        ConTypeKeyValues.Add(device_name._GU320A, "GU320A")
        ConTypeKeyValues.Add(device_name._GU320B, "GU320B")

    End Sub
    Public Sub AddComboItems(combo As ComboBox, str_C As String(), str_E As String())
        combo.Items.Clear()
        If LanguageSoft = Language.简体中文 Then
            combo.Items.AddRange(str_C)
        Else
            combo.Items.AddRange(str_E)
        End If
    End Sub
    Public Function GetMonitorValue(monitorValue As UInt16) As String
        ' 7FFFH and 7FFEH are marker values shown as "++++" and "####"; any other value is shown
        ' as its decimal text.
        If monitorValue = &H7FFF Then
            Return "++++"
        ElseIf monitorValue = &H7FFE Then
            Return "####"
        End If
        Return monitorValue
    End Function
    Public Function GetTempValue(TempValue As UInt16, Optional Flag As Byte = 0) As String
        ' With Flag 1, only the Celsius part is returned, and markers still pass through
        ' unchanged.
        If Flag = 1 Then Return IIf(GetMonitorValue(TempValue) = "++++" Or GetMonitorValue(TempValue) = "####", GetMonitorValue(TempValue), Cint16(TempValue)) & "°C"
        If GetMonitorValue(TempValue) = "++++" Or GetMonitorValue(TempValue) = "####" Then
            Return GetMonitorValue(TempValue) & "°C" & " , " & GetMonitorValue(TempValue) & "°F"
        End If
        ' Both scales show the signed value. For example, 100 gives "100°C , 212°F".
        Return Cint16(TempValue) & "°C" & " , " & Format(32 + Cint16(TempValue) * 1.8, "###") & "°F"
    End Function
    ''' <summary>
    ''' The value is treated as unsigned kPa. For example, 250 gives "250kPa , 2.50 Bar , 36.25
    ''' Psi".
    ''' </summary>
    Public Function GetPressValue(PressValue As UInt16, Optional Flag As Byte = 0) As String
        If Flag = 1 Then Return GetMonitorValue(PressValue) & "kPa"
        If GetMonitorValue(PressValue) = "++++" Or GetMonitorValue(PressValue) = "####" Then
            Return GetMonitorValue(PressValue) & "kPa" & " , " &
            GetMonitorValue(PressValue) & " Bar" & " , " &
            GetMonitorValue(PressValue) & " Psi"
        End If
        Return GetMonitorValue(PressValue) & "kPa" & " , " &
               Format(PressValue / 100, "0.00") & " Bar" & " , " &
               Format(PressValue * 0.145, "0.00") & " Psi"
    End Function
    Public Function GetLevelValue(LevelValue As UInt16) As String
        Return GetMonitorValue(LevelValue) & " %"
    End Function
    ''' <summary>
    ''' 32位组合 格式为LL HH
    ''' </summary>
    Public Function CU16toInt32(H16 As UInt16, L16 As UInt16) As Int32
        ' The high word is multiplied by 65536 in UInt32 and then read as signed. For example,
        ' FFFFH and FFFEH give -2.
        Return Cint32(H16 * Convert.ToUInt32(65536) + L16)
    End Function
End Module
