' Dialog for editing one TCP register mapping. It pairs a TCP register number with an RS-485
' Modbus request made of line, slave address, request type, register and data type. The request is
' either entered freely (device index 0) or taken from a module's predefined resource. The
' constructor fills the combos and proposes the next free TCP register, and initRisorsa can then
' load an existing item. Change handlers call one another: device and resource changes go through
' reloadRisorse and setRisorsa, while request type, register and data type changes recompute the
' shown mapped addresses and move a clashing TCP register to a free one, with the initing and
' tcpregDisable flags muting handlers while code sets controls itself.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Threading.Thread


Public Class frmTCPcfgItem


    ''' <summary>
    ''' Shallow copy of the caller's module list, searched by ricercaModulo to fix register and data
    ''' type for a chosen resource.
    ''' </summary>
    Private moduli As ArrayList

    ''' <summary>
    ''' Per-device lists of resource names, indexed in parallel with the device combo; it is the
    ''' caller's list, not a copy.
    ''' </summary>
    Private risorse As ArrayList

    Private moduliName() As String

    ''' <summary>
    ''' True while code sets combo indexes itself, so the device and resource handlers return early
    ''' instead of reloading lists and resetting controls.
    ''' </summary>
    Private initing As Boolean = True

    ''' <summary>
    ''' The caller's existing items; only the first cfgdim entries are read by the overlap and
    ''' duplicate checks.
    ''' </summary>
    Private cfg() As clsTCPitem = Nothing
    Private cfgdim As Integer
    ''' <summary>
    ''' When editing, the item's own 1-based TCP register, which numTCPreg_ValueChanged accepts
    ''' without a clash check so the item is not pushed off its own address.
    ''' </summary>
    Private indirizzoTCPesclusoAttivo As Boolean
    Private indirizzoTCPescluso As Integer
    ''' <summary>
    ''' Reentrancy guard, set while numTCPreg_ValueChanged rewrites numTCPreg.Value, which would
    ''' otherwise raise the same handler again.
    ''' </summary>
    Private tcpregDisable As Boolean

    Private mainForm As Procedura_guidata
    ''' <summary>
    ''' isModifica and posModifica tell isRisorsa485exist which cfg entry is being edited, so that
    ''' entry is not counted as its own duplicate.
    ''' </summary>
    Private isModifica As Boolean
    Private posModifica As Integer

    ''' <summary>
    ''' Centers the dialog over the rectangle given by pos and size and leaves it in add mode;
    ''' initRisorsa is called afterwards to edit an existing item.
    ''' </summary>
    Public Sub New(ByRef mF As Procedura_guidata, _
                   ByRef rcfg() As clsTCPitem, _
                   ByVal rcfgdim As Integer, _
                    ByRef mods As ArrayList, _
                   ByRef modsName() As String, _
                   ByRef ris As ArrayList, _
                    ByVal m As String, _
                    ByRef tipoDato() As String, _
                    ByVal pos As Point, _
                    ByVal size As Point)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        mainForm = mF

        ' Add any initialization after the InitializeComponent() call.
        Me.StartPosition = FormStartPosition.Manual

        Dim x As Integer
        Dim y As Integer

        ' Example: pos.X 100, size.X 800 and Width 400 give x = 100 + 200 = 300; an odd difference
        ' yields a .5 that the Integer assignment rounds to even.
        x = pos.X + (size.X - Me.Width) / 2
        y = pos.Y + (size.Y - Me.Height) / 2
        Me.Location = New Point(x, y)

        lblTitle.Text = m
        Me.Text = m

        cfg = rcfg
        cfgdim = rcfgdim

        ' Carico la copia dei moduli modbus di output presenti nel sistema
        moduli = mods.Clone
        risorse = ris
        moduliName = modsName.Clone

        ' Reset comboBox tipo dato
        cmbTipoDato.Items.Clear()
        cmbTipoDato.Items.AddRange(tipoDato)

        ' Reset comboBox dispositivo
        cmbTipoDispositivo.Items.Clear()
        cmbTipoDispositivo.Items.AddRange(moduliName)

        ' Done while initing is still True, so the selection handlers skip reloadRisorse and
        ' setRisorsa until every control has a value; request index 2 is holding registers in the
        ' mapping.
        cmbTipoDispositivo.SelectedIndex = 0
        cmbRisorsaDispositivo.SelectedIndex = 0
        cmb485num.SelectedIndex = 0
        numMBaddr.Value = 1
        cmbMBreqTipo.SelectedIndex = 2


        initing = False

        isModifica = False
        indirizzoTCPesclusoAttivo = False
        tcpregDisable = False
        ' findNextAddrFree returns a 0-based holding-register address and the spinner shows it
        ' 1-based; setting the spinner runs numTCPreg_ValueChanged, which may move the value again
        ' if it is taken.
        numTCPreg.Value = findNextAddrFree(2) + 1
        ' Run explicitly because the device selection above happened while the handlers were
        ' muted.
        Call setRisorsa()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Verifying if rs485 resource is present
        If isRisorsa485exist() = True Then
            ' A clash with another item's RS-485 request keeps the dialog open and shows an error.
            mainForm.visualizzaMsgErrore(My.Resources.risorsa485doppia, Nothing)
            Exit Sub
        End If

        ' Setting DialogResult ends a modal display; Hide keeps the instance, so its control
        ' values stay readable.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
    Private Sub frmTCPcfgItem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Linear scan comparing s with each entry's text in the device combo; it returns True on the
    ''' first match and False for an empty combo.
    ''' </summary>
    Private Function esisteDispositivo(ByRef s As String) As Boolean
        Dim i As Integer

        ' Verifico che non sia della stessa categoria per cui ugualmente attivato
        For i = 0 To cmbTipoDispositivo.Items.Count - 1
            If CStr(cmbTipoDispositivo.Items.Item(i)) = s Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns the first module whose device name is t and resource name r, or Nothing when none
    ''' matches; setRisorsa reads the result's fields directly, so a selected resource is expected
    ''' to have a matching module.
    ''' </summary>
    Private Function ricercaModulo(ByRef t As String, ByRef r As String) As clsModuloDratefen
        For i As Integer = 0 To moduli.Count - 1
            Dim ms As clsModuloDratefen = DirectCast(moduli.Item(i), clsModuloDratefen)
            If ms.rs485_device_id_name = t And ms.rs485_resource_id_name = r Then
                Return ms
            End If
        Next
        Return Nothing
    End Function

    ' Imposto l'elenco delle risorse relativamente al modulo selezionato
    Public Sub setRisorsa()
        Dim i As Integer = cmbTipoDispositivo.SelectedIndex

        Dim ts As String = CStr(cmbTipoDispositivo.SelectedItem)

        ' Device index 0 is free entry: register and data type stay editable and the resource
        ' combo is hidden.
        If i = 0 Then
            cmbRisorsaDispositivo.Visible = False
            cmbMBreqTipo.Visible = True
            cmbMBreqTipo.Enabled = True
            lblTipoRichiestaMB.Visible = True
            numMBaddr.Visible = True
            numMBaddr.Enabled = True

            lblMBaddr.Visible = True
            numMBreg.Visible = True
            numMBreg.Enabled = True

            lblAddrDratefen.Visible = True
            lblMBreg.Visible = True

            cmbTipoDato.Visible = True
            cmbTipoDato.Enabled = True
        Else
            ' A module resource fixes the register address and data type, so both are loaded from
            ' the module and their controls are disabled, while line and slave address stay
            ' editable.
            Dim str As String = CStr(cmbRisorsaDispositivo.SelectedItem)
            Dim ms As clsModuloDratefen = ricercaModulo(ts, str)

            cmbRisorsaDispositivo.Visible = True

            ' Order matters: if the index changes, the request-type handler resets the data type,
            ' which the next lines then overwrite with the module's values.
            cmbMBreqTipo.SelectedIndex = 2
            numMBreg.Value = ms.rs485_reg_addr
            cmbTipoDato.SelectedIndex = ms.rs485_data_type

            cmbMBreqTipo.Visible = True
            cmbMBreqTipo.Enabled = True
            lblTipoRichiestaMB.Visible = True
            numMBaddr.Visible = True
            lblAddrDratefen.Visible = True
            numMBaddr.Enabled = True
            lblMBaddr.Visible = True
            numMBreg.Visible = True
            numMBreg.Enabled = False
            lblMBreg.Visible = True

            cmbTipoDato.Visible = True
            cmbTipoDato.Enabled = False

        End If

        ' Refreshes both mapped-address labels and checks the TCP register again against the
        ' current request type.
        numMBreg_ValueChanged(Nothing, Nothing)
        numTCPreg_ValueChanged(Nothing, Nothing)
    End Sub

    Private Sub cmbMBreqTipo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMBreqTipo.SelectedIndexChanged

        ' Request types 0 and 1 are coils and discrete inputs (bases 0 and 10000 in the mapping),
        ' which force data type 8 and lock it.
        If (cmbMBreqTipo.SelectedIndex < 2) Then ' Coils
            lblNcoil.Visible = False
            numNCoil.Visible = False
            cmbTipoDato.Visible = True
            lblTipoRichiestaMB.Visible = True
            cmbTipoDato.Enabled = False
            cmbTipoDato.SelectedIndex = 8
        Else ' Registers
            lblNcoil.Visible = False
            numNCoil.Visible = False
            cmbTipoDato.Visible = True
            lblTipoRichiestaMB.Visible = True
            cmbTipoDato.Enabled = True
            ' Register requests start at data type 0; cmbTipoDato_SelectedIndexChanged would turn
            ' a leftover 8 into 0 anyway.
            cmbTipoDato.SelectedIndex = 0
        End If

        numMBreg_ValueChanged(Nothing, Nothing)
        numTCPreg_ValueChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Loads item c into the controls. Stored addresses are 0-based and shown 1-based, hence the
    ''' +1, and bmod with posmod marks c as cfg(posmod) being edited.
    ''' </summary>
    Public Sub initRisorsa(ByRef c As clsTCPitem, ByVal bmod As Boolean, ByVal posmod As Integer)
        isModifica = bmod
        posModifica = posmod
        indirizzoTCPesclusoAttivo = True
        indirizzoTCPescluso = c.tcp_reg_addr + 1
        ' With initing False this raises the device handler, which reloads the resources and calls
        ' setRisorsa.
        cmbTipoDispositivo.SelectedIndex = c.rs485_device_id
        If c.rs485_device_id = 0 Then
            cmbMBreqTipo.SelectedIndex = c.rs485_req_type
            numMBreg.Value = c.rs485_reg_addr + 1
        Else

            ' reloadRisorse selects resource 0, and muting the handlers skips a setRisorsa run for
            ' that placeholder; setting the real resource index next runs setRisorsa with the
            ' module's values.
            initing = True
            reloadRisorse()
            initing = False

            cmbRisorsaDispositivo.SelectedIndex = c.rs485_resource_id
            cmbMBreqTipo.SelectedIndex = 2
        End If
        cmb485num.SelectedIndex = c.rs485
        numMBaddr.Value = c.rs485_addr

        txtNome.Text = c.nome
        numTCPreg.Value = c.tcp_reg_addr + 1
        cmbMBreqTipo_SelectedIndexChanged(Nothing, Nothing)
        ' Set after the call above, which resets the data type to its request type's default.
        cmbTipoDato.SelectedIndex = c.rs485_data_type
    End Sub

    Private Sub cmbTipoDispositivo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDispositivo.SelectedIndexChanged
        ' Ignored during setup; otherwise the resource list is rebuilt before setRisorsa looks up
        ' the selected resource.
        If initing = True Then Exit Sub
        reloadRisorse()
        Call setRisorsa()
    End Sub
    Private Sub cmbRisorsaDispositivo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRisorsaDispositivo.SelectedIndexChanged
        If initing = True Then Exit Sub
        Call setRisorsa()
    End Sub

    ''' <summary>
    ''' Fills the resource combo from risorse at the device index and selects the first entry;
    ''' device index 0 (free entry) leaves the combo untouched.
    ''' </summary>
    Private Sub reloadRisorse()
        Dim i As Integer
        Dim dx As Integer = cmbTipoDispositivo.SelectedIndex
        If dx > 0 Then
            cmbRisorsaDispositivo.Items.Clear()
            Dim r As ArrayList = DirectCast(risorse.Item(dx), ArrayList)

            For i = 0 To r.Count - 1
                cmbRisorsaDispositivo.Items.Add(r.Item(i))
            Next
            cmbRisorsaDispositivo.SelectedIndex = 0
        End If
    End Sub

    Private Sub numMBreg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMBreg.ValueChanged
        ' Caps the register at 65535 when the data type index is above 1.
        If ((numMBreg.Value > 65535) And (cmbTipoDato.SelectedIndex > 1)) Then numMBreg.Value = 65535

        ' Mappatura DRATEFEN
        ' 1-10000 Coils (Read/Write)
        '10001-20000 Discrete Inputs (Read only)
        '20001-30000 Interboard Signal (R/B/E sui dispositivi modbus)
        '30001-40000 Input Registers (R/B/E sui dispositivi modbus)
        '40001-50000 Holding Registers (Read/Write)

        Dim bx As Integer
        ' Example: register 5 shows 40005 for request type 2, 30005 for type 3, 10005 for type 1
        ' and 5 for type 0.
        If cmbMBreqTipo.SelectedIndex = 2 Then
            bx = 40000
        ElseIf cmbMBreqTipo.SelectedIndex = 3 Then
            bx = 30000
        Else
            bx = 10000 * cmbMBreqTipo.SelectedIndex
        End If
        lblAddrDratefen.Text = String.Format("{0}", bx + numMBreg.Value)

    End Sub

    Private Sub numTCPreg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTCPreg.ValueChanged
        If tcpregDisable Then Exit Sub

        If ((numTCPreg.Value > 65535) And (cmbTipoDato.SelectedIndex > 1)) Then numTCPreg.Value = 65535

        ' Mappatura DRATEFEN
        ' 1-10000 Coils (Read/Write)
        '10001-20000 Discrete Inputs (Read only)
        '20001-30000 Interboard Signal (R/B/E sui dispositivi modbus)
        '30001-40000 Input Registers (R/B/E sui dispositivi modbus)
        '40001-50000 Holding Registers (Read/Write)

        Dim bx As Integer
        ' When editing, the item's original address is shown as it is, skipping the clash check.
        If (indirizzoTCPesclusoAttivo = True) And (indirizzoTCPescluso = numTCPreg.Value) Then


            If cmbMBreqTipo.SelectedIndex = 2 Then
                bx = 40000
            ElseIf cmbMBreqTipo.SelectedIndex = 3 Then
                bx = 30000
            Else
                bx = 10000 * cmbMBreqTipo.SelectedIndex
            End If
            lblTCPaddrDratefen.Text = String.Format("{0}", bx + numTCPreg.Value)

            Exit Sub
        End If

        ' numTCPreg is 1-based and regUsed works 0-based, hence the -1 here and the +1 on the
        ' replacement.
        If regUsed(numTCPreg.Value - 1, cmbMBreqTipo.SelectedIndex) Then
            tcpregDisable = True
            numTCPreg.Value = findNextAddrFree(cmbMBreqTipo.SelectedIndex) + 1
            tcpregDisable = False
        End If

        If cmbMBreqTipo.SelectedIndex = 2 Then
            bx = 40000
        ElseIf cmbMBreqTipo.SelectedIndex = 3 Then
            bx = 30000
        Else
            bx = 10000 * cmbMBreqTipo.SelectedIndex
        End If
        lblTCPaddrDratefen.Text = String.Format("{0}", bx + numTCPreg.Value)

    End Sub

    ''' <summary>
    ''' An item of the same request type covers reg from tcp_reg_addr up to, but not including,
    ''' tcp_reg_addr plus half its data-type count. Example: an item at 10 with data type 3 covers
    ''' 10 and 11, so 12 is free; with data type 0 it covers only 10.
    ''' </summary>
    Private Function regUsed(ByVal reg As Integer, ByVal mbType As Integer) As Boolean
        Dim i As Integer

        ' Verifico se un registro è già utilizzato
        For i = 0 To cfgdim - 1
            Dim c As clsTCPitem = cfg(i)
            If mbType = c.rs485_req_type And reg >= c.tcp_reg_addr And reg < (c.tcp_reg_addr + nregFromDataType(c.rs485_data_type) \ 2) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Data types 0, 1 and 8 count 2, and all others count 4. regUsed halves these counts.
    ''' </summary>
    Private Function nregFromDataType(ByVal dt As Integer) As Integer
        If dt = 0 Or dt = 1 Or dt = 8 Then
            Return 2
        Else
            Return 4
        End If
    End Function

    ''' <summary>
    ''' Tries, in cfg order, the register just past each item's span and returns the first one
    ''' regUsed reports free for mbType, turning a value above 65536 into 0. It returns 0 when cfg
    ''' is empty or every candidate is taken. Example: items at 0 (type 0) and 1 (type 3) of the
    ''' same request type give candidate 1, which is taken, then 3.
    ''' </summary>
    Private Function findNextAddrFree(ByVal mbType As Integer) As Integer
        Dim i As Integer
        Dim nreg As Integer

        If cfgdim > 0 Then
            ' Verifico se il primo disponibile
            For i = 0 To cfgdim - 1
                Dim c As clsTCPitem = cfg(i)
                nreg = c.tcp_reg_addr + nregFromDataType(c.rs485_data_type) \ 2
                If regUsed(nreg, mbType) = False Then
                    If nreg > 65536 Then nreg = 0
                    Return nreg
                End If
            Next
            Return 0
        End If
        Return 0
    End Function

    Private Sub cmbTipoDato_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDato.SelectedIndexChanged

        If ((numMBreg.Value > 65535) And (cmbTipoDato.SelectedIndex > 1)) Then numMBreg.Value = 65535

        ' I coil non supportano lettura NUM8 (solo OUTPUT MODBUS)
        If cmbMBreqTipo.SelectedIndex > 1 Then
            If cmbTipoDato.SelectedIndex = 8 Then
                cmbTipoDato.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' True when another item, skipping cfg(posModifica) during an edit, has the same request type,
    ''' RS-485 line, slave address and register; the stored register is 0-based, hence the +1
    ''' against the spinner.
    ''' </summary>
    Private Function isRisorsa485exist() As Boolean
        For i As Integer = 0 To cfgdim - 1
            Dim c As clsTCPitem = cfg(i)

            If Not (isModifica = True And i = posModifica) Then
                If c.rs485_req_type = cmbMBreqTipo.SelectedIndex And c.rs485 = cmb485num.SelectedIndex And c.rs485_addr = numMBaddr.Value And (c.rs485_reg_addr + 1) = numMBreg.Value Then
                    Return True
                End If
            End If
        Next
        Return False
    End Function
End Class
