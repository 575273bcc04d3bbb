''' <summary>
''' Groups a run of consecutive device registers under one start address and keeps per register a
''' default, a value to send and the value last read back. The constructor builds one Config per
''' register. ReadConfig and ReadModValue fill values from the InData buffer after ReadWriteData
''' succeeds. WriteConfig sends each register whose send value differs from its read-back value, so
''' InitValue followed by ReadModValue and WriteConfig writes only defaults that differ from the
''' device.
''' </summary>
Public Class BigConfig
    Private _Addr As UInt32
    Private _Name As String
    Private _IfRWValue As Boolean
    Private _ConfigList As New List(Of Config)

#Region "属性"
    Public Property Addr() As UInt32
        Get
            Return _Addr
        End Get
        Set(ByVal value As UInt32)
            _Addr = value
        End Set
    End Property

    '大配置项名称
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    '是否轮循更新数据
    Public Property IfRWValue() As Boolean
        Get
            Return _IfRWValue
        End Get
        Set(ByVal value As Boolean)
            _IfRWValue = value
        End Set
    End Property


    Public Property ConfigList() As List(Of Config)
        Get
            Return _ConfigList
        End Get
        Set(ByVal value As List(Of Config))
            _ConfigList = value
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Uses the first Count entries of InitValue, so the array needs at least that many; e.g. Addr
    ''' 100 with Count 3 gives addresses 100, 101, 102, and CUShort throws past 65535. All three
    ''' values start equal, so no write is pending.
    ''' </summary>
    Public Sub New(ByVal InitValue As UInt16(), ByVal Addr As UInt32, ByVal Count As Integer, ByVal _Name As String)
        For i As Integer = 0 To Count - 1
            Dim Cfg As New Config
            Cfg.InitValue = InitValue(i)
            Cfg.IndataValue = InitValue(i)
            Cfg.ModValue = InitValue(i)
            Cfg.Address = CUShort(Addr + i)
            Me.ConfigList.Add(Cfg)
        Next
        Me.Addr = Addr
        Me.Name = _Name
    End Sub

    Public Function ReadConfig() As Boolean
        If Me.ConfigList Is Nothing Then Return False
        ' One request covers every register from Addr; InData then holds them in list order, and
        ' setting both values clears any pending write.
        If ReadWriteData(ModAddr, 3, CUShort(Me.Addr), CUShort(Me.ConfigList.Count), 0) Then
            For i As Integer = 0 To Me.ConfigList.Count - 1
                Me.ConfigList(i).IndataValue = InData(i)
                Me.ConfigList(i).ModValue = InData(i)
            Next
            Return True
        Else
            Return False
        End If

    End Function

    Public Function ReadModValue() As Boolean
        If Me.ConfigList Is Nothing Then Return False
        ' Only ModValue changes, so a pending IndataValue survives for WriteConfig to compare.
        If ReadWriteData(ModAddr, 3, CUShort(Me.Addr), CUShort(Me.ConfigList.Count), 0) Then
            For i As Integer = 0 To Me.ConfigList.Count - 1
                Me.ConfigList(i).ModValue = InData(i)
            Next
            Return True
        Else
            Return False
        End If

    End Function

    Public Function WriteConfig(ByVal BarValue As Byte, ByVal AvgBar As Byte) As Boolean
        Dim Index As Int16
        ' This is the progress share per register; e.g. AvgBar 17 over 4 registers gives 4.25, so
        ' index 3 reports BarValue + 13. An empty list skips the loop and returns True.
        Dim AvgRes As Double = AvgBar / Me.ConfigList.Count
        For Index = 0 To Me.ConfigList.Count - 1

            If Me.ConfigList(Index).IndataValue <> Me.ConfigList(Index).ModValue Then

                If Not CancelFlag Then
                    If Not ReadWriteData(ModAddr, 6, Me.ConfigList(Index).Address, Me.ConfigList(Index).IndataValue, 0) Then

                        If MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.RetryCancel + MsgBoxStyle.Question + MsgBoxStyle.Critical) = MsgBoxResult.Retry Then
                            ' Stepping back makes Next revisit this register, so Retry repeats the
                            ' write until it succeeds or Cancel ends it.
                            Index -= 1
                        Else
                            Return False
                        End If
                    End If
                Else
                    Return False
                End If

            End If
            SetProgressBarValue(BarValue + CInt(Index * AvgRes))
        Next
        Return True
    End Function

    '初始化
    Public Sub InitValue()
        For Each Cfg As Config In Me.ConfigList
            Cfg.IndataValue = Cfg.InitValue
        Next
    End Sub

End Class
