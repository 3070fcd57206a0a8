<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class WizardTests

    ''' <summary>
    ''' Names each item "item" plus its TCP address so tests can follow items after moves and
    ''' deletions; the device is always 3 and the request type defaults to 2.
    ''' </summary>
    Private Function nuovoItem(ByVal tcp As Integer, ByVal reg As Integer, ByVal dt As Integer, Optional ByVal req As Integer = 2) As clsTCPitem
        Dim c As New clsTCPitem
        c.nome = "item" & tcp
        c.tcp_reg_addr = tcp
        c.rs485_addr = 3
        c.rs485_reg_addr = reg
        c.rs485_req_type = req
        c.rs485_data_type = dt
        Return c
    End Function

    <Fact>
    Public Sub FormStartsOnHomeWithEveryPage()
        Using f As New Procedura_guidata
            ' A new form opens on TabPage35 with all 14 pages, and its device library lists four
            ' entries, Custom device first.
            Assert.Same(f.TabPage35, f.Tab.SelectedTab)
            Assert.Equal(14, f.Tab.TabPages.Count)
            Assert.StartsWith("v", f.Label_version.Text)
            Assert.Equal(New String() {"Custom device", "Energy meter", "Temperature sensor", "Analog input module"}, f.moduliName)
        End Using
    End Sub

    <Fact>
    Public Sub NextAndBackFollowTheSettingsPages()
        Using f As New Procedura_guidata
            ' The form must be shown because PerformClick only clicks a button that can be
            ' selected, and Visible reads False on every control of a hidden form.
            f.Show()
            f.btnStartConfigurazione.PerformClick()
            Assert.Same(f.TabPage30, f.Tab.SelectedTab)
            f.btnOffline.PerformClick()
            f.btnNuovaCfg.PerformClick()
            Assert.Same(f.TabPage2, f.Tab.SelectedTab)
            ' After offline and new configuration open TabPage2, each Next click advances one page
            ' in this fixed order, and Next is hidden on the last.
            For Each p As TabPage In New TabPage() {f.TabPage3, f.TabPage4, f.DratefenTabPage2, f.DratefenTabPage1, f.TabPage26}
                f.btnAvanti.PerformClick()
                Assert.Same(p, f.Tab.SelectedTab)
            Next
            Assert.False(f.btnAvanti.Visible)
            ' The configuration menu is TabPage27 with Back hidden; Back from the first settings
            ' page of a new configuration also returns there.
            f.ButtonTornaMenuCfg.PerformClick()
            Assert.Same(f.TabPage27, f.Tab.SelectedTab)
            Assert.False(f.btnIndietro.Visible)
            f.btnNuovaCfg.PerformClick()
            f.btnIndietro.PerformClick()
            Assert.Same(f.TabPage27, f.Tab.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub DhcpAndMacEnableTheirFields()
        Using f As New Procedura_guidata
            ' DHCP index 1 disables the static address and gateway fields and index 0 enables
            ' them; the MAC password stays disabled until chkMAC is checked.
            f.cmbDHCP.SelectedIndex = 1
            Assert.False(f.numIP1.Enabled)
            Assert.False(f.numGAT4.Enabled)
            f.cmbDHCP.SelectedIndex = 0
            Assert.True(f.numMASK2.Enabled)
            Assert.False(f.txtMACpsw.Enabled)
            f.chkMAC.Checked = True
            Assert.True(f.numMAC6.Enabled And f.txtMACpsw.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ConfigurationFileRoundTrips()
        Dim path As String = IO.Path.GetTempFileName()
        Using f As New Procedura_guidata
            f.numIP4.Value = 77
            f.cmb485baud2.SelectedIndex = 7
            f.txtWebSrvUser.Text = "operator"
            f.chkMAC.Checked = True
            f.aggiungiTCPitem(nuovoItem(10, 99, 6))
            f.aggiungiTCPitem(nuovoItem(0, 5, 8, 0))
            ' Saved from one form and loaded into a fresh one, so every asserted value, including
            ' chkMAC enabling the MAC fields, must come from the file.
            f.salvaFileCfg(path)
        End Using
        Using g As New Procedura_guidata
            Assert.True(g.caricaFileCfg(path))
            Assert.Equal(77D, g.numIP4.Value)
            Assert.Equal(7, g.cmb485baud2.SelectedIndex)
            Assert.Equal("operator", g.txtWebSrvUser.Text)
            Assert.True(g.numMAC1.Enabled)
            Assert.Equal(2, g.nTCP)
            Assert.Equal("item10", g.cfgTCP(0).nome)
            Assert.Equal(99, g.cfgTCP(0).rs485_reg_addr)
            Assert.Equal(8, g.cfgTCP(1).rs485_data_type)
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub FileThatIsNoConfigurationLeavesTheScreenAlone()
        Dim path As String = IO.Path.GetTempFileName()
        Using f As New Procedura_guidata
            f.aggiungiTCPitem(nuovoItem(1, 1, 0))
            f.numIP3.Value = 9
            IO.File.WriteAllText(path, "not a configuration")
            Assert.False(f.caricaFileCfg(path))
            Dim b() As UShort = f.creaBloccoCfg()
            ' With 99 written at OFF_NTCP + 7, applicaBloccoCfg must reject the block and, like
            ' the failed file load, leave numIP3 at 9 and the single item in place.
            b(Procedura_guidata.OFF_NTCP + 1 + 6) = 99
            Assert.False(f.applicaBloccoCfg(b))
            Assert.Equal(9D, f.numIP3.Value)
            Assert.Equal(1, f.nTCP)
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub ItemsAreAddedEditedMovedAndRemoved()
        Using f As New Procedura_guidata
            ' Picking device 1, Energy meter, and its resource 2 fills register 4, request type 2
            ' and data type 6; as the first item it takes TCP address 0.
            Using d As New frmTCPcfgItem(f, f.cfgTCP, f.nTCP, f.moduli, f.moduliName, f.risorse, "TCP item", f.tipoDato, New Point(0, 0), New Point(800, 600))
                d.txtNome.Text = "meter"
                d.cmbTipoDispositivo.SelectedIndex = 1
                d.cmbRisorsaDispositivo.SelectedIndex = 2
                f.aggiungiTCPitem(f.itemDaDialogo(d))
            End Using
            Dim c As clsTCPitem = f.cfgTCP(0)
            Assert.Equal(New Integer() {0, 1, 2, 4, 2, 6}, New Integer() {c.tcp_reg_addr, c.rs485_device_id, c.rs485_resource_id, c.rs485_reg_addr, c.rs485_req_type, c.rs485_data_type})
            f.aggiungiTCPitem(nuovoItem(5, 7, 0))
            f.aggiungiTCPitem(nuovoItem(6, 8, 0))

            ' Sorting by Top makes index 0 the topmost row, which shows the resource name and data
            ' type as text.
            Dim rows = f.ucTCP1.Controls.OfType(Of ucZGATEWAYitem)().OrderBy(Function(r) r.Top).ToArray()
            Assert.Equal("Active power", rows(0).txt485rid.Text)
            Assert.Equal("FLOAT", rows(0).txt485dt.Text)
            ' premutoHandler is private, so reflection calls it; "3" selects the third row, item6,
            ' which the move up places at index 1 with the selection following.
            f.ucTCP1.GetType().GetMethod("premutoHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ucTCP1, New Object() {"3"})
            f.spostaTCPitem(-1)
            Assert.Equal("item6", f.cfgTCP(1).nome)
            Assert.Equal(1, f.ucTCP1.getSelected())
            ' Index 1 is overwritten with item9, then eliminaTCPitem removes the selected item, so
            ' item5 returns to index 1 and two rows remain.
            f.modificaTCPitem(1, nuovoItem(9, 9, 1))
            f.eliminaTCPitem()
            Assert.Equal(2, f.nTCP)
            Assert.Equal("item5", f.cfgTCP(1).nome)
            Assert.Equal(2, f.ucTCP1.Controls.OfType(Of ucZGATEWAYitem)().Count())
        End Using
    End Sub

    <Fact>
    Public Sub ModifyOpensTheItemWithItsOwnDataType()
        Using f As New Procedura_guidata
            f.aggiungiTCPitem(nuovoItem(4, 20, 7))
            Using d As New frmTCPcfgItem(f, f.cfgTCP, f.nTCP, f.moduli, f.moduliName, f.risorse, "TCP item", f.tipoDato, New Point(0, 0), New Point(800, 600))
                ' Editing shows the item's own data type, 7, and both addresses one higher than
                ' stored: TCP 4 as 5, register 20 as 21.
                d.initRisorsa(f.cfgTCP(0), True, 0)
                Assert.Equal(7, d.cmbTipoDato.SelectedIndex)
                Assert.Equal(5D, d.numTCPreg.Value)
                Assert.Equal(21D, d.numMBreg.Value)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CoilItemOccupiesItsAddressAndDuplicatesAreFound()
        Using f As New Procedura_guidata
            f.aggiungiTCPitem(nuovoItem(0, 5, 8, 0))
            Using d As New frmTCPcfgItem(f, f.cfgTCP, f.nTCP, f.moduli, f.moduliName, f.risorse, "TCP item", f.tipoDato, New Point(0, 0), New Point(800, 600))
                ' The existing item at TCP address 0 displays as 1, so asking for 1 with request
                ' type 0 moves on to 2.
                d.cmbMBreqTipo.SelectedIndex = 0
                d.numTCPreg.Value = 1
                Assert.Equal(2D, d.numTCPreg.Value)
                ' isRisorsa485exist is private; shown register 6 is stored 5 on device 3, matching
                ' the existing item, while 7 matches none.
                Dim esiste = GetType(frmTCPcfgItem).GetMethod("isRisorsa485exist", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                d.numMBaddr.Value = 3
                d.numMBreg.Value = 6
                Assert.True(CBool(esiste.Invoke(d, Nothing)))
                d.numMBreg.Value = 7
                Assert.False(CBool(esiste.Invoke(d, Nothing)))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub UnreadableDeviceLibraryLeavesTheCustomDevice()
        Using f As New Procedura_guidata
            Dim path As String = IO.Path.GetTempFileName()
            ' The third field is not a number, so reading fails and the library keeps only Custom
            ' device and one resource entry; a deleted file fails with an IOException.
            IO.File.WriteAllText(path, "Meter;Voltage;one;6")
            Assert.ThrowsAny(Of Exception)(Sub() f.leggiDispositivi(path))
            Assert.Equal(New String() {"Custom device"}, f.moduliName)
            Assert.Equal(1, f.risorse.Count)
            IO.File.Delete(path)
            Assert.ThrowsAny(Of IO.IOException)(Sub() f.leggiDispositivi(path))
        End Using
    End Sub

    <Fact>
    Public Sub ValuesAreDecodedByDataType()
        ' Types 0 and 1 read one word signed and unsigned; 2 and 3 take the high word first, so
        ' {1,1} is 65537; 4 and 5 take the low word first, so {1,2} is 131073; 6 and 7 read
        ' &H3FC00000, 1.5, in those two orders.
        Assert.Equal("-2", Procedura_guidata.decodificaValore(0, New UShort() {&HFFFEUS}))
        Assert.Equal("65534", Procedura_guidata.decodificaValore(1, New UShort() {&HFFFEUS}))
        Assert.Equal("-65536", Procedura_guidata.decodificaValore(2, New UShort() {&HFFFFUS, 0}))
        Assert.Equal("65537", Procedura_guidata.decodificaValore(3, New UShort() {1, 1}))
        Assert.Equal("131073", Procedura_guidata.decodificaValore(5, New UShort() {1, 2}))
        Assert.Equal("-2", Procedura_guidata.decodificaValore(4, New UShort() {&HFFFEUS, &HFFFFUS}))
        Assert.Equal((1.5F).ToString(), Procedura_guidata.decodificaValore(6, New UShort() {&H3FC0US, 0}))
        Assert.Equal((1.5F).ToString(), Procedura_guidata.decodificaValore(7, New UShort() {0, &H3FC0US}))
    End Sub

    <Fact>
    Public Sub IntelHexRecordsAreChecked()
        ' The type 04 record sets the upper address; data fills offsets 10h–12h and 14h–15h, and
        ' the gap at 13h becomes FF.
        Dim img() As Byte = Procedura_guidata.leggiHex(New String() {":020000040001F9", ":0300100001020AE0", ":02001400FFEEFD", ":00000001FF"})
        Assert.Equal(New Byte() {1, 2, 10, &HFF, &HFF, &HEE}, img)
        ' Each of these must be rejected: a checksum off by one, a non-record line, no end record,
        ' and record type 06 with a valid checksum.
        Assert.Throws(Of FormatException)(Function() Procedura_guidata.leggiHex(New String() {":0300100001020AE1", ":00000001FF"}))
        Assert.Throws(Of FormatException)(Function() Procedura_guidata.leggiHex(New String() {"hello", ":00000001FF"}))
        Assert.Throws(Of FormatException)(Function() Procedura_guidata.leggiHex(New String() {":0300100001020AE0"}))
        Assert.Throws(Of FormatException)(Function() Procedura_guidata.leggiHex(New String() {":0300100601020ADA", ":00000001FF"}))
    End Sub

    <Fact>
    Public Sub ChosenLanguageTakesEffectAtTheNextStart()
        ' The language applies only to forms created afterwards; Finally restores English, and the
        ' assembly attribute runs tests one at a time, so no other test sees Italian.
        Try
            Using f As New Procedura_guidata
                f.impostaLingua("it")
            End Using
            Using g As New Procedura_guidata
                Assert.Equal("Avanti >", g.btnAvanti.Text)
                Assert.Equal("Non connesso", g.txtStato.Text)
                Using d As New frmTCPcfgItem(g, g.cfgTCP, 0, g.moduli, g.moduliName, g.risorse, "", g.tipoDato, New Point(0, 0), New Point(800, 600))
                    Assert.Equal("Annulla", d.btnCancel.Text)
                End Using
            End Using
        Finally
            Using f As New Procedura_guidata
                f.impostaLingua("en")
            End Using
        End Try
        Using h As New Procedura_guidata
            Assert.Equal("Next >", h.btnAvanti.Text)
        End Using
    End Sub
End Class
