' Stand-in for the Modbus TCP gateway, for running and testing the program without the device.
' Serves Modbus TCP (and optionally HTTP GET /version) on 127.0.0.1 as described in PROTOCOL.md.

''' <summary>
''' A simulated gateway: its own registers at unit 255 (product code, firmware version,
''' configuration block, firmware update) and, at any other unit, the configured TCP items
''' answered from simulated RS485 devices with computed values.
''' </summary>
Public Class StubGateway
    Public Const GatewayUnit As Integer = 255
    Public Const ConfigBase As Integer = 1000
    Public Const ConfigLength As Integer = 1682
    Public Const ConfigMagic As Integer = &H5A47
    Public Const ItemCountOffset As Integer = 81
    Public Const ItemsOffset As Integer = 82
    Public Const ItemSize As Integer = 16
    Public Const MaxItems As Integer = 100
    Public Const RegFwCommand As Integer = 5000
    Public Const RegFwEnd As Integer = 5001       ' 5001..5003: length high, length low, checksum
    Public Const RegFwStatus As Integer = 5010
    Public Const RegFwBlock As Integer = 5100     ' index, byte count, up to 100 data registers
    Public Const BootLoaderKey As Integer = &HB007
    Public Const MaxBlockBytes As Integer = 200

    Public Const StatusIdle As Integer = 0        ' idle / in progress
    Public Const StatusOk As Integer = 1
    Public Const StatusFail As Integer = 2
    Public Const StatusAborted As Integer = 3

    ''' <summary>Register 0 at unit 255 (default &amp;H5A47).</summary>
    Public Property ProductCode As UShort = CUShort(&H5A47)
    ''' <summary>Register 1 at unit 255: major*256+minor (default &amp;H0100 = "1.00").</summary>
    Public Property FirmwareVersion As UShort = CUShort(&H100)
    ''' <summary>Text answered by HTTP GET /version.</summary>
    Public Property ProgramVersion As String = "1.0.0"
    ''' <summary>HTTP port for GET /version: Nothing = no HTTP server, 0 = any free port (the real one is set by Start).</summary>
    Public Property HttpPort As Integer?

    Private _port As Integer
    Private ReadOnly _deviceNames As New List(Of String)
    Private ReadOnly _devices As New HashSet(Of Integer)   ' port * 256 + address

    Private ReadOnly _lock As New Object()
    Private ReadOnly _config(ConfigLength - 1) As UShort
    Private _inBootLoader As Boolean
    Private _status As Integer = StatusIdle
    Private _nextBlock As Integer
    Private ReadOnly _image As New List(Of Byte)
    Private _firmwareImage As Byte()

    Private _listener As TcpListener
    Private _httpListener As TcpListener
    Private ReadOnly _clients As New List(Of TcpClient)
    Private _running As Boolean

    ''' <param name="port">Modbus TCP port on 127.0.0.1; 0 = any free port (see Port after Start).</param>
    ''' <param name="devices">Simulated devices as "P:A" (RS485 port 1 or 2, Modbus address 1..255).</param>
    Public Sub New(port As Integer, devices As IEnumerable(Of String))
        If port < 0 OrElse port > 65535 Then Throw New ArgumentOutOfRangeException(NameOf(port))
        _port = port
        If devices IsNot Nothing Then
            For Each d In devices
                Dim p As Integer, a As Integer
                ParseDevice(d, p, a)
                _devices.Add(p * 256 + a)
                _deviceNames.Add(p & ":" & a)
            Next
        End If
        _config(0) = CUShort(ConfigMagic)
        _config(1) = CUShort(ConfigLength)
    End Sub

    ''' <summary>Takes a configuration saved by the program (its registers little-endian) as the block held.</summary>
    Public Sub LoadConfig(data As Byte())
        If data.Length <> ConfigLength * 2 Then Throw New ArgumentException("not a configuration of " & ConfigLength & " registers")
        SyncLock _lock
            Buffer.BlockCopy(data, 0, _config, 0, data.Length)
        End SyncLock
    End Sub

    ''' <summary>The Modbus TCP port (the one actually bound once started).</summary>
    Public ReadOnly Property Port As Integer
        Get
            Return _port
        End Get
    End Property

    ''' <summary>A copy of the configuration block (registers 1000 .. 1000+LEN-1).</summary>
    Public ReadOnly Property ConfigBlock As UShort()
        Get
            SyncLock _lock
                Return CType(_config.Clone(), UShort())
            End SyncLock
        End Get
    End Property

    ''' <summary>Register 5010: 0 idle/in progress, 1 ok, 2 fail, 3 aborted.</summary>
    Public ReadOnly Property UpdateStatus As Integer
        Get
            SyncLock _lock
                Return _status
            End SyncLock
        End Get
    End Property

    ''' <summary>The last image accepted by a successful update (Nothing if none yet).</summary>
    Public ReadOnly Property FirmwareImage As Byte()
        Get
            SyncLock _lock
                Return If(_firmwareImage Is Nothing, Nothing, CType(_firmwareImage.Clone(), Byte()))
            End SyncLock
        End Get
    End Property

    ''' <summary>Parses "P:A" (P = 1 or 2, A = 1..255).</summary>
    Public Shared Sub ParseDevice(text As String, ByRef port As Integer, ByRef address As Integer)
        Dim parts = If(text, "").Split(":"c)
        If parts.Length <> 2 OrElse Not Integer.TryParse(parts(0).Trim(), port) OrElse Not Integer.TryParse(parts(1).Trim(), address) _
           OrElse port < 1 OrElse port > 2 OrElse address < 1 OrElse address > 255 Then
            Throw New ArgumentException("bad device '" & text & "': expected P:A with P = 1 or 2 and A = 1..255")
        End If
    End Sub

    ''' <summary>Parses "major.minor" (e.g. "1.02") into major*256+minor.</summary>
    Public Shared Function ParseFirmware(text As String) As UShort
        Dim parts = If(text, "").Split("."c)
        Dim major As Integer, minor As Integer
        If parts.Length <> 2 OrElse Not Integer.TryParse(parts(0), major) OrElse Not Integer.TryParse(parts(1), minor) _
           OrElse major < 0 OrElse major > 255 OrElse minor < 0 OrElse minor > 255 Then
            Throw New ArgumentException("bad firmware version '" & text & "': expected major.minor, e.g. 1.00")
        End If
        Return CUShort(major * 256 + minor)
    End Function

    Public Shared Function FormatFirmware(value As Integer) As String
        Return (value >> 8) & "." & (value And &HFF).ToString("00")
    End Function

    ''' <summary>One line saying where the stand-in listens.</summary>
    Public Function Describe() As String
        Dim s = "GatewayStub: Modbus TCP on 127.0.0.1:" & _port
        If HttpPort.HasValue Then s &= ", HTTP on 127.0.0.1:" & HttpPort.Value & " (version " & ProgramVersion & ")"
        s &= ", firmware " & FormatFirmware(FirmwareVersion) & ", product code &H" & CInt(ProductCode).ToString("X4")
        s &= ", devices: " & If(_deviceNames.Count = 0, "none", String.Join(" ", _deviceNames))
        Return s
    End Function

    ''' <summary>Starts listening; returns at once (the serving is done on background threads).</summary>
    Public Sub Start()
        SyncLock _lock
            If _running Then Return
            Dim modbus As New TcpListener(IPAddress.Loopback, _port)
            modbus.Start()
            Dim http As TcpListener = Nothing
            If HttpPort.HasValue Then
                http = New TcpListener(IPAddress.Loopback, HttpPort.Value)
                Try
                    http.Start()
                Catch
                    modbus.Stop()
                    Throw
                End Try
                HttpPort = CType(http.LocalEndpoint, IPEndPoint).Port
            End If
            _port = CType(modbus.LocalEndpoint, IPEndPoint).Port
            _listener = modbus
            _httpListener = http
            _running = True
            RunInBackground(Sub() AcceptLoop(modbus, AddressOf ServeModbus))
            If http IsNot Nothing Then RunInBackground(Sub() AcceptLoop(http, AddressOf ServeHttp))
        End SyncLock
    End Sub

    ''' <summary>Stops listening and closes every open connection.</summary>
    Public Sub [Stop]()
        Dim open As TcpClient()
        SyncLock _lock
            If Not _running Then Return
            _running = False
            _listener.Stop()
            If _httpListener IsNot Nothing Then _httpListener.Stop()
            open = _clients.ToArray()
            _clients.Clear()
        End SyncLock
        For Each c In open
            Try
                c.Close()
            Catch
            End Try
        Next
    End Sub

    Private Shared Sub RunInBackground(work As ThreadStart)
        Dim t As New Thread(work)
        t.IsBackground = True
        t.Start()
    End Sub

    Private Sub AcceptLoop(listener As TcpListener, serve As Action(Of Stream))
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch
                Return   ' listener stopped
            End Try
            SyncLock _lock
                If Not _running Then
                    client.Close()
                    Return
                End If
                _clients.Add(client)
            End SyncLock
            RunInBackground(
                Sub()
                    Try
                        client.NoDelay = True
                        serve(client.GetStream())
                    Catch
                        ' the client went away or the stand-in is stopping
                    Finally
                        SyncLock _lock
                            _clients.Remove(client)
                        End SyncLock
                        client.Close()
                    End Try
                End Sub)
        Loop
    End Sub

    ' ---------------------------------------------------------------- Modbus TCP framing

    Private Sub ServeModbus(stream As Stream)
        Dim head(6) As Byte
        Do
            If Not ReadFully(stream, head, 7) Then Return
            Dim protocol = Word(head, 2)
            Dim length = Word(head, 4)              ' unit id + PDU
            If protocol <> 0 OrElse length < 2 OrElse length > 254 Then Return
            Dim pdu(length - 2) As Byte
            If Not ReadFully(stream, pdu, length - 1) Then Return
            Dim reply = HandlePdu(head(6), pdu)
            Dim frame(6 + reply.Length) As Byte
            frame(0) = head(0)
            frame(1) = head(1)
            PutWord(frame, 4, reply.Length + 1)
            frame(6) = head(6)
            Array.Copy(reply, 0, frame, 7, reply.Length)
            stream.Write(frame, 0, frame.Length)
        Loop
    End Sub

    Private Shared Function ReadFully(stream As Stream, buffer As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = stream.Read(buffer, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Private Shared Function Word(b As Byte(), i As Integer) As Integer
        Return (CInt(b(i)) << 8) Or CInt(b(i + 1))
    End Function

    Private Shared Sub PutWord(b As Byte(), i As Integer, value As Integer)
        b(i) = CByte((value >> 8) And &HFF)
        b(i + 1) = CByte(value And &HFF)
    End Sub

    Private Class ModbusError
        Inherits Exception
        Public ReadOnly Code As Byte
        Public Sub New(code As Byte)
            Me.Code = code
        End Sub
    End Class

    ''' <summary>Answers one request PDU (for the given unit id) with a response PDU.</summary>
    Private Function HandlePdu(unit As Byte, pdu As Byte()) As Byte()
        Dim fc As Byte = pdu(0)
        Try
            Select Case fc
                Case 1, 2, 3, 4
                    If unit = GatewayUnit AndAlso fc <> 3 Then Throw New ModbusError(1)
                    If pdu.Length <> 5 Then Throw New ModbusError(3)
                    Dim start = Word(pdu, 1), qty = Word(pdu, 3)
                    Dim bits = fc <= 2
                    If qty < 1 OrElse qty > If(bits, 2000, 125) Then Throw New ModbusError(3)
                    If start + qty > 65536 Then Throw New ModbusError(2)
                    Dim values = If(unit = GatewayUnit, ReadGatewayRegisters(start, qty), ReadItems(fc, start, qty))
                    If bits Then
                        Dim count = (qty + 7) \ 8
                        Dim r(1 + count) As Byte
                        r(0) = fc
                        r(1) = CByte(count)
                        For k = 0 To qty - 1
                            If values(k) <> 0 Then r(2 + k \ 8) = r(2 + k \ 8) Or CByte(1 << (k Mod 8))
                        Next
                        Return r
                    Else
                        Dim r(1 + 2 * qty) As Byte
                        r(0) = fc
                        r(1) = CByte(2 * qty)
                        For k = 0 To qty - 1
                            PutWord(r, 2 + 2 * k, values(k))
                        Next
                        Return r
                    End If
                Case 16
                    If unit <> GatewayUnit Then Throw New ModbusError(1)
                    If pdu.Length < 6 Then Throw New ModbusError(3)
                    Dim start = Word(pdu, 1), qty = Word(pdu, 3), count = CInt(pdu(5))
                    If qty < 1 OrElse qty > 123 OrElse count <> 2 * qty OrElse pdu.Length <> 6 + count Then Throw New ModbusError(3)
                    If start + qty > 65536 Then Throw New ModbusError(2)
                    Dim values(qty - 1) As Integer
                    For k = 0 To qty - 1
                        values(k) = Word(pdu, 6 + 2 * k)
                    Next
                    WriteGatewayRegisters(start, values)
                    Return New Byte() {fc, pdu(1), pdu(2), pdu(3), pdu(4)}
                Case Else
                    Throw New ModbusError(1)
            End Select
        Catch ex As ModbusError
            Return New Byte() {CByte(fc Or &H80), ex.Code}
        End Try
    End Function

    ' ---------------------------------------------------------------- unit 255: the gateway's own registers

    Private Function ReadGatewayRegisters(start As Integer, qty As Integer) As Integer()
        Dim values(qty - 1) As Integer
        SyncLock _lock
            For k = 0 To qty - 1
                Dim a = start + k
                Dim v As Integer
                If a = 0 Then
                    v = ProductCode
                ElseIf a = 1 Then
                    v = FirmwareVersion
                ElseIf a >= ConfigBase AndAlso a < ConfigBase + ConfigLength Then
                    v = _config(a - ConfigBase)
                ElseIf a = RegFwStatus Then
                    v = _status
                Else
                    Throw New ModbusError(2)
                End If
                values(k) = v
            Next
        End SyncLock
        Return values
    End Function

    Private Sub WriteGatewayRegisters(start As Integer, values As Integer())
        Dim n = values.Length
        SyncLock _lock
            If start >= ConfigBase AndAlso start + n <= ConfigBase + ConfigLength Then
                For k = 0 To n - 1
                    _config(start - ConfigBase + k) = CUShort(values(k))
                Next
            ElseIf start = RegFwCommand AndAlso n = 1 Then
                FirmwareCommand(values(0))
            ElseIf start = RegFwBlock AndAlso n >= 2 AndAlso n <= 2 + MaxBlockBytes \ 2 Then
                FirmwareBlock(values)
            ElseIf start = RegFwEnd AndAlso n = 3 Then
                FirmwareEnd(values)
            Else
                Throw New ModbusError(2)
            End If
        End SyncLock
    End Sub

    ' Firmware update; called with _lock held.
    Private Sub FirmwareCommand(value As Integer)
        If value = BootLoaderKey Then
            _inBootLoader = True
            _status = StatusIdle
        ElseIf value = 0 Then
            _inBootLoader = False
            _status = StatusAborted
        Else
            Throw New ModbusError(3)
        End If
        _image.Clear()
        _nextBlock = 0
    End Sub

    Private Sub FirmwareBlock(values As Integer())
        If Not _inBootLoader Then Throw New ModbusError(4)
        Dim index = values(0), count = values(1)
        If count < 1 OrElse count > MaxBlockBytes OrElse values.Length <> 2 + (count + 1) \ 2 Then Throw New ModbusError(3)
        If index <> _nextBlock Then Throw New ModbusError(4)
        For k = 0 To count - 1
            Dim w = values(2 + k \ 2)
            _image.Add(CByte(If(k Mod 2 = 0, w >> 8, w And &HFF)))
        Next
        _nextBlock += 1
    End Sub

    Private Sub FirmwareEnd(values As Integer())
        If Not _inBootLoader Then Throw New ModbusError(4)
        Dim length = (CLng(values(0)) << 16) Or values(1)
        Dim sum = 0
        For Each b In _image
            sum = (sum + b) And &HFFFF
        Next
        If length = _image.Count AndAlso sum = values(2) Then
            _status = StatusOk
            ' The accepted image is only kept for FirmwareImage, and FirmwareVersion (register 1)
            ' stays as it was set, whereas a real update replaces the gateway's running firmware.
            _firmwareImage = _image.ToArray()
        Else
            _status = StatusFail
        End If
        _inBootLoader = False
        _image.Clear()
        _nextBlock = 0
    End Sub

    ' ---------------------------------------------------------------- other units: TCP items

    Private Structure Item
        Public TcpAddress, Rs485, Rs485Address, DeviceRegister, RequestType, Width As Integer
    End Structure

    Private Function ReadItems(fc As Integer, start As Integer, qty As Integer) As Integer()
        Dim requestType = fc - 1
        Dim items As New List(Of Item)
        SyncLock _lock
            Dim n = Math.Min(CInt(_config(ItemCountOffset)), MaxItems)
            For i = 0 To n - 1
                Dim b = ItemsOffset + ItemSize * i
                Dim dataType = CInt(_config(b + 5))
                items.Add(New Item With {
                    .TcpAddress = _config(b), .Rs485 = _config(b + 1), .Rs485Address = _config(b + 2),
                    .DeviceRegister = _config(b + 3), .RequestType = _config(b + 4),
                    .Width = If(dataType >= 2 AndAlso dataType <= 7, 2, 1)})
            Next
        End SyncLock

        Dim found(qty - 1) As Item
        For k = 0 To qty - 1
            Dim a = start + k
            Dim hit = items.FindIndex(Function(it) it.RequestType = requestType AndAlso a >= it.TcpAddress AndAlso a < it.TcpAddress + it.Width)
            If hit < 0 Then Throw New ModbusError(2)
            found(k) = items(hit)
        Next
        For Each it In found
            If it.Rs485 > 1 OrElse it.Rs485Address > 255 OrElse Not _devices.Contains((it.Rs485 + 1) * 256 + it.Rs485Address) Then
                ' No RS485 traffic happens here. An item whose port and address are not among the
                ' simulated devices answers exception &H0B at once, whereas a real gateway gives
                ' that code after the device on the port fails to respond.
                Throw New ModbusError(&HB)
            End If
        Next

        Dim values(qty - 1) As Integer
        For k = 0 To qty - 1
            Dim it = found(k)
            Dim r = CLng(it.DeviceRegister) + (start + k - it.TcpAddress)
            ' Values are computed here rather than read from a device as a real gateway does. A
            ' register gives the device address times 1000 plus the device register, kept to 16
            ' bits, and a bit gives the parity of address plus register. For example, address 3
            ' and register 10 read 3010 as a register and (3+10) Mod 2 = 1 as a bit.
            values(k) = If(fc <= 2, CInt((it.Rs485Address + r) Mod 2), CInt((it.Rs485Address * 1000L + r) And &HFFFFL))
        Next
        Return values
    End Function

    ' ---------------------------------------------------------------- HTTP: GET /version

    Private Sub ServeHttp(stream As Stream)
        stream.ReadTimeout = 10000
        Dim request As New StringBuilder()
        Dim buffer(1023) As Byte
        While request.ToString().IndexOf(vbCrLf & vbCrLf, StringComparison.Ordinal) < 0 AndAlso request.Length < 16384
            Dim n = stream.Read(buffer, 0, buffer.Length)
            If n <= 0 Then Exit While
            request.Append(Encoding.ASCII.GetString(buffer, 0, n))
        End While
        Dim words = request.ToString().Split(New String() {vbCrLf}, StringSplitOptions.None)(0).Split(" "c)
        Dim method = If(words.Length > 0, words(0), "")
        Dim path = If(words.Length > 1, words(1).Split("?"c)(0), "")

        Dim status As String, body As String
        If path <> "/version" Then
            status = "404 Not Found"
            body = "not found"
        ElseIf method <> "GET" AndAlso method <> "HEAD" Then
            status = "405 Method Not Allowed"
            body = "only GET"
        Else
            status = "200 OK"
            body = If(ProgramVersion, "")
        End If
        Dim content = Encoding.UTF8.GetBytes(body)
        Dim header = "HTTP/1.1 " & status & vbCrLf &
                     "Content-Type: text/plain; charset=utf-8" & vbCrLf &
                     "Content-Length: " & content.Length & vbCrLf &
                     "Connection: close" & vbCrLf & vbCrLf
        Dim head = Encoding.ASCII.GetBytes(header)
        stream.Write(head, 0, head.Length)
        If method <> "HEAD" Then stream.Write(content, 0, content.Length)
        stream.Flush()
    End Sub
End Class
