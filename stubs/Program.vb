' Stand-in for the Modbus TCP gateway, for running and testing the program without the device.
' Command line: GatewayStub.exe --port 5020 [--http 5080] [--version 1.0.0] [--fw 1.00] [--code 23111] [--device P:A]... [--cfg FILE]

Module Program
    Private Const Usage As String =
        "usage: GatewayStub.exe --port 5020 [--http 5080] [--version 1.0.0] [--fw 1.00] [--code 23111] [--device P:A]... [--cfg FILE]"

    Function Main(args As String()) As Integer
        Dim port As Integer? = Nothing
        Dim http As Integer? = Nothing
        Dim version = "1.0.0"
        Dim firmware = StubGateway.ParseFirmware("1.00")
        Dim code = CUShort(StubGateway.ConfigMagic)
        Dim devices As New List(Of String)
        Dim cfg As String = Nothing
        Try
            Dim i = 0
            While i < args.Length
                Dim name = args(i)
                If name = "--help" OrElse name = "-h" OrElse name = "/?" Then
                    Console.WriteLine(Usage)
                    Return 0
                End If
                If i + 1 >= args.Length Then Throw New ArgumentException("missing value after " & name)
                Dim value = args(i + 1)
                Select Case name
                    Case "--port" : port = ParsePort(value, name)
                    Case "--http" : http = ParsePort(value, name)
                    Case "--version" : version = value
                    Case "--fw" : firmware = StubGateway.ParseFirmware(value)
                    Case "--code" : code = ParseCode(value)
                    Case "--device"
                        Dim p As Integer, a As Integer
                        StubGateway.ParseDevice(value, p, a)
                        devices.Add(value)
                    Case "--cfg" : cfg = value
                    Case Else : Throw New ArgumentException("unknown option " & name)
                End Select
                i += 2
            End While
            If Not port.HasValue Then Throw New ArgumentException("--port is required")
        Catch ex As ArgumentException
            Console.Error.WriteLine("GatewayStub: " & ex.Message)
            Console.Error.WriteLine(Usage)
            Return 2
        End Try

        Dim gateway As New StubGateway(port.Value, devices) With {
            .ProductCode = code, .FirmwareVersion = firmware, .ProgramVersion = version, .HttpPort = http}
        Try
            If cfg IsNot Nothing Then gateway.LoadConfig(File.ReadAllBytes(cfg))
            gateway.Start()
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ArgumentException
            Console.Error.WriteLine("GatewayStub: cannot load " & cfg & ": " & ex.Message)
            Return 2
        Catch ex As SocketException
            Console.Error.WriteLine("GatewayStub: cannot listen: " & ex.Message)
            Return 1
        End Try
        Console.WriteLine(gateway.Describe())
        Console.Out.Flush()
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function

    Private Function ParsePort(text As String, name As String) As Integer
        Dim p As Integer
        If Not Integer.TryParse(text, p) OrElse p < 1 OrElse p > 65535 Then Throw New ArgumentException("bad " & name & " '" & text & "'")
        Return p
    End Function

    ' Decimal (23111) or hexadecimal (&H5A47 or 0x5A47).
    Private Function ParseCode(text As String) As UShort
        Dim v As Integer
        Dim ok As Boolean
        If text.StartsWith("&H", StringComparison.OrdinalIgnoreCase) OrElse text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
            ok = Integer.TryParse(text.Substring(2), Globalization.NumberStyles.HexNumber, Nothing, v)
        Else
            ok = Integer.TryParse(text, v)
        End If
        If Not ok OrElse v < 0 OrElse v > 65535 Then Throw New ArgumentException("bad --code '" & text & "'")
        Return CUShort(v)
    End Function
End Module
