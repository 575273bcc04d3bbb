''' <summary>
''' Stand-in for the USB HID link and the CMM363-2G controller behind it, as no device can be
''' attached here. The controller's 16-bit registers live in a plain text file, "register value"
''' a line, named by the environment variable CMM363_REGISTERS (else registers.txt beside the
''' program). Functions 3 and 4 read registers, function 6 writes one and saves the file, a frame
''' whose CRC is wrong gets no reply, and with no file there is no controller: every write fails.
''' The file is read again whenever it changes, so values can be changed from outside.
''' </summary>
Public Class USB_HID
    Private Shared Registers As New Dictionary(Of Integer, UInt16)
    Private Shared Loaded As Date
    Private Shared LoadedFrom As String
    Private Shared Reply() As Byte

    Private Shared Function FilePath() As String
        Dim Path As String = Environment.GetEnvironmentVariable("CMM363_REGISTERS")
        If String.IsNullOrEmpty(Path) Then Path = IO.Path.Combine(Application.StartupPath, "registers.txt")
        Return Path
    End Function

    Private Shared Function Attach() As Boolean
        Dim Path As String = FilePath()
        If Not IO.File.Exists(Path) Then Return False
        Dim Stamp As Date = IO.File.GetLastWriteTimeUtc(Path)
        If Path <> LoadedFrom OrElse Stamp <> Loaded Then
            Registers.Clear()
            For Each Line As String In IO.File.ReadAllLines(Path)
                Dim Parts() As String = Line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If Parts.Length >= 2 Then Registers(CInt(Parts(0))) = CUShort(Parts(1))
            Next
            Loaded = Stamp
            LoadedFrom = Path
        End If
        Return True
    End Function

    Private Shared Sub Save()
        IO.File.WriteAllLines(FilePath(), (From R In Registers Order By R.Key Select R.Key & " " & R.Value).ToArray())
        Loaded = IO.File.GetLastWriteTimeUtc(FilePath())
    End Sub

    ''' <summary>
    ''' Modbus CRC-16 of the first Count bytes.
    ''' </summary>
    Private Shared Function Crc(ByVal Frame() As Byte, ByVal Count As Integer) As UInt16
        Dim Value As UInt16 = &HFFFFUS
        For i As Integer = 0 To Count - 1
            Value = Value Xor Frame(i)
            For Bit As Integer = 0 To 7
                If (Value And 1US) = 1 Then Value = (Value >> 1) Xor &HA001US Else Value = Value >> 1
            Next
        Next
        Return Value
    End Function

    ''' <summary>
    ''' Takes one 8-byte request and prepares the controller's reply. Returns 0 when no controller
    ''' is attached.
    ''' </summary>
    Public Shared Function WriteReport(ByVal Frame() As Byte) As Integer
        SyncLock Registers
            Reply = Nothing
            If Frame.Length <> 8 OrElse Not Attach() Then Return 0
            Dim Check As UInt16 = Crc(Frame, 6)
            If Frame(6) <> (Check And &HFF) OrElse Frame(7) <> (Check >> 8) Then Return Frame.Length
            Dim Start As Integer = Frame(2) * 256 + Frame(3)
            Dim Value As Integer = Frame(4) * 256 + Frame(5)
            Dim Answer() As Byte
            Select Case Frame(1)
                Case 3, 4
                    ReDim Answer(Value * 2 + 4)
                    Answer(0) = Frame(0)
                    Answer(1) = Frame(1)
                    Answer(2) = CByte((Value * 2) And &HFF)
                    For i As Integer = 0 To Value - 1
                        Dim Word As UInt16 = 0
                        Registers.TryGetValue(Start + i, Word)
                        Answer(3 + i * 2) = CByte(Word >> 8)
                        Answer(4 + i * 2) = CByte(Word And &HFF)
                    Next
                Case 6
                    Registers(Start) = CUShort(Value)
                    Save()
                    Answer = CType(Frame.Clone(), Byte())
                Case Else
                    Return Frame.Length
            End Select
            Check = Crc(Answer, Answer.Length - 2)
            Answer(Answer.Length - 2) = CByte(Check And &HFF)
            Answer(Answer.Length - 1) = CByte(Check >> 8)
            Reply = Answer
            Return Frame.Length
        End SyncLock
    End Function

    ''' <summary>
    ''' Fills the caller's buffer with the waiting reply, if there is one.
    ''' </summary>
    Public Shared Function ReadReport(ByVal Buffer() As Byte) As Boolean
        SyncLock Registers
            If Reply Is Nothing Then Return False
            Array.Copy(Reply, Buffer, Math.Min(Reply.Length, Buffer.Length))
            Reply = Nothing
            Return True
        End SyncLock
    End Function
End Class
