Imports System.Net.Sockets

''' <summary>
''' The gateway answered a request with a Modbus exception (codice: 2 illegal address,
''' &amp;H0B target device failed to respond, ...).
''' </summary>
Public Class clsModbusException
    Inherits Exception
    Public codice As Integer
    Public Sub New(ByVal c As Integer)
        MyBase.New(String.Format("Modbus exception {0}", c))
        codice = c
    End Sub
End Class

''' <summary>
''' Modbus TCP client of the gateway: one connection, one request at a time.
''' </summary>
Public Class clsModbusTCP
    Implements IDisposable

    ' Unit id of the gateway's own registers
    Public Const UNIT_GATEWAY As Byte = 255
    Public Const REG_CODICE As Integer = 0
    Public Const REG_FIRMWARE As Integer = 1
    Public Const REG_CFG As Integer = 1000

    Private host As String
    Private porta As Integer
    Private timeout As Integer
    Private client As TcpClient
    Private stream As NetworkStream
    Private transazione As UShort

    Public Sub New(ByVal h As String, ByVal p As Integer, ByVal tmo As Integer)
        host = h
        porta = p
        timeout = tmo
    End Sub

    Private Sub connetti()
        If client IsNot Nothing AndAlso client.Connected Then Exit Sub
        chiudi()
        client = New TcpClient()
        Dim ar As IAsyncResult = client.BeginConnect(host, porta, Nothing, Nothing)
        If Not ar.AsyncWaitHandle.WaitOne(timeout) Then
            chiudi()
            Throw New TimeoutException()
        End If
        client.EndConnect(ar)
        client.ReceiveTimeout = timeout
        client.SendTimeout = timeout
        stream = client.GetStream()
    End Sub

    Public Sub chiudi()
        If client IsNot Nothing Then client.Close()
        client = Nothing
        stream = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        chiudi()
    End Sub

    ''' <summary>
    ''' Sends one PDU to unit and returns the PDU of the answer; a Modbus exception throws
    ''' clsModbusException, no answer throws the socket's exception.
    ''' </summary>
    Private Function richiesta(ByVal unit As Byte, ByVal pdu() As Byte) As Byte()
        Try
            connetti()
            transazione = CUShort((CInt(transazione) + 1) And &HFFFF)
            Dim f(6 + pdu.Length) As Byte
            f(0) = CByte(transazione >> 8)
            f(1) = CByte(transazione And &HFF)
            f(4) = CByte((pdu.Length + 1) >> 8)
            f(5) = CByte((pdu.Length + 1) And &HFF)
            f(6) = unit
            Array.Copy(pdu, 0, f, 7, pdu.Length)
            stream.Write(f, 0, f.Length)
            Dim h() As Byte = leggi(7)
            Dim r() As Byte = leggi((CInt(h(4)) << 8 Or h(5)) - 1)
            If (CInt(h(0)) << 8 Or h(1)) <> transazione Then Throw New IO.IOException("Wrong transaction id")
            If (r(0) And &H80) <> 0 Then Throw New clsModbusException(r(1))
            Return r
        Catch ex As clsModbusException
            Throw
        Catch
            chiudi()
            Throw
        End Try
    End Function

    Private Function leggi(ByVal n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim letti As Integer = 0
        While letti < n
            Dim k As Integer = stream.Read(b, letti, n - letti)
            If k = 0 Then Throw New IO.EndOfStreamException()
            letti += k
        End While
        Return b
    End Function

    Private Function richiestaLettura(ByVal unit As Byte, ByVal fc As Byte, ByVal addr As Integer, ByVal qty As Integer) As Byte()
        Return richiesta(unit, New Byte() {fc, CByte(addr >> 8), CByte(addr And &HFF), CByte(qty >> 8), CByte(qty And &HFF)})
    End Function

    ''' <summary>
    ''' Function 3 (holding) or 4 (input registers): qty registers from addr.
    ''' </summary>
    Public Function leggiRegistri(ByVal unit As Byte, ByVal fc As Byte, ByVal addr As Integer, ByVal qty As Integer) As UShort()
        Dim r() As Byte = richiestaLettura(unit, fc, addr, qty)
        Dim v(qty - 1) As UShort
        For i As Integer = 0 To qty - 1
            v(i) = CUShort(CInt(r(2 + 2 * i)) << 8 Or r(3 + 2 * i))
        Next
        Return v
    End Function

    ''' <summary>
    ''' Function 1 (coils) or 2 (discrete inputs): qty bits from addr.
    ''' </summary>
    Public Function leggiBit(ByVal unit As Byte, ByVal fc As Byte, ByVal addr As Integer, ByVal qty As Integer) As Boolean()
        Dim r() As Byte = richiestaLettura(unit, fc, addr, qty)
        Dim v(qty - 1) As Boolean
        For i As Integer = 0 To qty - 1
            v(i) = (r(2 + i \ 8) And (1 << (i Mod 8))) <> 0
        Next
        Return v
    End Function

    ''' <summary>
    ''' Function 16: writes v from addr.
    ''' </summary>
    Public Sub scriviRegistri(ByVal unit As Byte, ByVal addr As Integer, ByVal v() As UShort)
        Dim pdu(5 + 2 * v.Length) As Byte
        pdu(0) = 16
        pdu(1) = CByte(addr >> 8)
        pdu(2) = CByte(addr And &HFF)
        pdu(3) = CByte(v.Length >> 8)
        pdu(4) = CByte(v.Length And &HFF)
        pdu(5) = CByte(2 * v.Length)
        For i As Integer = 0 To v.Length - 1
            pdu(6 + 2 * i) = CByte(v(i) >> 8)
            pdu(7 + 2 * i) = CByte(v(i) And &HFF)
        Next
        richiesta(unit, pdu)
    End Sub
End Class
