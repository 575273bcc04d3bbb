''' <summary>
''' Holds a controller's register blocks and runs whole-controller reads and writes over them while
''' reporting progress. The constructor that takes a name calls the overridable CreateConfigs, which
''' a derived class uses to fill BigConfigList. WriteConfigs first refreshes read-back values
''' through ReadModConfigs on progress 0 to 30, then writes changed registers block by block on 30
''' to 100. Each loop stops at the first block that fails.
''' </summary>
Public Class Controller

    Private _Name As String
    Private _ModuleName As String
    Private _ModuleVer As String
    Private _BigConfigList As New List(Of BigConfig)

#Region "控制器属性"
    '控制器名称
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    '控制名
    Public Property ModuleName() As String
        Get
            Return _ModuleName
        End Get
        Set(ByVal value As String)
            _ModuleName = value
        End Set
    End Property
    '控制器软件版本
    Public Property ModuleVer() As String
        Get
            Return _ModuleVer
        End Get
        Set(ByVal value As String)
            _ModuleVer = value
        End Set
    End Property
    '控制器大配置
    Public Property BigConfigList() As List(Of BigConfig)
        Get
            Return _BigConfigList
        End Get
        Set(ByVal value As List(Of BigConfig))
            _BigConfigList = value
        End Set
    End Property
#End Region

    Sub New()
    End Sub

    Sub New(ByVal ControlName As String)
        Me.Name = ControlName
        CreateConfigs()
    End Sub

    Public Overridable Sub CreateConfigs()

    End Sub

    '初始化所有配置项的值
    Public Sub InitConfigs()
        For Each BConfig As BigConfig In Me.BigConfigList
            BConfig.InitValue()
        Next
    End Sub

    Public Function ReadConfigs() As Boolean
        ' The integer step per block within 98; e.g. 4 blocks give 24, reporting 24, 48, 72, 96.
        ' An empty list throws on the division.
        Dim i As Byte = CByte(98 \ Me.BigConfigList.Count), val As Byte = 1

        For Each BC As BigConfig In Me.BigConfigList
            If BC.ReadConfig() Then
                SetProgressBarValue(val * i)
            Else
                Return False

            End If
            val += 1
        Next
        SetProgressBarValue(-1)
        Return True
    End Function


    Public Function ReadModConfigs() As Boolean
        Dim i As Byte = CByte(30 \ Me.BigConfigList.Count), val As Byte = 1

        For Each BC As BigConfig In Me.BigConfigList
            ' CancelFlag is checked before each block, so cancelling stops before the next read.
            If CancelFlag Then Return False
            If BC.ReadModValue Then
                SetProgressBarValue(val * i)
            Else
                Return False
            End If
            val += 1
        Next
        Return True
    End Function

    '写数据：修改数据 到控制器
    Public Function WriteConfigs() As Boolean
        Dim i As Byte = 0
        Dim Count As Byte

        If Not ReadModConfigs() Then Return False
        ' Each block gets 70 \ count progress units starting at 30 + i * Count; e.g. 4 blocks give
        ' 17 units starting at 30, 47, 64, 81.
        Count = CByte(70 \ Me.BigConfigList.Count)

        For Each BC As BigConfig In Me.BigConfigList
            '修改
            If BC.WriteConfig(CByte(30 + i * Count), Count) Then i += 1 Else Return False

        Next
        SetProgressBarValue(-1)
        UI_Set_Exitbutton(False)
        Return True
    End Function


    '读取模块号、模块版本
    Public Function ReadMoudleInfo() As Boolean
        ' This reads 15 registers from address 0, and each register yields two characters, low
        ' byte first. Registers 0 to 9 give a 20-character name and 10 to 14 a 10-character
        ' version, both trimmed of spaces.
        If Not ReadWriteData(ModAddr, 4, 0, 15, 0) Then Return False
        Dim i As Int32, str As String = ""
        For i = 0 To 9
            str &= ChrW(InData(i) And 255)
            str &= ChrW(InData(i) >> 8)
        Next
        Me.ModuleName = Trim(str)

        str = ""
        For i = 10 To 14
            str &= ChrW(InData(i) And 255)
            str &= ChrW(InData(i) >> 8)
        Next
        Me.ModuleVer = Trim(str)
        Return True
    End Function

    '创建树
    Public Overridable Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)

    End Sub

    Public Overridable Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)

    End Sub

End Class
