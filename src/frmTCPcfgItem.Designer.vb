<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTCPcfgItem
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTCPcfgItem))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmbTipoDispositivo = New System.Windows.Forms.ComboBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblTipoRichiestaMB = New System.Windows.Forms.Label()
        Me.cmbMBreqTipo = New System.Windows.Forms.ComboBox()
        Me.numMBaddr = New System.Windows.Forms.NumericUpDown()
        Me.lblMBaddr = New System.Windows.Forms.Label()
        Me.lblMBreg = New System.Windows.Forms.Label()
        Me.numMBreg = New System.Windows.Forms.NumericUpDown()
        Me.lblMBbit = New System.Windows.Forms.Label()
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbTipoDato = New System.Windows.Forms.ComboBox()
        Me.cmbRisorsaDispositivo = New System.Windows.Forms.ComboBox()
        Me.lblAddrDratefen = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb485num = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblTCPaddrDratefen = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numTCPreg = New System.Windows.Forms.NumericUpDown()
        Me.lblNcoil = New System.Windows.Forms.Label()
        Me.numNCoil = New System.Windows.Forms.NumericUpDown()
        CType(Me.numMBaddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMBreg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPreg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNCoil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOK.BackgroundImage = My.Resources.ok_trasp
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOK.ImageKey = My.Resources.risorseTCPFull
        Me.btnOK.Name = "btnOK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnCancel.BackgroundImage = My.Resources.annulla_trasp
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.ImageKey = My.Resources.TCPitem
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImageKey = My.Resources.TCPitem
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImageKey = My.Resources.TCPitem
        Me.Label2.Name = "Label2"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.ImageKey = My.Resources.TCPitem
        Me.Label12.Name = "Label12"
        '
        'cmbTipoDispositivo
        '
        resources.ApplyResources(Me.cmbTipoDispositivo, "cmbTipoDispositivo")
        Me.cmbTipoDispositivo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbTipoDispositivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoDispositivo.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoDispositivo.FormattingEnabled = True
        Me.cmbTipoDispositivo.Items.AddRange(New Object() {resources.GetString("cmbTipoDispositivo.Items")})
        Me.cmbTipoDispositivo.Name = "cmbTipoDispositivo"
        '
        'lblTitle
        '
        resources.ApplyResources(Me.lblTitle, "lblTitle")
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.ImageKey = My.Resources.TCPitem
        Me.lblTitle.Name = "lblTitle"
        '
        'lblTipoRichiestaMB
        '
        resources.ApplyResources(Me.lblTipoRichiestaMB, "lblTipoRichiestaMB")
        Me.lblTipoRichiestaMB.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoRichiestaMB.ForeColor = System.Drawing.Color.White
        Me.lblTipoRichiestaMB.ImageKey = My.Resources.TCPitem
        Me.lblTipoRichiestaMB.Name = "lblTipoRichiestaMB"
        '
        'cmbMBreqTipo
        '
        resources.ApplyResources(Me.cmbMBreqTipo, "cmbMBreqTipo")
        Me.cmbMBreqTipo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbMBreqTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMBreqTipo.ForeColor = System.Drawing.Color.Black
        Me.cmbMBreqTipo.FormattingEnabled = True
        Me.cmbMBreqTipo.Items.AddRange(New Object() {resources.GetString("cmbMBreqTipo.Items"), resources.GetString("cmbMBreqTipo.Items1"), resources.GetString("cmbMBreqTipo.Items2"), resources.GetString("cmbMBreqTipo.Items3")})
        Me.cmbMBreqTipo.Name = "cmbMBreqTipo"
        '
        'numMBaddr
        '
        resources.ApplyResources(Me.numMBaddr, "numMBaddr")
        Me.numMBaddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numMBaddr.ForeColor = System.Drawing.Color.Black
        Me.numMBaddr.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numMBaddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMBaddr.Name = "numMBaddr"
        Me.numMBaddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblMBaddr
        '
        resources.ApplyResources(Me.lblMBaddr, "lblMBaddr")
        Me.lblMBaddr.BackColor = System.Drawing.Color.Transparent
        Me.lblMBaddr.ForeColor = System.Drawing.Color.White
        Me.lblMBaddr.ImageKey = My.Resources.TCPitem
        Me.lblMBaddr.Name = "lblMBaddr"
        '
        'lblMBreg
        '
        resources.ApplyResources(Me.lblMBreg, "lblMBreg")
        Me.lblMBreg.BackColor = System.Drawing.Color.Transparent
        Me.lblMBreg.ForeColor = System.Drawing.Color.White
        Me.lblMBreg.ImageKey = My.Resources.TCPitem
        Me.lblMBreg.Name = "lblMBreg"
        '
        'numMBreg
        '
        resources.ApplyResources(Me.numMBreg, "numMBreg")
        Me.numMBreg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numMBreg.ForeColor = System.Drawing.Color.Black
        Me.numMBreg.Maximum = New Decimal(New Integer() {65536, 0, 0, 0})
        Me.numMBreg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMBreg.Name = "numMBreg"
        Me.numMBreg.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblMBbit
        '
        resources.ApplyResources(Me.lblMBbit, "lblMBbit")
        Me.lblMBbit.BackColor = System.Drawing.Color.Transparent
        Me.lblMBbit.ForeColor = System.Drawing.Color.White
        Me.lblMBbit.ImageKey = My.Resources.TCPitem
        Me.lblMBbit.Name = "lblMBbit"
        '
        'txtNome
        '
        resources.ApplyResources(Me.txtNome, "txtNome")
        Me.txtNome.Name = "txtNome"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.ImageKey = My.Resources.TCPitem
        Me.Label7.Name = "Label7"
        '
        'cmbTipoDato
        '
        resources.ApplyResources(Me.cmbTipoDato, "cmbTipoDato")
        Me.cmbTipoDato.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbTipoDato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoDato.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoDato.FormattingEnabled = True
        Me.cmbTipoDato.Items.AddRange(New Object() {resources.GetString("cmbTipoDato.Items"), resources.GetString("cmbTipoDato.Items1"), resources.GetString("cmbTipoDato.Items2"), resources.GetString("cmbTipoDato.Items3"), resources.GetString("cmbTipoDato.Items4"), resources.GetString("cmbTipoDato.Items5"), resources.GetString("cmbTipoDato.Items6"), resources.GetString("cmbTipoDato.Items7"), resources.GetString("cmbTipoDato.Items8")})
        Me.cmbTipoDato.Name = "cmbTipoDato"
        '
        'cmbRisorsaDispositivo
        '
        resources.ApplyResources(Me.cmbRisorsaDispositivo, "cmbRisorsaDispositivo")
        Me.cmbRisorsaDispositivo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbRisorsaDispositivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRisorsaDispositivo.ForeColor = System.Drawing.Color.Black
        Me.cmbRisorsaDispositivo.FormattingEnabled = True
        Me.cmbRisorsaDispositivo.Items.AddRange(New Object() {resources.GetString("cmbRisorsaDispositivo.Items")})
        Me.cmbRisorsaDispositivo.Name = "cmbRisorsaDispositivo"
        '
        'lblAddrDratefen
        '
        resources.ApplyResources(Me.lblAddrDratefen, "lblAddrDratefen")
        Me.lblAddrDratefen.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrDratefen.ForeColor = System.Drawing.Color.White
        Me.lblAddrDratefen.ImageKey = My.Resources.TCPitem
        Me.lblAddrDratefen.Name = "lblAddrDratefen"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImageKey = My.Resources.TCPitem
        Me.Label1.Name = "Label1"
        '
        'cmb485num
        '
        resources.ApplyResources(Me.cmb485num, "cmb485num")
        Me.cmb485num.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmb485num.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb485num.ForeColor = System.Drawing.Color.Black
        Me.cmb485num.FormattingEnabled = True
        Me.cmb485num.Items.AddRange(New Object() {resources.GetString("cmb485num.Items"), resources.GetString("cmb485num.Items1")})
        Me.cmb485num.Name = "cmb485num"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.ImageKey = My.Resources.TCPitem
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.ImageKey = My.Resources.TCPitem
        Me.Label5.Name = "Label5"
        '
        'lblTCPaddrDratefen
        '
        resources.ApplyResources(Me.lblTCPaddrDratefen, "lblTCPaddrDratefen")
        Me.lblTCPaddrDratefen.BackColor = System.Drawing.Color.Transparent
        Me.lblTCPaddrDratefen.ForeColor = System.Drawing.Color.White
        Me.lblTCPaddrDratefen.ImageKey = My.Resources.TCPitem
        Me.lblTCPaddrDratefen.Name = "lblTCPaddrDratefen"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.ImageKey = My.Resources.TCPitem
        Me.Label8.Name = "Label8"
        '
        'numTCPreg
        '
        resources.ApplyResources(Me.numTCPreg, "numTCPreg")
        Me.numTCPreg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numTCPreg.ForeColor = System.Drawing.Color.Black
        Me.numTCPreg.Maximum = New Decimal(New Integer() {65536, 0, 0, 0})
        Me.numTCPreg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPreg.Name = "numTCPreg"
        Me.numTCPreg.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblNcoil
        '
        resources.ApplyResources(Me.lblNcoil, "lblNcoil")
        Me.lblNcoil.BackColor = System.Drawing.Color.Transparent
        Me.lblNcoil.ForeColor = System.Drawing.Color.White
        Me.lblNcoil.ImageKey = My.Resources.TCPitem
        Me.lblNcoil.Name = "lblNcoil"
        '
        'numNCoil
        '
        resources.ApplyResources(Me.numNCoil, "numNCoil")
        Me.numNCoil.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numNCoil.ForeColor = System.Drawing.Color.Black
        Me.numNCoil.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numNCoil.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numNCoil.Name = "numNCoil"
        Me.numNCoil.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'frmTCPcfgItem
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Sfondo_Easy_New2
        Me.Controls.Add(Me.lblNcoil)
        Me.Controls.Add(Me.numNCoil)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblTCPaddrDratefen)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numTCPreg)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmb485num)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblAddrDratefen)
        Me.Controls.Add(Me.cmbRisorsaDispositivo)
        Me.Controls.Add(Me.cmbTipoDato)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.lblMBbit)
        Me.Controls.Add(Me.lblMBreg)
        Me.Controls.Add(Me.numMBreg)
        Me.Controls.Add(Me.lblMBaddr)
        Me.Controls.Add(Me.numMBaddr)
        Me.Controls.Add(Me.lblTipoRichiestaMB)
        Me.Controls.Add(Me.cmbMBreqTipo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmbTipoDispositivo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTCPcfgItem"
        CType(Me.numMBaddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMBreg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTCPreg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNCoil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoDispositivo As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblTipoRichiestaMB As System.Windows.Forms.Label
    Friend WithEvents cmbMBreqTipo As System.Windows.Forms.ComboBox
    Friend WithEvents numMBaddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMBaddr As System.Windows.Forms.Label
    Friend WithEvents lblMBreg As System.Windows.Forms.Label
    Friend WithEvents numMBreg As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMBbit As System.Windows.Forms.Label
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoDato As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRisorsaDispositivo As System.Windows.Forms.ComboBox
    Friend WithEvents lblAddrDratefen As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb485num As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblTCPaddrDratefen As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numTCPreg As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNcoil As System.Windows.Forms.Label
    Friend WithEvents numNCoil As System.Windows.Forms.NumericUpDown
End Class
