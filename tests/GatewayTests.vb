Imports GatewayStub

''' <summary>
''' Jobs that talk to the gateway, run against the stand-in in stubs/.
''' </summary>
Public Class GatewayTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test gets its own freshly started
    ''' StubGateway and a new form, and Dispose tears both down afterwards.
    ''' </summary>
    Private stub As StubGateway
    Private f As Procedura_guidata

    Public Sub New()
        stub = New StubGateway(0, New String() {"1:3"})
        stub.HttpPort = 5080
        stub.Start()
        f = New Procedura_guidata
        ' stub.Port is read only after Start, and the client aims at loopback, so the form's
        ' gateway talks to this test's stub.
        f.gateway = New clsModbusTCP("127.0.0.1", stub.Port, 1000)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
        stub.Stop()
    End Sub

    ''' <summary>
    ''' Sets only the five gateway fields and gives the item no name, unlike the wizard tests'
    ''' helper.
    ''' </summary>
    Private Function item(ByVal tcp As Integer, ByVal addr As Integer, ByVal reg As Integer, ByVal req As Integer, ByVal dt As Integer) As clsTCPitem
        Dim c As New clsTCPitem
        c.tcp_reg_addr = tcp
        c.rs485_addr = addr
        c.rs485_reg_addr = reg
        c.rs485_req_type = req
        c.rs485_data_type = dt
        Return c
    End Function

    <Fact>
    Public Sub SearchFindsTheGatewayAndNoneOnceItStops()
        Assert.True(f.cercaGateway())
        ' Once the stub reports product code 1 the search must fail while it still answers; after
        ' Stop it fails because nothing answers.
        stub.ProductCode = 1
        Assert.False(f.cercaGateway())
        stub.Stop()
        Assert.False(f.cercaGateway())
    End Sub

    <Fact>
    Public Sub ConfigurationSentReadsBackEqual()
        f.numTCPport3.Value = 1502
        f.aggiungiTCPitem(item(10, 3, 99, 2, 6))
        ' The block is built before sending so the stub's copy can be compared word for word with
        ' what the form produced.
        Dim sent() As UShort = f.creaBloccoCfg()
        Assert.True(f.inviaConfigurazione(f.pBar1))
        Assert.Equal(sent, stub.ConfigBlock)
        Assert.Equal(f.pBar1.Maximum, f.pBar1.Value)
        ' Sending again straight after the first send, here with no progress bar, is expected to
        ' return False.
        Assert.False(f.inviaConfigurazione(Nothing))
        ' Clearing the form first proves the port and the single item come back from the block
        ' read from the gateway.
        f.nuovaConfigurazione()
        Assert.True(f.applicaBloccoCfg(f.leggiBloccoGateway(f.pBar2)))
        Assert.Equal(1502D, f.numTCPport3.Value)
        Assert.Equal(1, f.nTCP)
    End Sub

    <Fact>
    Public Sub TestPageShowsDeviceValuesAndFailForAnAbsentDevice()
        f.aggiungiTCPitem(item(0, 3, 7, 2, 1))
        f.aggiungiTCPitem(item(1, 3, 8, 2, 3))
        f.aggiungiTCPitem(item(0, 3, 4, 0, 8))
        f.aggiungiTCPitem(item(3, 9, 0, 2, 0))
        f.cmbExtMode.SelectedIndex = 1
        f.inviaConfigurazione(Nothing)
        f.mostraTest(f.leggiBloccoGateway(Nothing))
        Assert.Equal("192.168.1.100", f.txtTestIP.Text)
        Assert.Equal(f.cmbExtMode.Items(1), f.txtTestWkmode.Text)
        f.aggiornaTest()
        Dim rows() As ucZGATEWAYstatusItem = f.ucTCPstat.items
        ' The expectations assume device 3 answers register n with 3000 plus n: type 1 shows 3007,
        ' type 3 joins 3008 and 3009 high word first, and absent device 9 gives an empty value and
        ' FAIL.
        Assert.Equal(New String() {"3007", CStr(3008L * 65536 + 3009), "1", ""}, rows.Select(Function(r) r.txtTCPVal.Text).ToArray())
        Assert.Equal(New String() {"OK", "OK", "OK", "FAIL"}, rows.Select(Function(r) r.txtTCPstat.Text).ToArray())
        f.mostraTest(f.leggiBloccoGateway(Nothing))
        ' Showing the test page again disposes the previous status rows instead of reusing them.
        Assert.True(rows.All(Function(r) r.IsDisposed))
    End Sub

    <Fact>
    Public Sub FirmwareIsSentAndConfirmedOrStopped()
        Assert.True(f.leggiIdentificazione())
        Assert.Equal("1.00", f.txtFWVersion.Text)
        Assert.Equal("5A47", f.txtFwCode.Text)
        f.immagineFw = Enumerable.Range(0, 450).Select(Function(i) CByte(i Mod 251)).ToArray()
        f.avviaAggiornamento()
        ' inviaBloccoFw is called until it reports the last block sent, after which the bar must
        ' be full.
        While Not f.inviaBloccoFw()
        End While
        Assert.Equal(f.barUpdate.Maximum, f.barUpdate.Value)
        Assert.True(f.concludiAggiornamento())
        Assert.Equal(f.immagineFw, stub.FirmwareImage)

        Dim before() As Byte = stub.FirmwareImage
        f.immagineFw = New Byte() {9, 9, 9, 9}
        f.avviaAggiornamento()
        f.interrompiAggiornamento()
        ' Aborting mid-update leaves the aborted status and keeps the image from the previous
        ' completed update.
        Assert.Equal(StubGateway.StatusAborted, stub.UpdateStatus)
        Assert.Equal(before, stub.FirmwareImage)
        stub.Stop()
        Assert.False(f.leggiIdentificazione())
        Assert.Equal("", f.txtFwCode.Text)
    End Sub

    <Fact>
    Public Sub UpdateCheckComparesTheOfferedVersion()
        stub.ProgramVersion = "1.0.0"
        ' Offered 1.0.0 counts as current, 1.2.0 yields the new-version text with that version,
        ' and with the stub stopped the check throws.
        Assert.Equal(Global.Easy_Z_GATEWAY.My.Resources.Resources.versioneAggiornata, f.controllaAggiornamento())
        stub.ProgramVersion = "1.2.0"
        Assert.Equal(String.Format(Global.Easy_Z_GATEWAY.My.Resources.Resources.nuovaVersione, "1.2.0"), f.controllaAggiornamento())
        stub.Stop()
        Assert.ThrowsAny(Of Exception)(Function() f.controllaAggiornamento())
    End Sub

    <Fact>
    Public Sub ModbusExceptionCarriesItsCode()
        Dim e = Assert.Throws(Of clsModbusException)(Function() f.gateway.leggiRegistri(1, 3, 500, 1))
        ' Reading register 500 must raise a Modbus exception carrying code 2, the standard illegal
        ' data address code.
        Assert.Equal(2, e.codice)
    End Sub
End Class
