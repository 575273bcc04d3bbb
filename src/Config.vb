''' <summary>
''' Describes one device register: its address, a default, the value read back from the device
''' (ModValue) and the value queued to send (IndataValue). BigConfig writes the register only when
''' the last two differ.
''' </summary>
Public Class Config
    Private _Name As String
    Private _Address As UInt16
    Private _InitValue As UInt16
    Private _ModValue As UInt16
    Private _IndataValue As UInt16

#Region "属性"

    '配置项名称
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property Address() As UInt16
        Get
            Return _Address
        End Get
        Set(ByVal value As UInt16)
            _Address = value
        End Set
    End Property

    ''' <summary>
    ''' BigConfig.InitValue copies this default into IndataValue when settings are reset.
    ''' </summary>
    Public Property InitValue() As UInt16
        Get
            Return _InitValue
        End Get
        Set(ByVal value As UInt16)
            _InitValue = value
        End Set
    End Property

    '待修改的值
    Public Property ModValue() As UInt16
        Get
            Return _ModValue
        End Get
        Set(ByVal value As UInt16)
            _ModValue = value
        End Set
    End Property

    '新读取的值
    Public Property IndataValue() As UInt16
        Get
            Return _IndataValue
        End Get
        Set(ByVal value As UInt16)
            _IndataValue = value
        End Set
    End Property

#End Region

End Class
