''' <summary>
''' A wizard form that builds the gateway's configuration on screen, keeps it as a block of LEN_CFG
''' 16-bit registers, saves and loads that block as a file, and sends it to or reads it from the
''' gateway over Modbus TCP through clsModbusTCP. The same form searches for the gateway on a
''' background task, shows a live test of every TCP item, and sends firmware from an Intel HEX file
''' one block at a time. offsetCfg, filled in the constructor, gives each control of campiCfg its
''' register, and creaBloccoCfg, applicaBloccoCfg and mostraTest all rely on it; cfgTCP and nTCP
''' mirror the rows of ucTCP1. Three timers drive the long work on the UI thread: TimerRA watches
''' the search, TimerTest refreshes the test, and TimerDwn sends one firmware block a tick. The
''' device library must be loaded and offsetCfg built before any block is applied, because
''' validation checks both.
''' </summary>
Public Class Procedura_guidata

    ' Most TCP items the gateway takes
    Public Const MAX_TCP_ITEMS As Integer = 100
    ' Configuration block: 0 magic, 1 length, 2.. the settings of the pages (campiCfg, strings
    ' of 16 characters in 8 registers), OFF_NTCP the number of items, then 16 registers an item.
    Public Const MAGIC_CFG As UShort = &H5A47US
    ''' <summary>
    ''' Register holding the item count; its item records start at OFF_NTCP + 1.
    ''' </summary>
    Public Const OFF_NTCP As Integer = 81
    Public Const REG_ITEM As Integer = 16
    ''' <summary>
    ''' 81 + 1 + 100 * 16 = 1682 registers, so a saved file is exactly 3364 bytes.
    ''' </summary>
    Public Const LEN_CFG As Integer = OFF_NTCP + 1 + MAX_TCP_ITEMS * REG_ITEM
    ''' <summary>
    ''' cercaGateway compares the gateway's code register with this value to accept it.
    ''' </summary>
    Public Const CODICE_PRODOTTO As UShort = &H5A47US
    Public Const FILE_DISPOSITIVI As String = "dispositivi.txt"
    ' Firmware update: registers of the gateway's boot loader and bytes a block
    Public Const REG_FW_COMANDO As Integer = 5000
    ''' <summary>
    ''' Takes the image length (two registers) and the checksum, written by concludiAggiornamento.
    ''' </summary>
    Public Const REG_FW_FINE As Integer = 5001
    ''' <summary>
    ''' Reads 1 when the gateway confirms the update.
    ''' </summary>
    Public Const REG_FW_STATO As Integer = 5010
    ''' <summary>
    ''' Each block goes here as block number, byte count, then data two bytes a register.
    ''' </summary>
    Public Const REG_FW_BLOCCO As Integer = 5100
    ''' <summary>
    ''' Bytes of image a block carries; the last block may be shorter.
    ''' </summary>
    Public Const BLOCCO_FW As Integer = 200

    ' TCP items of the configuration on screen
    Public cfgTCP(MAX_TCP_ITEMS - 1) As clsTCPitem
    ''' <summary>
    ''' Count of used entries in cfgTCP; entries from nTCP on are Nothing, and row i of ucTCP1 is
    ''' entry i.
    ''' </summary>
    Public nTCP As Integer = 0

    ' Device library: modules (clsModuloDratefen), device names, resource names a device
    Public moduli As New ArrayList
    ''' <summary>
    ''' Device names in order of first appearance in the library; index 0 is the custom device, and
    ''' an item's rs485_device_id indexes this array.
    ''' </summary>
    Public moduliName() As String
    ''' <summary>
    ''' An ArrayList of resource names for each index of moduliName; entry 0 stays empty, which is
    ''' why applicaBloccoCfg skips the resource check for device 0.
    ''' </summary>
    Public risorse As New ArrayList

    ''' <summary>
    ''' Data type names whose index is the rs485_data_type code 0 to 8 that nRegistri and
    ''' decodificaValore switch on.
    ''' </summary>
    Public tipoDato() As String
    Public tipoDatoShort() As String

    Public gateway As clsModbusTCP
    ''' <summary>
    ''' Set True only when a search finds the gateway; sending and reading the configuration refuse
    ''' to run while it is False.
    ''' </summary>
    Public connesso As Boolean = False
    ''' <summary>
    ''' The background search; TimerRA_Tick reads its result once it completes.
    ''' </summary>
    Private ricercaTask As Task(Of Boolean)
    Private ricercaPerTest As Boolean
    ''' <summary>
    ''' Items of the gateway's own block, kept for every TimerTest tick; they may differ from
    ''' cfgTCP.
    ''' </summary>
    Private testItems() As clsTCPstatusItem
    ''' <summary>
    ''' Modbus unit address used for test reads, taken from numTCPaddr1 in the gateway's block.
    ''' </summary>
    Private testUnit As Byte
    Public immagineFw() As Byte
    ''' <summary>
    ''' Index of the next firmware block inviaBloccoFw sends; avviaAggiornamento resets it.
    ''' </summary>
    Private bloccoFw As Integer

    ''' <summary>
    ''' The wizard pages in the order Avanti and Indietro walk them.
    ''' </summary>
    Private pagineCfg() As TabPage
    ''' <summary>
    ''' Every configuration field in block order; the default values in nuovaConfigurazione follow
    ''' this same order.
    ''' </summary>
    Private campiCfg() As Control
    ''' <summary>
    ''' Register offset of each control of campiCfg inside the configuration block.
    ''' </summary>
    Private offsetCfg As New Dictionary(Of Control, Integer)

    Public Sub New()
        ' The culture is set before InitializeComponent so the designer's localized texts load in
        ' the chosen language; impostaLingua only saves it, so a change takes effect at the next
        ' start.
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(My.Settings.Lingua)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        pagineCfg = New TabPage() {TabPage2, TabPage3, TabPage4, DratefenTabPage2, DratefenTabPage1, TabPage26}
        campiCfg = New Control() {cmbDHCP, numIP1, numIP2, numIP3, numIP4, numMASK1, numMASK2, numMASK3, numMASK4, _
            numGAT1, numGAT2, numGAT3, numGAT4, chkMAC, numMAC1, numMAC2, numMAC3, numMAC4, numMAC5, numMAC6, txtMACpsw, _
            numWebSrvPort, txtWebSrvUser, txtWebSrvPsw, _
            numTCPport1, numTCPport2, numTCPport3, numTCPport4, numTCPport5, numTCPport6, numTCPport7, numTCPport8, _
            numTCPaddr1, numTCPaddr2, numTCPaddr3, numTCPaddr4, numTCPaddr5, numTCPaddr6, numTCPaddr7, numTCPaddr8, _
            cmbTCPreplyMode1, numTCPtmo1, _
            cmb485baud1, cmb485parity1, cmb485stopBits1, num485tmo1, num485delay1, num485ntent1, _
            cmb485baud2, cmb485parity2, cmb485stopBits2, num485tmo2, num485delay2, num485ntent2, _
            cmbExtMode, cmbExtModeFailRsp, numExtMode4851mbaddr, numExtMode4852mbaddr}
        ' Offsets start after the magic and length registers: a TextBox takes 8 registers (16
        ' characters), any other control 1. So cmbDHCP gets 2, numIP1 gets 3, and a text field at
        ' offset 22 moves the next control to 30.
        Dim o As Integer = 2
        For Each c As Control In campiCfg
            offsetCfg(c) = o
            o += If(TypeOf c Is TextBox, 8, 1)
        Next

        ' The order here fixes the type codes: 0 16 bit, 1 unsigned 16, 2 32 bit, 3 unsigned 32, 4
        ' and 5 their swapped forms, 6 float, 7 float swapped, 8 bit.
        tipoDato = New String() {My.Resources.tipoDato16bit, My.Resources.tipoDatoU16bit, My.Resources.tipoDato32bit, _
            My.Resources.tipoDatoU32bit, My.Resources.tipoDato32bitSwapped, My.Resources.tipoDatoU32bitSwapped, _
            My.Resources.tipoDatoFp, My.Resources.tipoDatoFpSwapped, My.Resources.tipoDatoBit}
        tipoDatoShort = New String() {My.Resources.tipoDato16bitShort, My.Resources.tipoDatoU16bitShort, My.Resources.tipoDato32bitShort, _
            My.Resources.tipoDatoU32bitShort, My.Resources.tipoDato32bitSwappedShort, My.Resources.tipoDatoU32bitSwappedShort, _
            My.Resources.tipoDatoFpShort, My.Resources.tipoDatoFpSwappedShort, My.Resources.tipoDatoBit}

        ' A library that fails to load leaves only the custom device, so the form still opens and
        ' items can still be built by hand.
        Try
            leggiDispositivi(IO.Path.Combine(cartellaProgramma(), FILE_DISPOSITIVI))
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
        ucTCP1.setTipoDati(tipoDatoShort)
        ucTCP1.setRisorse(risorse)
        ucTCP1.setModuliName(moduliName)
        ucTCPstat.setTipoDati(tipoDatoShort)

        ' One client object serves the search, the configuration transfers, the test and the
        ' firmware update.
        gateway = New clsModbusTCP(My.Settings.IndirizzoGateway, My.Settings.PortaGateway, 1000)

        ' Each language item carries its culture code in Tag, and Lingua_Click reads it from
        ' there.
        For Each l As String() In New String()() {New String() {"en", "English"}, New String() {"it", "Italiano"}}
            Dim m As New ToolStripMenuItem(l(1))
            m.Tag = l(0)
            m.Checked = (l(0) = My.Settings.Lingua)
            AddHandler m.Click, AddressOf Lingua_Click
            LinguaToolStripMenuItem1.DropDownItems.Add(m)
        Next

        Label_version.Text = "v" & My.Application.Info.Version.ToString(3)
        txtStato.Text = My.Resources.StNonConnesso
        btnSendUpdateFw.Enabled = False
        ' Must follow the offsetCfg loop and the library load, since applicaBloccoCfg looks up
        ' every field's offset and validates against moduliName.
        nuovaConfigurazione()
        Tab.SelectedTab = TabPage35
        aggiornaNavigazione()
    End Sub

    ''' <summary>
    ''' Shows msg in a message box titled Errore, with the message of ex when one is given.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal msg As String, ByVal ex As Exception)
        If ex IsNot Nothing Then
            msg = msg & vbCrLf & ex.Message
        End If
        MessageBox.Show(Me, msg, My.Resources.Errore, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub visualizzaMsg(ByVal msg As String)
        MessageBox.Show(Me, msg, My.Resources.Messaggio, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub visualizzaAttenzione(ByVal msg As String)
        MessageBox.Show(Me, msg, My.Resources.Attenzione, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Public Shared Function cartellaProgramma() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    Private Function cartellaLavoro() As String
        Dim d As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), My.Resources.WorkDir)
        IO.Directory.CreateDirectory(d)
        Return d
    End Function

#Region "Navigation"

    Private Sub aggiornaNavigazione()
        ' IndexOf gives -1 off the wizard pages, which hides both buttons there; Avanti is also
        ' hidden on the last page.
        Dim i As Integer = Array.IndexOf(pagineCfg, Tab.SelectedTab)
        btnIndietro.Visible = i >= 0
        btnAvanti.Visible = i >= 0 And i < pagineCfg.Length - 1
        ' Leaving the test or search page stops its timer, so no test reads or search handling run
        ' in the background after that.
        If Tab.SelectedTab IsNot TabPage33 Then TimerTest.Stop()
        If Tab.SelectedTab IsNot TabPage31 Then TimerRA.Stop()
    End Sub

    Private Sub Tab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab.SelectedIndexChanged
        aggiornaNavigazione()
    End Sub

    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        Dim i As Integer = Array.IndexOf(pagineCfg, Tab.SelectedTab)
        ' The guard keeps the last page from stepping past the end of pagineCfg.
        If i >= 0 And i < pagineCfg.Length - 1 Then Tab.SelectedTab = pagineCfg(i + 1)
    End Sub

    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        Dim i As Integer = Array.IndexOf(pagineCfg, Tab.SelectedTab)
        ' On the first wizard page Indietro leaves the wizard for the TabPage27 menu instead.
        If i > 0 Then
            Tab.SelectedTab = pagineCfg(i - 1)
        ElseIf i = 0 Then
            Tab.SelectedTab = TabPage27
        End If
    End Sub

    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Tab.SelectedTab = TabPage35
    End Sub

    Private Sub btnStartConfigurazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartConfigurazione.Click
        Tab.SelectedTab = TabPage30
    End Sub

    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        ' Only clears the flag; the gateway object stays, and a new search sets the flag again.
        connesso = False
        txtStato.Text = My.Resources.StNonConnesso
        Tab.SelectedTab = TabPage27
    End Sub

    Private Sub btnNuovaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        nuovaConfigurazione()
        Tab.SelectedTab = TabPage2
    End Sub

    Private Sub btnModCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModCfg.Click
        Tab.SelectedTab = TabPage28
    End Sub

    Private Sub btnChangeCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeCfg.Click
        Tab.SelectedTab = TabPage2
    End Sub

    Private Sub ButtonTornaMenuCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTornaMenuCfg.Click
        Tab.SelectedTab = TabPage27
    End Sub

#End Region

#Region "Configuration"

    ''' <summary>
    ''' Loads a new configuration with default values and an empty item list.
    ''' </summary>
    Public Sub nuovaConfigurazione()
        ' One default for each control of campiCfg, in the same order (58 values); -1 leaves the
        ' register at zero, which is how the three text fields get their value, user and password
        ' being written just after.
        Dim v() As Integer = {0, 192, 168, 1, 100, 255, 255, 255, 0, 192, 168, 1, 1, 0, 0, 0, 0, 0, 0, 0, -1, _
            80, -1, -1, 502, 0, 0, 0, 0, 0, 0, 0, 1, 1, 1, 1, 1, 1, 1, 1, 0, 1000, _
            3, 0, 0, 1000, 10, 3, 3, 0, 0, 1000, 10, 3, 0, 0, 1, 2}
        Dim b(LEN_CFG - 1) As UShort
        b(0) = MAGIC_CFG
        b(1) = LEN_CFG
        For i As Integer = 0 To campiCfg.Length - 1
            ' Each default goes to its control's offset, not to index i, because text fields take
            ' 8 registers.
            If v(i) >= 0 Then b(offsetCfg(campiCfg(i))) = CUShort(v(i))
        Next
        scriviTesto(b, offsetCfg(txtWebSrvUser), "admin")
        scriviTesto(b, offsetCfg(txtWebSrvPsw), "admin")
        ' The defaults go through the same check and display path as a loaded file, so a default
        ' outside a control's range would make this silently do nothing.
        applicaBloccoCfg(b)
    End Sub

    Private Shared Sub scriviTesto(ByVal b() As UShort, ByVal o As Integer, ByVal s As String)
        ' Packs up to 16 characters two to a register, first one in the high byte, each cut to 8
        ' bits; shorter strings are padded with zeros and longer ones are cut. For "admin": o =
        ' a,d; o+1 = m,i; o+2 = n,0; o+3 to o+7 are 0.
        For i As Integer = 0 To 15
            Dim c As Integer = If(i < s.Length, AscW(s(i)) And &HFF, 0)
            ' An even index overwrites the register and an odd one ORs into its low byte, so the
            ' even character must come first.
            If i Mod 2 = 0 Then b(o + i \ 2) = CUShort(c << 8) Else b(o + i \ 2) = b(o + i \ 2) Or CUShort(c)
        Next
    End Sub

    Private Shared Function leggiTesto(ByVal b() As UShort, ByVal o As Integer) As String
        Dim s As New System.Text.StringBuilder
        For i As Integer = 0 To 15
            Dim c As Integer = If(i Mod 2 = 0, b(o + i \ 2) >> 8, b(o + i \ 2) And &HFF)
            ' A zero byte ends the string, so a full 16-character text has no terminator and a
            ' string with a zero char in it reads back cut short.
            If c = 0 Then Exit For
            s.Append(ChrW(c))
        Next
        Return s.ToString()
    End Function

    ''' <summary>
    ''' The configuration on screen as a block of 16-bit registers (LEN_CFG of them).
    ''' </summary>
    Public Function creaBloccoCfg() As UShort()
        Dim b(LEN_CFG - 1) As UShort
        b(0) = MAGIC_CFG
        b(1) = LEN_CFG
        For Each c As Control In campiCfg
            Dim o As Integer = offsetCfg(c)
            If TypeOf c Is ComboBox Then
                ' A combo with no selection (-1) is stored as 0.
                b(o) = CUShort(Math.Max(DirectCast(c, ComboBox).SelectedIndex, 0))
            ElseIf TypeOf c Is NumericUpDown Then
                b(o) = CUShort(DirectCast(c, NumericUpDown).Value)
            ElseIf TypeOf c Is CheckBox Then
                b(o) = CUShort(If(DirectCast(c, CheckBox).Checked, 1, 0))
            Else
                scriviTesto(b, o, c.Text)
            End If
        Next
        ' Only the first nTCP records are filled; the rest of the block stays zero.
        b(OFF_NTCP) = CUShort(nTCP)
        For i As Integer = 0 To nTCP - 1
            Dim t As clsTCPitem = cfgTCP(i)
            ' Record i begins at 82 + 16 * i: eight numeric registers, then the name in the next
            ' eight.
            Dim o As Integer = OFF_NTCP + 1 + i * REG_ITEM
            b(o) = CUShort(t.tcp_reg_addr)
            b(o + 1) = CUShort(t.rs485)
            b(o + 2) = CUShort(t.rs485_addr)
            b(o + 3) = CUShort(t.rs485_reg_addr)
            b(o + 4) = CUShort(t.rs485_req_type)
            b(o + 5) = CUShort(t.rs485_data_type)
            b(o + 6) = CUShort(t.rs485_device_id)
            b(o + 7) = CUShort(t.rs485_resource_id)
            scriviTesto(b, o + 8, t.nome)
        Next
        Return b
    End Function

    ''' <summary>
    ''' The TCP items of a block.
    ''' </summary>
    Public Shared Function itemsDaBlocco(ByVal b() As UShort) As clsTCPstatusItem()
        ' The count comes straight from the block, so 0 gives an empty array; the caller must keep
        ' it at or below MAX_TCP_ITEMS, or the reads run past the LEN_CFG registers and throw.
        Dim r(b(OFF_NTCP) - 1) As clsTCPstatusItem
        For i As Integer = 0 To r.Length - 1
            Dim o As Integer = OFF_NTCP + 1 + i * REG_ITEM
            Dim t As New clsTCPstatusItem
            t.tcp_reg_addr = b(o)
            t.rs485 = b(o + 1)
            t.rs485_addr = b(o + 2)
            t.rs485_reg_addr = b(o + 3)
            t.rs485_req_type = b(o + 4)
            t.rs485_data_type = b(o + 5)
            t.rs485_device_id = b(o + 6)
            t.rs485_resource_id = b(o + 7)
            t.nome = leggiTesto(b, o + 8)
            r(i) = t
        Next
        Return r
    End Function

    ''' <summary>
    ''' Checks that b is a configuration whose every value fits its field and the device library,
    ''' then shows it on every page and in the item list. Returns False, changing nothing, when it
    ''' is not.
    ''' </summary>
    Public Function applicaBloccoCfg(ByVal b() As UShort) As Boolean
        ' Header checks: exact length, magic and length registers, and an item count that fits
        ' cfgTCP.
        If b Is Nothing OrElse b.Length <> LEN_CFG OrElse b(0) <> MAGIC_CFG OrElse b(1) <> LEN_CFG OrElse b(OFF_NTCP) > MAX_TCP_ITEMS Then Return False
        ' First pass only checks, so an invalid block returns before any control changes; the
        ' second pass writes.
        For Each c As Control In campiCfg
            Dim v As Integer = b(offsetCfg(c))
            ' Registers are unsigned, so only the upper bounds can fail for combos and check
            ' boxes.
            If TypeOf c Is ComboBox AndAlso v >= DirectCast(c, ComboBox).Items.Count Then Return False
            If TypeOf c Is NumericUpDown AndAlso (v < DirectCast(c, NumericUpDown).Minimum Or v > DirectCast(c, NumericUpDown).Maximum) Then Return False
            If TypeOf c Is CheckBox AndAlso v > 1 Then Return False
        Next
        Dim items() As clsTCPstatusItem = itemsDaBlocco(b)
        For Each t As clsTCPitem In items
            ' Request type 0 to 3 maps to the four read function codes leggiItem uses; data type 0
            ' to 8 matches tipoDato; the device must exist in the loaded library.
            If t.rs485 > 1 Or t.rs485_req_type > 3 Or t.rs485_data_type > 8 Or t.rs485_device_id >= moduliName.Length Then Return False
            ' Device 0, the custom one, has no resource list, so its resource id is not checked.
            If t.rs485_device_id > 0 AndAlso t.rs485_resource_id >= DirectCast(risorse(t.rs485_device_id), ArrayList).Count Then Return False
        Next

        For Each c As Control In campiCfg
            Dim v As Integer = b(offsetCfg(c))
            If TypeOf c Is ComboBox Then
                DirectCast(c, ComboBox).SelectedIndex = v
            ElseIf TypeOf c Is NumericUpDown Then
                DirectCast(c, NumericUpDown).Value = v
            ElseIf TypeOf c Is CheckBox Then
                DirectCast(c, CheckBox).Checked = (v = 1)
            Else
                c.Text = leggiTesto(b, offsetCfg(c))
            End If
        Next
        ' Called directly because setting a control to the value it already has raises no change
        ' event, and the enabled state must still follow the new values.
        aggiornaCampiIP()
        aggiornaCampiMAC()
        ' A fresh array drops the old items before aggiungiTCPitem refills cfgTCP and ucTCP1 from
        ' index 0.
        ReDim cfgTCP(MAX_TCP_ITEMS - 1)
        nTCP = 0
        ucTCP1.clear()
        For Each t As clsTCPitem In items
            aggiungiTCPitem(t)
        Next
        Return True
    End Function

    Private Sub aggiornaCampiIP()
        ' Index 1 of the DHCP combo disables the twelve address fields; any other index, -1
        ' included, enables them.
        Dim en As Boolean = cmbDHCP.SelectedIndex <> 1
        For Each n As NumericUpDown In New NumericUpDown() {numIP1, numIP2, numIP3, numIP4, numMASK1, numMASK2, numMASK3, numMASK4, numGAT1, numGAT2, numGAT3, numGAT4}
            n.Enabled = en
        Next
    End Sub

    Private Sub aggiornaCampiMAC()
        For Each c As Control In New Control() {numMAC1, numMAC2, numMAC3, numMAC4, numMAC5, numMAC6, txtMACpsw}
            c.Enabled = chkMAC.Checked
        Next
    End Sub

    Private Sub cmbDHCP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDHCP.SelectedIndexChanged
        aggiornaCampiIP()
    End Sub

    Private Sub chkMAC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMAC.CheckedChanged
        aggiornaCampiMAC()
    End Sub

    ''' <summary>
    ''' Reads the device library: one line a resource, "device;resource;register;data type", the
    ''' register one-based; lines starting with # are comments. Device 0 is the custom device.
    ''' A file that can't be read leaves the custom device alone and throws.
    ''' </summary>
    Public Sub leggiDispositivi(ByVal path As String)
        ' The fields are reset to the custom device alone before reading, so a throw below leaves
        ' exactly that; the parsed lists go in only after the whole file has read cleanly.
        moduli = New ArrayList
        risorse = New ArrayList
        risorse.Add(New ArrayList)
        moduliName = New String() {My.Resources.deviceCustom}
        Dim m As New ArrayList
        Dim r As New ArrayList
        Dim nomi As New List(Of String)
        nomi.Add(My.Resources.deviceCustom)
        r.Add(New ArrayList)
        For Each l As String In IO.File.ReadAllLines(path)
            ' Blank lines are skipped after trimming, but # counts only in the first column.
            If l.Trim() = "" OrElse l.StartsWith("#") Then Continue For
            Dim f() As String = l.Split(";"c)
            If f.Length <> 4 Then Throw New IO.InvalidDataException(l)
            Dim ms As New clsModuloDratefen
            ms.rs485_device_id_name = f(0).Trim()
            ms.rs485_resource_id_name = f(1).Trim()
            ' Integer.Parse throws on a field that is not a number, and that reaches the caller
            ' like the InvalidDataException.
            ms.rs485_reg_addr = Integer.Parse(f(2))
            ms.rs485_data_type = Integer.Parse(f(3))
            ' The library takes register 1 to 65536 and data types 0 to 7; type 8, bit, is not
            ' accepted here.
            If ms.rs485_reg_addr < 1 Or ms.rs485_reg_addr > 65536 Or ms.rs485_data_type < 0 Or ms.rs485_data_type > 7 Then Throw New IO.InvalidDataException(l)
            If Not nomi.Contains(ms.rs485_device_id_name) Then
                nomi.Add(ms.rs485_device_id_name)
                r.Add(New ArrayList)
            End If
            ' The resource joins the list of its device, found by name; a repeated resource name
            ' is added again.
            DirectCast(r(nomi.IndexOf(ms.rs485_device_id_name)), ArrayList).Add(ms.rs485_resource_id_name)
            m.Add(ms)
        Next
        moduli = m
        risorse = r
        moduliName = nomi.ToArray()
    End Sub

    Private Sub btnSaveCfgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click
        Using d As New SaveFileDialog
            d.Title = My.Resources.SelSaveFile
            d.Filter = "Configuration (*.zgc)|*.zgc|*.*|*.*"
            d.InitialDirectory = cartellaLavoro()
            If d.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
            Try
                salvaFileCfg(d.FileName)
            Catch ex As Exception
                visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
            End Try
        End Using
    End Sub

    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Using d As New OpenFileDialog
            d.Title = My.Resources.SelLoadFile
            d.Filter = "Configuration (*.zgc)|*.zgc|*.*|*.*"
            d.InitialDirectory = cartellaLavoro()
            If d.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
            Try
                ' False means the file read but is not a valid configuration; an exception means
                ' it could not be read.
                If Not caricaFileCfg(d.FileName) Then
                    visualizzaMsgErrore(My.Resources.ErrLoadFileNotValid, Nothing)
                    Exit Sub
                End If
            Catch ex As Exception
                visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
                Exit Sub
            End Try
            Tab.SelectedTab = TabPage29
        End Using
    End Sub

    ''' <summary>
    ''' Writes the configuration block to path, its registers little-endian.
    ''' </summary>
    Public Sub salvaFileCfg(ByVal path As String)
        Dim b() As UShort = creaBloccoCfg()
        ' Buffer.BlockCopy copies the registers' memory as is, two bytes each, so 1682 registers
        ' make 3364 bytes.
        Dim d(b.Length * 2 - 1) As Byte
        Buffer.BlockCopy(b, 0, d, 0, d.Length)
        IO.File.WriteAllBytes(path, d)
    End Sub

    ''' <summary>
    ''' Reads a configuration file back; False when it is no configuration.
    ''' </summary>
    Public Function caricaFileCfg(ByVal path As String) As Boolean
        Dim d() As Byte = IO.File.ReadAllBytes(path)
        ' Any other size is rejected before copying, which also keeps BlockCopy inside b.
        If d.Length <> LEN_CFG * 2 Then Return False
        Dim b(LEN_CFG - 1) As UShort
        Buffer.BlockCopy(d, 0, b, 0, d.Length)
        Return applicaBloccoCfg(b)
    End Function

#End Region

#Region "TCP items"

    Public Sub aggiungiTCPitem(ByVal c As clsTCPitem)
        ' Needs nTCP < MAX_TCP_ITEMS; btnTCP1Add checks that, and applicaBloccoCfg never passes
        ' more than MAX_TCP_ITEMS items.
        cfgTCP(nTCP) = c
        nTCP += 1
        ucTCP1.AddNext(c)
    End Sub

    Private Function creaDialogoTCP() As frmTCPcfgItem
        ' The dialog gets the live cfgTCP array and count, with the form's position and size.
        Return New frmTCPcfgItem(Me, cfgTCP, nTCP, moduli, moduliName, risorse, My.Resources.TCPitem, tipoDato, _
                                 New Point(Me.Left, Me.Top), New Point(Me.Width, Me.Height))
    End Function

    ''' <summary>
    ''' The item the dialog's fields describe; addresses go back to zero-based.
    ''' </summary>
    Public Function itemDaDialogo(ByVal f As frmTCPcfgItem) As clsTCPitem
        Dim c As New clsTCPitem
        c.nome = f.txtNome.Text
        ' The dialog shows one-based register numbers; the item keeps them zero-based, so register
        ' 1 on screen is stored as 0. The Modbus address is taken as shown.
        c.tcp_reg_addr = CInt(f.numTCPreg.Value) - 1
        c.rs485 = f.cmb485num.SelectedIndex
        c.rs485_addr = CInt(f.numMBaddr.Value)
        c.rs485_reg_addr = CInt(f.numMBreg.Value) - 1
        c.rs485_req_type = f.cmbMBreqTipo.SelectedIndex
        c.rs485_data_type = f.cmbTipoDato.SelectedIndex
        c.rs485_device_id = f.cmbTipoDispositivo.SelectedIndex
        ' The custom device has no resource list, so its resource is forced to 0, matching what
        ' applicaBloccoCfg accepts.
        c.rs485_resource_id = If(c.rs485_device_id = 0, 0, f.cmbRisorsaDispositivo.SelectedIndex)
        Return c
    End Function

    Private Sub btnTCP1Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTCP1Add.Click
        If nTCP >= MAX_TCP_ITEMS Then
            visualizzaAttenzione(My.Resources.risorseTCPFull)
            Exit Sub
        End If
        Using f As frmTCPcfgItem = creaDialogoTCP()
            If f.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then aggiungiTCPitem(itemDaDialogo(f))
        End Using
    End Sub

    Private Sub btnTCP1Modifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTCP1Modifica.Click
        Dim sel As Integer = ucTCP1.getSelected()
        If sel < 0 Then Exit Sub
        Using f As frmTCPcfgItem = creaDialogoTCP()
            ' The selected row index is also the item's index in cfgTCP, since both lists keep the
            ' same order.
            f.initRisorsa(cfgTCP(sel), True, sel)
            If f.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then modificaTCPitem(sel, itemDaDialogo(f))
        End Using
    End Sub

    Public Sub modificaTCPitem(ByVal sel As Integer, ByVal c As clsTCPitem)
        cfgTCP(sel) = c
        ucTCP1.modifica(sel, c)
    End Sub

    ''' <summary>
    ''' Removes the selected row from the list and the array.
    ''' </summary>
    Public Sub eliminaTCPitem()
        Dim sel As Integer = ucTCP1.getSelected()
        If sel < 0 Then Exit Sub
        ' Shifts the later items down one place to close the gap. With nTCP = 3 and sel = 0: entry
        ' 0 takes entry 1, entry 1 takes entry 2, nTCP becomes 2 and entry 2 is cleared.
        For i As Integer = sel To nTCP - 2
            cfgTCP(i) = cfgTCP(i + 1)
        Next
        nTCP -= 1
        cfgTCP(nTCP) = Nothing
        ucTCP1.RemoveATandReview(sel)
    End Sub

    ''' <summary>
    ''' Moves the selected row by d (-1 up, +1 down), in the array as in the list.
    ''' </summary>
    Public Sub spostaTCPitem(ByVal d As Integer)
        Dim sel As Integer = ucTCP1.getSelected()
        ' The target row must be in 0 to nTCP - 1, so the first row can't move up and the last
        ' can't move down.
        If sel < 0 Or sel + d < 0 Or sel + d >= nTCP Then Exit Sub
        Dim t As clsTCPitem = cfgTCP(sel)
        cfgTCP(sel) = cfgTCP(sel + d)
        cfgTCP(sel + d) = t
        ' The array swap and the list's own move must match, or cfgTCP and ucTCP1 go out of step.
        If d < 0 Then ucTCP1.spostaSu(sel) Else ucTCP1.spostaGiu(sel)
    End Sub

    Private Sub btnTCP1Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTCP1Del.Click
        eliminaTCPitem()
    End Sub

    Private Sub btnTCP1Su_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTCP1Su.Click
        spostaTCPitem(-1)
    End Sub

    Private Sub btnTCP1Giu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTCP1Giu.Click
        spostaTCPitem(1)
    End Sub

#End Region

#Region "Gateway"

    Private Sub btnRicercaAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaAut.Click
        avviaRicerca(False)
    End Sub

    Private Sub btnStartTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartTest.Click
        avviaRicerca(True)
    End Sub

    Private Sub avviaRicerca(ByVal perTest As Boolean)
        ricercaPerTest = perTest
        connesso = False
        txtStato.Text = My.Resources.StNonConnesso
        pBarRicercaAut.Value = 0
        Tab.SelectedTab = TabPage31
        ' The read runs on the thread pool so the form keeps working; TimerRA polls ricercaTask
        ' instead of waiting on it.
        ricercaTask = Task.Run(Function() cercaGateway())
        TimerRA.Start()
    End Sub

    ''' <summary>
    ''' True when a gateway answers at the settings' address with this product's code.
    ''' </summary>
    Public Function cercaGateway() As Boolean
        Try
            ' Reads one register at REG_CODICE with function 3; any failure, a timeout included,
            ' counts as not found, so the task never ends in an exception.
            Return gateway.leggiRegistri(clsModbusTCP.UNIT_GATEWAY, 3, clsModbusTCP.REG_CODICE, 1)(0) = CODICE_PRODOTTO
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub TimerRA_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRA.Tick
        ' The bar moves one step a tick whatever the search is doing, and stops at Maximum.
        If pBarRicercaAut.Value < pBarRicercaAut.Maximum Then pBarRicercaAut.Value += 1
        ' Result is read only once the task is complete, so the UI thread never blocks on it.
        If Not ricercaTask.IsCompleted Then Exit Sub
        TimerRA.Stop()
        If ricercaTask.Result Then
            connesso = True
            txtStato.Text = My.Resources.StConnesso
            visualizzaMsg(My.Resources.TrovatoZ)
            If ricercaPerTest Then
                avviaTest()
            Else
                Tab.SelectedTab = TabPage27
            End If
        Else
            visualizzaAttenzione(My.Resources.NonTrovatoZ)
            Tab.SelectedTab = TabPage30
        End If
    End Sub

    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        ' Only stops watching; the running task finishes on its own and its result is never read.
        TimerRA.Stop()
        Tab.SelectedTab = TabPage30
    End Sub

    ''' <summary>
    ''' Reads the gateway's configuration block, bar showing the progress.
    ''' </summary>
    Public Function leggiBloccoGateway(ByVal bar As ProgressBar) As UShort()
        Dim b(LEN_CFG - 1) As UShort
        Dim i As Integer = 0
        While i < LEN_CFG
            ' At most 125 registers a request, the Modbus limit for one read: 1682 registers take
            ' 13 reads of 125 and one of 57.
            Dim n As Integer = Math.Min(125, LEN_CFG - i)
            Array.Copy(gateway.leggiRegistri(clsModbusTCP.UNIT_GATEWAY, 3, clsModbusTCP.REG_CFG + i, n), 0, b, i, n)
            i += n
            avanzamento(bar, i, LEN_CFG)
        End While
        Return b
    End Function

    Private Shared Sub avanzamento(ByVal bar As ProgressBar, ByVal i As Integer, ByVal n As Integer)
        If bar Is Nothing Then Exit Sub
        ' Multiplies before dividing so integer math keeps precision. With the bar 0 to 100, i =
        ' 1625 and n = 1682: 100 * 1625 \ 1682 = 96.
        bar.Value = bar.Minimum + (bar.Maximum - bar.Minimum) * i \ n
        ' These loops run on the UI thread, so the bar is repainted here by hand.
        bar.Refresh()
    End Sub

    ''' <summary>
    ''' Sends the configuration on screen to the gateway, bar showing the progress. True when it
    ''' changes the network settings (TabPage2, TabPage3), which the gateway takes at its restart.
    ''' </summary>
    Public Function inviaConfigurazione(ByVal bar As ProgressBar) As Boolean
        Dim b() As UShort = creaBloccoCfg()
        Dim fineRete As Integer = offsetCfg(cmb485baud1)
        ' The network registers are read before anything is written; read after, they would
        ' already match the new block.
        Dim attuale() As UShort = gateway.leggiRegistri(clsModbusTCP.UNIT_GATEWAY, 3, clsModbusTCP.REG_CFG, fineRete)
        Dim i As Integer = 0
        While i < LEN_CFG
            ' At most 123 registers a write, the Modbus limit for one multiple-register write: 13
            ' writes of 123 and one of 83.
            Dim n As Integer = Math.Min(123, LEN_CFG - i)
            Dim v(n - 1) As UShort
            Array.Copy(b, i, v, 0, n)
            gateway.scriviRegistri(clsModbusTCP.UNIT_GATEWAY, clsModbusTCP.REG_CFG + i, v)
            i += n
            avanzamento(bar, i, LEN_CFG)
        End While
        ' Registers 0 and 1 are magic and length, so comparison starts at 2 and stops before the
        ' first serial field; any change there returns True.
        For i = 2 To fineRete - 1
            If attuale(i) <> b(i) Then Return True
        Next
        Return False
    End Function

    Private Sub inviaAlGateway(ByVal bar As ProgressBar)
        If Not connesso Then
            visualizzaAttenzione(My.Resources.NonConnessoaZ)
            Exit Sub
        End If
        Try
            If inviaConfigurazione(bar) Then
                visualizzaMsg(My.Resources.SendOk & vbCrLf & My.Resources.avvertimentoRestart)
            Else
                visualizzaMsg(My.Resources.SendOk)
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.SendErr, ex)
        End Try
    End Sub

    Private Sub Btn_InviaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_InviaCfg.Click
        inviaAlGateway(pBar1)
    End Sub

    Private Sub btnSendStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click
        inviaAlGateway(pBar3)
    End Sub

    Private Sub btnLoadStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        If Not connesso Then
            visualizzaAttenzione(My.Resources.NonConnessoaZ)
            Exit Sub
        End If
        Dim valida As Boolean
        Try
            ' The block goes through the same validation as a file, so an invalid one leaves the
            ' screen as it was.
            valida = applicaBloccoCfg(leggiBloccoGateway(pBar2))
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ReadErr, ex)
            Exit Sub
        End Try
        If Not valida Then
            visualizzaMsgErrore(My.Resources.ReadErr, Nothing)
            Exit Sub
        End If
        visualizzaMsg(My.Resources.ReadOk)
        Tab.SelectedTab = TabPage29
    End Sub

#End Region

#Region "Test"

    ''' <summary>
    ''' Reads the gateway's configuration, shows its settings and one row an item on the test page
    ''' and starts reading the items every second.
    ''' </summary>
    Public Sub avviaTest()
        Dim b() As UShort
        Try
            ' Only the read is guarded; the test page shows what the gateway holds, not the
            ' configuration on screen.
            b = leggiBloccoGateway(pBarTest)
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ReadErr, ex)
            Exit Sub
        End Try
        mostraTest(b)
        Tab.SelectedTab = TabPage33
        TimerTest.Start()
    End Sub

    Public Sub mostraTest(ByVal b() As UShort)
        ' The gateway's block uses the form's layout, so offsetCfg locates each setting in it.
        Dim o As Integer = offsetCfg(numIP1)
        txtTestIP.Text = String.Format("{0}.{1}.{2}.{3}", b(o), b(o + 1), b(o + 2), b(o + 3))
        o = offsetCfg(numMASK1)
        txtTestMask.Text = String.Format("{0}.{1}.{2}.{3}", b(o), b(o + 1), b(o + 2), b(o + 3))
        o = offsetCfg(numGAT1)
        txtTestGat.Text = String.Format("{0}.{1}.{2}.{3}", b(o), b(o + 1), b(o + 2), b(o + 3))
        o = offsetCfg(numMAC1)
        ' Six registers as two hex digits each, so 0, 1, 2, 3, 4, 5 reads 00:01:02:03:04:05.
        txtTestMAC.Text = String.Format("{0:X2}:{1:X2}:{2:X2}:{3:X2}:{4:X2}:{5:X2}", b(o), b(o + 1), b(o + 2), b(o + 3), b(o + 4), b(o + 5))
        Dim m As Integer = b(offsetCfg(cmbExtMode))
        ' A mode index the combo does not have shows as empty text.
        txtTestWkmode.Text = If(m < cmbExtMode.Items.Count, CStr(cmbExtMode.Items(m)), "")
        ' Clamped so a register above 255 still fits the one-byte unit address.
        testUnit = CByte(Math.Min(b(offsetCfg(numTCPaddr1)), 255))
        testItems = itemsDaBlocco(b)
        ucTCPstat.clear()
        ucTCPstat.Init(testItems.Length)
        For i As Integer = 0 To testItems.Length - 1
            ucTCPstat.items(i).Init(i + 1, testItems(i))
        Next
    End Sub

    ''' <summary>
    ''' Reads every item of the test page once and shows its value, or FAIL.
    ''' </summary>
    Public Sub aggiornaTest()
        For i As Integer = 0 To testItems.Length - 1
            Dim t As clsTCPstatusItem = testItems(i)
            ' A failing item only marks its own row; the loop goes on with the rest.
            Try
                t.tcpVal = leggiItem(t)
                t.tcpStat = False
            Catch ex As Exception
                t.tcpVal = ""
                t.tcpStat = True
            End Try
            ucTCPstat.items(i).setTestStato(t.tcpStat, t.tcpVal)
            ' The bar counts items read in this pass.
            avanzamento(pBarTest, i + 1, testItems.Length)
        Next
    End Sub

    Private Sub TimerTest_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTest.Tick
        aggiornaTest()
    End Sub

    ''' <summary>
    ''' Registers an item of data type dt takes: one for 16 bit and bit, two for the rest.
    ''' </summary>
    Public Shared Function nRegistri(ByVal dt As Integer) As Integer
        ' Codes 0, 1 and 8 (16 bit, unsigned 16, bit) take one register; 32-bit and float types
        ' take two.
        Return If(dt = 0 Or dt = 1 Or dt = 8, 1, 2)
    End Function

    ''' <summary>
    ''' Reads item t with the function its request type names, at its TCP address.
    ''' </summary>
    Public Function leggiItem(ByVal t As clsTCPitem) As String
        ' Request type 0 to 3 becomes Modbus function 1 to 4; functions 1 and 2 read a single bit,
        ' 3 and 4 read registers.
        Dim fc As Byte = CByte(t.rs485_req_type + 1)
        If t.rs485_req_type < 2 Then
            Return If(gateway.leggiBit(testUnit, fc, t.tcp_reg_addr, 1)(0), "1", "0")
        End If
        Return decodificaValore(t.rs485_data_type, gateway.leggiRegistri(testUnit, fc, t.tcp_reg_addr, nRegistri(t.rs485_data_type)))
    End Function

    ''' <summary>
    ''' The value of registers r as data type dt: swapped types take their second word first,
    ''' float is IEEE single.
    ''' </summary>
    Public Shared Function decodificaValore(ByVal dt As Integer, ByVal r() As UShort) As String
        ' Type 0 is signed: 65535 becomes -1, 32767 stays 32767.
        If dt = 0 Then Return CShort(If(r(0) > 32767, CInt(r(0)) - 65536, CInt(r(0)))).ToString()
        If dt = 1 Or dt = 8 Then Return r(0).ToString()
        Dim w As UInteger
        ' Codes 4, 5 and 7 take r(1) as the high word. For r = {1, 2}: normal gives 65538
        ' (&H00010002), swapped gives 131073 (&H00020001).
        If dt = 4 Or dt = 5 Or dt = 7 Then
            w = (CUInt(r(1)) << 16) Or r(0)
        Else
            w = (CUInt(r(0)) << 16) Or r(1)
        End If
        ' GetBytes and ToInt32 or ToSingle use the same machine byte order, so the 32 bits are
        ' reinterpreted unchanged.
        Dim d() As Byte = BitConverter.GetBytes(w)
        If dt = 2 Or dt = 4 Then Return BitConverter.ToInt32(d, 0).ToString()
        If dt = 3 Or dt = 5 Then Return w.ToString()
        ' Codes 6 and 7 end here as IEEE single: w = &H3F800000 reads as 1.
        Return BitConverter.ToSingle(d, 0).ToString()
    End Function

#End Region

#Region "Firmware update"

    Private Sub btnUpdateFirmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateFirmware.Click
        Tab.SelectedTab = TabPage6
        ' Moving to the page first means it opens even when no gateway answers.
        If Not leggiIdentificazione() Then visualizzaAttenzione(My.Resources.NonConnessoaZ)
    End Sub

    ''' <summary>
    ''' Shows the gateway's firmware version and product code; False, both empty, when none answers.
    ''' </summary>
    Public Function leggiIdentificazione() As Boolean
        ' Cleared first so a failed read leaves both fields empty.
        txtFWVersion.Text = ""
        txtFwCode.Text = ""
        Try
            Dim id() As UShort = gateway.leggiRegistri(clsModbusTCP.UNIT_GATEWAY, 3, clsModbusTCP.REG_CODICE, 2)
            ' The second register holds the version, high byte major, low byte minor: &H0203 shows
            ' as 2.03.
            txtFWVersion.Text = String.Format("{0}.{1:00}", id(1) >> 8, id(1) And &HFF)
            txtFwCode.Text = id(0).ToString("X4")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The image an Intel HEX file describes, from its lowest address to its highest (gaps &amp;HFF).
    ''' Every record is checked; a bad one throws FormatException.
    ''' </summary>
    Public Shared Function leggiHex(ByVal righe() As String) As Byte()
        Dim dati As New SortedDictionary(Of Long, Byte)
        Dim base As Long = 0
        Dim fine As Boolean = False
        For Each l As String In righe
            l = l.Trim()
            If l = "" Then Continue For
            ' A record is a colon then hex pairs, at least five bytes (count, two address bytes,
            ' type, checksum), so it needs 11 or more characters and an odd length; any line after
            ' end-of-file throws.
            If fine OrElse Not l.StartsWith(":") OrElse l.Length < 11 OrElse l.Length Mod 2 = 0 Then Throw New FormatException(l)
            Dim r((l.Length - 1) \ 2 - 1) As Byte
            Dim somma As Integer = 0
            For i As Integer = 0 To r.Length - 1
                ' Convert.ToByte with base 16 throws FormatException on non-hex digits.
                r(i) = Convert.ToByte(l.Substring(1 + 2 * i, 2), 16)
                somma += r(i)
            Next
            ' The count byte must match the data length, and all bytes including the checksum must
            ' sum to 0 modulo 256.
            If r(0) <> r.Length - 5 Or (somma And &HFF) <> 0 Then Throw New FormatException(l)
            Dim addr As Integer = CInt(r(1)) << 8 Or r(2)
            Select Case r(3)
                Case 0
                    For i As Integer = 0 To r(0) - 1
                        ' Data lands at base + address; a later record at the same address
                        ' replaces the earlier byte.
                        dati(base + addr + i) = r(4 + i)
                    Next
                Case 1
                    fine = True
                Case 2, 4
                    If r(0) <> 2 Then Throw New FormatException(l)
                    ' Type 2 shifts its value by 4, type 4 by 16: :020000040800F2 sets base to
                    ' &H08000000.
                    base = (CLng(r(4)) << 8 Or r(5)) << If(r(3) = 2, 4, 16)
                Case 3, 5
                    ' Start address records are only length-checked; their value is not used.
                    If r(0) <> 4 Then Throw New FormatException(l)
                Case Else
                    Throw New FormatException(l)
            End Select
        Next
        ' A file without an end-of-file record is rejected even if every record is good.
        If Not fine Then Throw New FormatException()
        If dati.Count = 0 Then Return New Byte() {}
        Dim primo As Long = dati.Keys.First()
        ' The image spans lowest to highest address with gaps left &HFF: bytes at &H100 and &H103
        ' give 4 bytes, the middle two &HFF.
        Dim img(CInt(dati.Keys.Last() - primo)) As Byte
        For i As Integer = 0 To img.Length - 1
            img(i) = &HFF
        Next
        For Each kv As KeyValuePair(Of Long, Byte) In dati
            img(CInt(kv.Key - primo)) = kv.Value
        Next
        Return img
    End Function

    Private Sub btnSelectFWUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectFWUpdate.Click
        Using d As New OpenFileDialog
            d.Filter = "Intel HEX (*.hex)|*.hex|*.*|*.*"
            d.InitialDirectory = cartellaLavoro()
            If d.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Cleared and disabled before parsing, so a failed load leaves nothing to send.
            immagineFw = Nothing
            btnSendUpdateFw.Enabled = False
            Dim img() As Byte
            Try
                img = leggiHex(IO.File.ReadAllLines(d.FileName))
            Catch ex As Exception
                visualizzaMsgErrore(My.Resources.HexFail, ex)
                Exit Sub
            End Try
            ' A file with only an end-of-file record parses but yields no bytes, and is refused.
            If img.Length = 0 Then
                visualizzaMsgErrore(My.Resources.invalidFileUpdate, Nothing)
                Exit Sub
            End If
            immagineFw = img
            btnSendUpdateFw.Enabled = True
            visualizzaMsg(My.Resources.HexSuccess)
        End Using
    End Sub

    Private Sub mostraStato()
        txtStato.Text = If(connesso, My.Resources.StConnesso, My.Resources.StNonConnesso)
    End Sub

    ''' <summary>
    ''' Puts the gateway into its boot loader, ready for the image's blocks.
    ''' </summary>
    Public Sub avviaAggiornamento()
        ' The command register is written first; the counter and bar are reset only if that write
        ' succeeds.
        gateway.scriviRegistri(clsModbusTCP.UNIT_GATEWAY, REG_FW_COMANDO, New UShort() {&HB007US})
        bloccoFw = 0
        barUpdate.Value = barUpdate.Minimum
        txtStato.Text = My.Resources.bootloader
    End Sub

    ''' <summary>
    ''' Sends the next block of the image; True once every block is sent.
    ''' </summary>
    Public Function inviaBloccoFw() As Boolean
        Dim da As Integer = bloccoFw * BLOCCO_FW
        ' Block k starts at byte k * 200. A 450-byte image sends 200, 200 and 50 bytes, and the
        ' third call returns True.
        Dim n As Integer = Math.Min(BLOCCO_FW, immagineFw.Length - da)
        ' Two header registers plus the data two bytes a register, rounded up: 102 registers for
        ' 200 bytes, 27 for 50.
        Dim v((n + 1) \ 2 + 1) As UShort
        v(0) = CUShort(bloccoFw)
        v(1) = CUShort(n)
        For i As Integer = 0 To n - 1
            ' Even bytes go in the high half and odd bytes in the low half; an odd last byte
            ' leaves the low half 0.
            v(2 + i \ 2) = v(2 + i \ 2) Or CUShort(CInt(immagineFw(da + i)) << If(i Mod 2 = 0, 8, 0))
        Next
        gateway.scriviRegistri(clsModbusTCP.UNIT_GATEWAY, REG_FW_BLOCCO, v)
        bloccoFw += 1
        avanzamento(barUpdate, da + n, immagineFw.Length)
        Return da + n >= immagineFw.Length
    End Function

    ''' <summary>
    ''' Gives the gateway the image's length and checksum; True when it confirms the update.
    ''' </summary>
    Public Function concludiAggiornamento() As Boolean
        Dim somma As Integer = 0
        For Each x As Byte In immagineFw
            ' The sum of all bytes kept to 16 bits.
            somma = (somma + x) And &HFFFF
        Next
        gateway.scriviRegistri(clsModbusTCP.UNIT_GATEWAY, REG_FW_FINE, _
            New UShort() {CUShort(immagineFw.Length >> 16), CUShort(immagineFw.Length And &HFFFF), CUShort(somma)})
        mostraStato()
        ' Only the status value 1 counts as confirmed.
        Return gateway.leggiRegistri(clsModbusTCP.UNIT_GATEWAY, 3, REG_FW_STATO, 1)(0) = 1
    End Function

    ''' <summary>
    ''' Stops a transfer under way; the gateway keeps its firmware.
    ''' </summary>
    Public Sub interrompiAggiornamento()
        ' The timer stops first, so no further block goes out even if the stop write throws.
        TimerDwn.Stop()
        mostraStato()
        gateway.scriviRegistri(clsModbusTCP.UNIT_GATEWAY, REG_FW_COMANDO, New UShort() {0})
    End Sub

    Private Sub btnSendUpdateFw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendUpdateFw.Click
        If immagineFw Is Nothing Then Exit Sub
        Try
            avviaAggiornamento()
            ' The timer starts only after the gateway took the start command; a throw leaves it
            ' off.
            TimerDwn.Start()
        Catch ex As Exception
            mostraStato()
            visualizzaMsgErrore(My.Resources.UpdateFail, ex)
        End Try
    End Sub

    Private Sub TimerDwn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDwn.Tick
        Try
            ' One block a tick; the other ticks return here until the last block is sent.
            If Not inviaBloccoFw() Then Exit Sub
            ' Stopped before the final exchange and its message boxes, because a message box pumps
            ' messages and a running timer would tick again.
            TimerDwn.Stop()
            If concludiAggiornamento() Then
                visualizzaMsg(My.Resources.UpdateOk)
            Else
                visualizzaMsgErrore(My.Resources.UpdateFail, Nothing)
            End If
        Catch ex As Exception
            ' Any failure ends the transfer; the next send starts again from block 0.
            TimerDwn.Stop()
            mostraStato()
            visualizzaMsgErrore(My.Resources.UpdateFail, ex)
        End Try
    End Sub

    Private Sub stopUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopUpdate.Click
        ' Runs only while a transfer is under way; errors of the stop write are ignored, and the
        ' warning always shows.
        If Not TimerDwn.Enabled Then Exit Sub
        Try
            interrompiAggiornamento()
        Catch ex As Exception
        End Try
        visualizzaAttenzione(My.Resources.UpdateWarn)
    End Sub

#End Region

#Region "Menu and help"

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, EsciToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click, HelpToolStripMenuItem.Click, btnHelp.Click
        Dim f As String = IO.Path.Combine(cartellaProgramma(), My.Resources.HelpFile)
        Try
            ' The system's viewer: xdg-open where Mono runs on Unix, the shell on Windows.
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                Process.Start("xdg-open", """" & f & """")
            Else
                Process.Start(f)
            End If
        Catch ex As Exception
            ' The message shows the help file's path with the error.
            visualizzaMsgErrore(f, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The message of the update check: the version the update address offers against this one.
    ''' </summary>
    Public Function controllaAggiornamento() As String
        Dim s As String
        Using w As New Net.WebClient
            s = w.DownloadString(My.Settings.UrlAggiornamento).Trim()
        End Using
        ' Version throws on a malformed string, and the caller shows that error's message.
        Dim v As New Version(s)
        Dim a As Version = My.Application.Info.Version
        ' Only major, minor and build are compared; a missing build (-1) counts as 0. Offered 1.3
        ' against a running 1.2.5 gives 1.3.0 > 1.2.5, so a new version is reported.
        If New Version(v.Major, v.Minor, Math.Max(v.Build, 0)) > New Version(a.Major, a.Minor, a.Build) Then
            Return String.Format(My.Resources.nuovaVersione, s)
        End If
        Return My.Resources.versioneAggiornata
    End Function

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click, ControllaAggiornamentoToolStripMenuItem.Click
        Try
            MessageBox.Show(Me, controllaAggiornamento(), My.Resources.Aggiornamento, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Aggiornamento, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the language chosen for the next start.
    ''' </summary>
    Public Sub impostaLingua(ByVal l As String)
        My.Settings.Lingua = l
        My.Settings.Save()
        For Each m As ToolStripMenuItem In LinguaToolStripMenuItem1.DropDownItems
            ' Only the item whose Tag matches stays checked.
            m.Checked = (CStr(m.Tag) = l)
        Next
    End Sub

    Private Sub Lingua_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        impostaLingua(CStr(DirectCast(sender, ToolStripMenuItem).Tag))
        visualizzaMsg(My.Resources.avvertimentoRestart)
    End Sub

#End Region

End Class
