Partial Class Procedura_guidata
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.btnIndietro = New System.Windows.Forms.Button
        Me.btnAvanti = New System.Windows.Forms.Button
        Me.TimerRA = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinguaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.InformazioniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ControllaAggiornamentoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinguaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControllaAggiornamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.btnHelp = New System.Windows.Forms.Button
        Me.txtStato = New System.Windows.Forms.TextBox
        Me.ButtonHome = New System.Windows.Forms.Button
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.Label51 = New System.Windows.Forms.Label
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown
        Me.Label130 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown
        Me.Label206 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label207 = New System.Windows.Forms.Label
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown
        Me.Label208 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label108 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label117 = New System.Windows.Forms.Label
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown33 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown34 = New System.Windows.Forms.NumericUpDown
        Me.cmbFunzionamento = New System.Windows.Forms.ComboBox
        Me.ComboBoxTipoMSSL = New System.Windows.Forms.ComboBox
        Me.lblModoFunzionamento = New System.Windows.Forms.Label
        Me.NumericUpDown35 = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.TimerDwn = New System.Windows.Forms.Timer(Me.components)
        Me.TimerTest = New System.Windows.Forms.Timer(Me.components)
        Me.Tab = New Easy_Z_GATEWAY.DratefenTabControl
        Me.TabPage35 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.btnStartTest = New System.Windows.Forms.Button
        Me.btnStartConfigurazione = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label_version = New System.Windows.Forms.Label
        Me.TabPage30 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label71 = New System.Windows.Forms.Label
        Me.btnUpdateFirmware = New System.Windows.Forms.Button
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnOffline = New System.Windows.Forms.Button
        Me.btnRicercaAut = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TabPage31 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.btnStopRicAut = New System.Windows.Forms.Button
        Me.pBarRicercaAut = New System.Windows.Forms.ProgressBar
        Me.TabPage2 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.DratefenGroupBox5 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.Label165 = New System.Windows.Forms.Label
        Me.txtWebSrvPsw = New System.Windows.Forms.TextBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.txtWebSrvUser = New System.Windows.Forms.TextBox
        Me.numWebSrvPort = New System.Windows.Forms.NumericUpDown
        Me.Label164 = New System.Windows.Forms.Label
        Me.DratefenGroupBox4 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.numMAC6 = New System.Windows.Forms.NumericUpDown
        Me.numMAC5 = New System.Windows.Forms.NumericUpDown
        Me.numMAC4 = New System.Windows.Forms.NumericUpDown
        Me.numMAC3 = New System.Windows.Forms.NumericUpDown
        Me.numMAC2 = New System.Windows.Forms.NumericUpDown
        Me.numMAC1 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtMACpsw = New System.Windows.Forms.TextBox
        Me.chkMAC = New System.Windows.Forms.CheckBox
        Me.numGAT4 = New System.Windows.Forms.NumericUpDown
        Me.numGAT3 = New System.Windows.Forms.NumericUpDown
        Me.numGAT2 = New System.Windows.Forms.NumericUpDown
        Me.numGAT1 = New System.Windows.Forms.NumericUpDown
        Me.lblGAT = New System.Windows.Forms.Label
        Me.lblDotGAT3 = New System.Windows.Forms.Label
        Me.lblDotGAT2 = New System.Windows.Forms.Label
        Me.lblDotGAT1 = New System.Windows.Forms.Label
        Me.numMASK4 = New System.Windows.Forms.NumericUpDown
        Me.numMASK3 = New System.Windows.Forms.NumericUpDown
        Me.numMASK2 = New System.Windows.Forms.NumericUpDown
        Me.numMASK1 = New System.Windows.Forms.NumericUpDown
        Me.lblMASK = New System.Windows.Forms.Label
        Me.lblDotMASK3 = New System.Windows.Forms.Label
        Me.lblDotMASK2 = New System.Windows.Forms.Label
        Me.lblDotMASK1 = New System.Windows.Forms.Label
        Me.numIP4 = New System.Windows.Forms.NumericUpDown
        Me.numIP3 = New System.Windows.Forms.NumericUpDown
        Me.numIP2 = New System.Windows.Forms.NumericUpDown
        Me.numIP1 = New System.Windows.Forms.NumericUpDown
        Me.lblIP = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbDHCP = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.lblDotIP3 = New System.Windows.Forms.Label
        Me.lblDotIP2 = New System.Windows.Forms.Label
        Me.lblDotIP1 = New System.Windows.Forms.Label
        Me.TabPage3 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.numTCPaddr8 = New System.Windows.Forms.NumericUpDown
        Me.numTCPaddr6 = New System.Windows.Forms.NumericUpDown
        Me.numTCPaddr5 = New System.Windows.Forms.NumericUpDown
        Me.numTCPaddr4 = New System.Windows.Forms.NumericUpDown
        Me.numTCPaddr3 = New System.Windows.Forms.NumericUpDown
        Me.numTCPaddr2 = New System.Windows.Forms.NumericUpDown
        Me.numTCPaddr7 = New System.Windows.Forms.NumericUpDown
        Me.numTCPport8 = New System.Windows.Forms.NumericUpDown
        Me.numTCPport7 = New System.Windows.Forms.NumericUpDown
        Me.numTCPport6 = New System.Windows.Forms.NumericUpDown
        Me.numTCPport5 = New System.Windows.Forms.NumericUpDown
        Me.numTCPport4 = New System.Windows.Forms.NumericUpDown
        Me.numTCPport3 = New System.Windows.Forms.NumericUpDown
        Me.numTCPport2 = New System.Windows.Forms.NumericUpDown
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.numTCPaddr1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.numTCPport1 = New System.Windows.Forms.NumericUpDown
        Me.Label53 = New System.Windows.Forms.Label
        Me.cmbTCPreplyMode1 = New System.Windows.Forms.ComboBox
        Me.numTCPtmo1 = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New System.Windows.Forms.Label
        Me.TabPage4 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.DratefenGroupBox3 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.num485ntent2 = New System.Windows.Forms.NumericUpDown
        Me.lbl4852ntent = New System.Windows.Forms.Label
        Me.num485delay2 = New System.Windows.Forms.NumericUpDown
        Me.lbl4852delay = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.cmb485stopBits2 = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.cmb485parity2 = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.cmb485baud2 = New System.Windows.Forms.ComboBox
        Me.num485tmo2 = New System.Windows.Forms.NumericUpDown
        Me.lbl4852tmo = New System.Windows.Forms.Label
        Me.gb4851 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.num485ntent1 = New System.Windows.Forms.NumericUpDown
        Me.lbl4851ntent = New System.Windows.Forms.Label
        Me.num485delay1 = New System.Windows.Forms.NumericUpDown
        Me.lbl4851delay = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmb485stopBits1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmb485parity1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmb485baud1 = New System.Windows.Forms.ComboBox
        Me.num485tmo1 = New System.Windows.Forms.NumericUpDown
        Me.lbl4851tmo = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage26 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.DratefenGroupBox2 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.pBar1 = New System.Windows.Forms.ProgressBar
        Me.Btn_InviaCfg = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.ButtonTornaMenuCfg = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.btnSaveCfgFile = New System.Windows.Forms.Button
        Me.TabPage27 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnModCfg = New System.Windows.Forms.Button
        Me.btnNuovaCfg = New System.Windows.Forms.Button
        Me.TabPage28 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.pBar2 = New System.Windows.Forms.ProgressBar
        Me.btnLoadStrum = New System.Windows.Forms.Button
        Me.btnLoadFile = New System.Windows.Forms.Button
        Me.TabPage29 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.DratefenGroupBox1 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.pSwitchC4 = New System.Windows.Forms.PictureBox
        Me.pSwitchC5 = New System.Windows.Forms.PictureBox
        Me.pSwitchC1 = New System.Windows.Forms.PictureBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.pSwitchC2 = New System.Windows.Forms.PictureBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.pSwitchC3 = New System.Windows.Forms.PictureBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.pSwitchC6 = New System.Windows.Forms.PictureBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.pBar3 = New System.Windows.Forms.ProgressBar
        Me.btnSendStrum = New System.Windows.Forms.Button
        Me.btnChangeCfg = New System.Windows.Forms.Button
        Me.TabPage33 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTestWkmode = New System.Windows.Forms.TextBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.ucTCPstat = New Easy_Z_GATEWAY.ucZGATEWAYstatusList
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtTestMAC = New System.Windows.Forms.TextBox
        Me.txtTestGat = New System.Windows.Forms.TextBox
        Me.txtTestMask = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtTestIP = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.pBarTest = New System.Windows.Forms.ProgressBar
        Me.TabPage6 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.stopUpdate = New System.Windows.Forms.Button
        Me.barUpdate = New System.Windows.Forms.ProgressBar
        Me.lblFwCode = New System.Windows.Forms.Label
        Me.txtFwCode = New System.Windows.Forms.TextBox
        Me.Label326 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.txtFWVersion = New System.Windows.Forms.TextBox
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.btnSendUpdateFw = New System.Windows.Forms.Button
        Me.btnSelectFWUpdate = New System.Windows.Forms.Button
        Me.DratefenTabPage1 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.ucTCP1 = New Easy_Z_GATEWAY.ucZGATEWAYlist
        Me.Label128 = New System.Windows.Forms.Label
        Me.btnTCP1Modifica = New System.Windows.Forms.Button
        Me.Label84 = New System.Windows.Forms.Label
        Me.btnTCP1Giu = New System.Windows.Forms.Button
        Me.Label85 = New System.Windows.Forms.Label
        Me.btnTCP1Su = New System.Windows.Forms.Button
        Me.Label88 = New System.Windows.Forms.Label
        Me.btnTCP1Del = New System.Windows.Forms.Button
        Me.Label90 = New System.Windows.Forms.Label
        Me.btnTCP1Add = New System.Windows.Forms.Button
        Me.Label86 = New System.Windows.Forms.Label
        Me.DratefenTabPage2 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.lblExtMode4852mbaddr = New System.Windows.Forms.Label
        Me.numExtMode4852mbaddr = New System.Windows.Forms.NumericUpDown
        Me.lblExtMode4851mbaddr = New System.Windows.Forms.Label
        Me.numExtMode4851mbaddr = New System.Windows.Forms.NumericUpDown
        Me.lblExtModeFailRsp = New System.Windows.Forms.Label
        Me.cmbExtModeFailRsp = New System.Windows.Forms.ComboBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.cmbExtMode = New System.Windows.Forms.ComboBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.TabPage13 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TabPage14 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabPage15 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.GroupBox17 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.GroupBox18 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TabPage16 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox19 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.TabPage17 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox
        Me.TrackBar1 = New Easy_Z_GATEWAY.DratefenTrackBar
        Me.RichTextBox45 = New System.Windows.Forms.RichTextBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabPage18 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.GroupBox20 = New Easy_Z_GATEWAY.DratefenGroupBox()
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.GroupBox21 = New Easy_Z_GATEWAY.DratefenGroupBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox()
        Me.TabPage19 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.GroupBox22 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox
        Me.TabPage20 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.GroupBox23 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox54 = New System.Windows.Forms.RichTextBox
        Me.GroupBox24 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.RichTextBox55 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox56 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox57 = New System.Windows.Forms.RichTextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TrackBar2 = New Easy_Z_GATEWAY.DratefenTrackBar
        Me.TabPage21 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.GroupBox25 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.RichTextBox58 = New System.Windows.Forms.RichTextBox
        Me.GroupBox26 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.RichTextBox59 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox60 = New System.Windows.Forms.RichTextBox
        Me.TabPage22 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.RichTextBox61 = New System.Windows.Forms.RichTextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.GroupBox27 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.RichTextBox62 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox63 = New System.Windows.Forms.RichTextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.RichTextBox64 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox28 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.RichTextBox65 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox66 = New System.Windows.Forms.RichTextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.RichTextBox67 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.RichTextBox68 = New System.Windows.Forms.RichTextBox
        Me.TabPage23 = New Easy_Z_GATEWAY.DratefenTabPage
        Me.GroupBox29 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.RichTextBox69 = New System.Windows.Forms.RichTextBox
        Me.GroupBox30 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.RichTextBox70 = New System.Windows.Forms.RichTextBox
        Me.GroupBox31 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.RichTextBox71 = New System.Windows.Forms.RichTextBox
        Me.GroupBox32 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.RichTextBox72 = New System.Windows.Forms.RichTextBox
        Me.GroupBox33 = New Easy_Z_GATEWAY.DratefenGroupBox
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.RichTextBox73 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox74 = New System.Windows.Forms.RichTextBox
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.DratefenGroupBox5.SuspendLayout()
        CType(Me.numWebSrvPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox4.SuspendLayout()
        CType(Me.numMAC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMAC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMAC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMAC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMAC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMAC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGAT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGAT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGAT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGAT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMASK4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMASK3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMASK2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMASK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.numTCPaddr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPaddr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPaddr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPaddr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPaddr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPaddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPaddr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPport8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPport7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPport6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPport5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPport4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPport3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPport2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPaddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTCPtmo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.DratefenGroupBox3.SuspendLayout()
        CType(Me.num485ntent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num485delay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num485tmo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb4851.SuspendLayout()
        CType(Me.num485ntent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num485delay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num485tmo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.DratefenGroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.DratefenGroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSwitchC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSwitchC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSwitchC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSwitchC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSwitchC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSwitchC6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage33.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.DratefenTabPage1.SuspendLayout()
        Me.DratefenTabPage2.SuspendLayout()
        CType(Me.numExtMode4852mbaddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExtMode4851mbaddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnIndietro
        '
        Me.btnIndietro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnIndietro.BackgroundImage = My.Resources.Resources.indietro3_trasp_ok
        resources.ApplyResources(Me.btnIndietro, "btnIndietro")
        Me.btnIndietro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.UseVisualStyleBackColor = False
        '
        'btnAvanti
        '
        Me.btnAvanti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnAvanti.BackgroundImage = My.Resources.Resources.avanti3_trasp_ok
        resources.ApplyResources(Me.btnAvanti, "btnAvanti")
        Me.btnAvanti.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.UseVisualStyleBackColor = False
        '
        'TimerRA
        '
        Me.TimerRA.Interval = 50
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.SkyBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.LinguaToolStripMenuItem1, Me.InformazioniToolStripMenuItem1})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        resources.ApplyResources(Me.FileToolStripMenuItem1, "FileToolStripMenuItem1")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'LinguaToolStripMenuItem1
        '
        Me.LinguaToolStripMenuItem1.Name = "LinguaToolStripMenuItem1"
        resources.ApplyResources(Me.LinguaToolStripMenuItem1, "LinguaToolStripMenuItem1")
        '
        'InformazioniToolStripMenuItem1
        '
        Me.InformazioniToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.ControllaAggiornamentoToolStripMenuItem1})
        Me.InformazioniToolStripMenuItem1.Name = "InformazioniToolStripMenuItem1"
        resources.ApplyResources(Me.InformazioniToolStripMenuItem1, "InformazioniToolStripMenuItem1")
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        '
        'ControllaAggiornamentoToolStripMenuItem1
        '
        Me.ControllaAggiornamentoToolStripMenuItem1.Name = "ControllaAggiornamentoToolStripMenuItem1"
        resources.ApplyResources(Me.ControllaAggiornamentoToolStripMenuItem1, "ControllaAggiornamentoToolStripMenuItem1")
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        resources.ApplyResources(Me.EsciToolStripMenuItem, "EsciToolStripMenuItem")
        '
        'LinguaToolStripMenuItem
        '
        Me.LinguaToolStripMenuItem.Name = "LinguaToolStripMenuItem"
        resources.ApplyResources(Me.LinguaToolStripMenuItem, "LinguaToolStripMenuItem")
        '
        'InformazioniToolStripMenuItem
        '
        Me.InformazioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ControllaAggiornamentoToolStripMenuItem})
        Me.InformazioniToolStripMenuItem.Name = "InformazioniToolStripMenuItem"
        resources.ApplyResources(Me.InformazioniToolStripMenuItem, "InformazioniToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'ControllaAggiornamentoToolStripMenuItem
        '
        Me.ControllaAggiornamentoToolStripMenuItem.Name = "ControllaAggiornamentoToolStripMenuItem"
        resources.ApplyResources(Me.ControllaAggiornamentoToolStripMenuItem, "ControllaAggiornamentoToolStripMenuItem")
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImageKey = My.Resources.Resources.TCPitem
        Me.Label38.Name = "Label38"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.ImageKey = My.Resources.Resources.TCPitem
        Me.Label39.Name = "Label39"
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnHelp.BackgroundImage = My.Resources.Resources.help_trasp
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'txtStato
        '
        Me.txtStato.BackColor = System.Drawing.Color.LightSkyBlue
        Me.txtStato.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.txtStato, "txtStato")
        Me.txtStato.Name = "txtStato"
        Me.txtStato.ReadOnly = True
        '
        'ButtonHome
        '
        Me.ButtonHome.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonHome.BackgroundImage = My.Resources.Resources.home
        resources.ApplyResources(Me.ButtonHome, "ButtonHome")
        Me.ButtonHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonHome.Name = "ButtonHome"
        Me.ButtonHome.UseVisualStyleBackColor = False
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown16.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.ImageKey = My.Resources.Resources.TCPitem
        Me.Label49.Name = "Label49"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown17.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.ImageKey = My.Resources.Resources.TCPitem
        Me.Label50.Name = "Label50"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown18.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown18, "NumericUpDown18")
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.ImageKey = My.Resources.Resources.TCPitem
        Me.Label51.Name = "Label51"
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown19.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.ImageKey = My.Resources.Resources.TCPitem
        Me.Label52.Name = "Label52"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.ImageKey = My.Resources.Resources.TCPitem
        Me.Label14.Name = "Label14"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown23, "NumericUpDown23")
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.ImageKey = My.Resources.Resources.TCPitem
        Me.Label41.Name = "Label41"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.ImageKey = My.Resources.Resources.TCPitem
        Me.Label43.Name = "Label43"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3")})
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.ImageKey = My.Resources.Resources.TCPitem
        Me.Label55.Name = "Label55"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.ImageKey = My.Resources.Resources.TCPitem
        Me.Label57.Name = "Label57"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.ImageKey = My.Resources.Resources.TCPitem
        Me.Label58.Name = "Label58"
        '
        'TextBox18
        '
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown24, "NumericUpDown24")
        Me.NumericUpDown24.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.ImageKey = My.Resources.Resources.TCPitem
        Me.Label60.Name = "Label60"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.ImageKey = My.Resources.Resources.TCPitem
        Me.Label87.Name = "Label87"
        '
        'TextBox19
        '
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown25, "NumericUpDown25")
        Me.NumericUpDown25.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.ImageKey = My.Resources.Resources.TCPitem
        Me.Label130.Name = "Label130"
        '
        'TextBox20
        '
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown26, "NumericUpDown26")
        Me.NumericUpDown26.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'TextBox21
        '
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.ImageKey = My.Resources.Resources.TCPitem
        Me.Label131.Name = "Label131"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown27, "NumericUpDown27")
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.ImageKey = My.Resources.Resources.TCPitem
        Me.Label147.Name = "Label147"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.ImageKey = My.Resources.Resources.TCPitem
        Me.Label149.Name = "Label149"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown28, "NumericUpDown28")
        Me.NumericUpDown28.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1")})
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.ImageKey = My.Resources.Resources.TCPitem
        Me.Label150.Name = "Label150"
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.ForeColor = System.Drawing.Color.White
        Me.Label200.ImageKey = My.Resources.Resources.TCPitem
        Me.Label200.Name = "Label200"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2"), resources.GetString("ComboBox4.Items3")})
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.ForeColor = System.Drawing.Color.White
        Me.Label201.ImageKey = My.Resources.Resources.TCPitem
        Me.Label201.Name = "Label201"
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.ImageKey = My.Resources.Resources.TCPitem
        Me.Label202.Name = "Label202"
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.ImageKey = My.Resources.Resources.TCPitem
        Me.Label203.Name = "Label203"
        '
        'TextBox22
        '
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown29, "NumericUpDown29")
        Me.NumericUpDown29.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label204
        '
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.ImageKey = My.Resources.Resources.TCPitem
        Me.Label204.Name = "Label204"
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.ForeColor = System.Drawing.Color.White
        Me.Label205.ImageKey = My.Resources.Resources.TCPitem
        Me.Label205.Name = "Label205"
        '
        'TextBox23
        '
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown30, "NumericUpDown30")
        Me.NumericUpDown30.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.ForeColor = System.Drawing.Color.White
        Me.Label206.ImageKey = My.Resources.Resources.TCPitem
        Me.Label206.Name = "Label206"
        '
        'TextBox24
        '
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown31, "NumericUpDown31")
        Me.NumericUpDown31.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        '
        'Label207
        '
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.ImageKey = My.Resources.Resources.TCPitem
        Me.Label207.Name = "Label207"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown32, "NumericUpDown32")
        Me.NumericUpDown32.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label208
        '
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.ImageKey = My.Resources.Resources.TCPitem
        InitializeNetworkPages()
        InitializeTransferPages()
        InitializeUnusedPagesAndForm()
    End Sub
    Friend WithEvents btnIndietro As System.Windows.Forms.Button
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents TimerRA As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinguaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllaAggiornamentoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinguaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllaAggiornamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents txtStato As System.Windows.Forms.TextBox
    Friend WithEvents ButtonHome As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown33 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown34 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbFunzionamento As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipoMSSL As System.Windows.Forms.ComboBox
    Friend WithEvents lblModoFunzionamento As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown35 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents TimerDwn As System.Windows.Forms.Timer
    Friend WithEvents TimerTest As System.Windows.Forms.Timer
    Friend WithEvents Tab As Easy_Z_GATEWAY.DratefenTabControl
    Friend WithEvents TabPage35 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents btnStartTest As System.Windows.Forms.Button
    Friend WithEvents btnStartConfigurazione As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label_version As System.Windows.Forms.Label
    Friend WithEvents TabPage30 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents btnUpdateFirmware As System.Windows.Forms.Button
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnOffline As System.Windows.Forms.Button
    Friend WithEvents btnRicercaAut As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage31 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents btnStopRicAut As System.Windows.Forms.Button
    Friend WithEvents pBarRicercaAut As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage2 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents DratefenGroupBox5 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents txtWebSrvPsw As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents txtWebSrvUser As System.Windows.Forms.TextBox
    Friend WithEvents numWebSrvPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox4 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents numMAC6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMAC5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMAC4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMAC3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMAC2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMAC1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtMACpsw As System.Windows.Forms.TextBox
    Friend WithEvents chkMAC As System.Windows.Forms.CheckBox
    Friend WithEvents numGAT4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numGAT3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numGAT2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numGAT1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblGAT As System.Windows.Forms.Label
    Friend WithEvents lblDotGAT3 As System.Windows.Forms.Label
    Friend WithEvents lblDotGAT2 As System.Windows.Forms.Label
    Friend WithEvents lblDotGAT1 As System.Windows.Forms.Label
    Friend WithEvents numMASK4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMASK3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMASK2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMASK1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMASK As System.Windows.Forms.Label
    Friend WithEvents lblDotMASK3 As System.Windows.Forms.Label
    Friend WithEvents lblDotMASK2 As System.Windows.Forms.Label
    Friend WithEvents lblDotMASK1 As System.Windows.Forms.Label
    Friend WithEvents numIP4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numIP3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numIP2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numIP1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbDHCP As System.Windows.Forms.ComboBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents lblDotIP3 As System.Windows.Forms.Label
    Friend WithEvents lblDotIP2 As System.Windows.Forms.Label
    Friend WithEvents lblDotIP1 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents numTCPaddr8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPaddr6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPaddr5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPaddr4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPaddr3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPaddr2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPaddr7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPport8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPport7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPport6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPport5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPport4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPport3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTCPport2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numTCPaddr1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numTCPport1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents cmbTCPreplyMode1 As System.Windows.Forms.ComboBox
    Friend WithEvents numTCPtmo1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents DratefenGroupBox3 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents num485ntent2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl4852ntent As System.Windows.Forms.Label
    Friend WithEvents num485delay2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl4852delay As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents cmb485stopBits2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents cmb485parity2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents cmb485baud2 As System.Windows.Forms.ComboBox
    Friend WithEvents num485tmo2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl4852tmo As System.Windows.Forms.Label
    Friend WithEvents gb4851 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents num485ntent1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl4851ntent As System.Windows.Forms.Label
    Friend WithEvents num485delay1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl4851delay As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmb485stopBits1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb485parity1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmb485baud1 As System.Windows.Forms.ComboBox
    Friend WithEvents num485tmo1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl4851tmo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage26 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents DratefenGroupBox2 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents pBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Btn_InviaCfg As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents ButtonTornaMenuCfg As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents btnSaveCfgFile As System.Windows.Forms.Button
    Friend WithEvents TabPage27 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnModCfg As System.Windows.Forms.Button
    Friend WithEvents btnNuovaCfg As System.Windows.Forms.Button
    Friend WithEvents TabPage28 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents pBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnLoadStrum As System.Windows.Forms.Button
    Friend WithEvents btnLoadFile As System.Windows.Forms.Button
    Friend WithEvents TabPage29 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents DratefenGroupBox1 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents pSwitchC4 As System.Windows.Forms.PictureBox
    Friend WithEvents pSwitchC5 As System.Windows.Forms.PictureBox
    Friend WithEvents pSwitchC1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents pSwitchC2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents pSwitchC3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents pSwitchC6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnSendStrum As System.Windows.Forms.Button
    Friend WithEvents btnChangeCfg As System.Windows.Forms.Button
    Friend WithEvents TabPage33 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTestWkmode As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents ucTCPstat As Easy_Z_GATEWAY.ucZGATEWAYstatusList
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtTestMAC As System.Windows.Forms.TextBox
    Friend WithEvents txtTestGat As System.Windows.Forms.TextBox
    Friend WithEvents txtTestMask As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtTestIP As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents pBarTest As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage6 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents stopUpdate As System.Windows.Forms.Button
    Friend WithEvents barUpdate As System.Windows.Forms.ProgressBar
    Friend WithEvents lblFwCode As System.Windows.Forms.Label
    Friend WithEvents txtFwCode As System.Windows.Forms.TextBox
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents txtFWVersion As System.Windows.Forms.TextBox
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents btnSendUpdateFw As System.Windows.Forms.Button
    Friend WithEvents btnSelectFWUpdate As System.Windows.Forms.Button
    Friend WithEvents DratefenTabPage1 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents ucTCP1 As Easy_Z_GATEWAY.ucZGATEWAYlist
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents btnTCP1Modifica As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents btnTCP1Giu As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents btnTCP1Su As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents btnTCP1Del As System.Windows.Forms.Button
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents btnTCP1Add As System.Windows.Forms.Button
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents DratefenTabPage2 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents lblExtMode4852mbaddr As System.Windows.Forms.Label
    Friend WithEvents numExtMode4852mbaddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblExtMode4851mbaddr As System.Windows.Forms.Label
    Friend WithEvents numExtMode4851mbaddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblExtModeFailRsp As System.Windows.Forms.Label
    Friend WithEvents cmbExtModeFailRsp As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents cmbExtMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TabPage14 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TabPage15 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents GroupBox17 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents RichTextBox38 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox18 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents RichTextBox39 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TabPage16 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox40 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox41 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents RichTextBox42 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox43 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox44 As System.Windows.Forms.RichTextBox
    Friend WithEvents TrackBar1 As Easy_Z_GATEWAY.DratefenTrackBar
    Friend WithEvents RichTextBox45 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TabPage18 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents GroupBox20 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents RichTextBox46 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox21 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox47 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox48 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox49 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage19 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents GroupBox22 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox50 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox51 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage20 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents GroupBox23 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents RichTextBox52 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox53 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox54 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox24 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents RichTextBox55 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox56 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox57 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar2 As Easy_Z_GATEWAY.DratefenTrackBar
    Friend WithEvents TabPage21 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents GroupBox25 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox58 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox26 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox59 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox60 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage22 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents RichTextBox61 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox27 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox62 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox63 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox64 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox28 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox65 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox66 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox67 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox68 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage23 As Easy_Z_GATEWAY.DratefenTabPage
    Friend WithEvents GroupBox29 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox69 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox30 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox70 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox31 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox71 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox32 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox72 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox33 As Easy_Z_GATEWAY.DratefenGroupBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox73 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox74 As System.Windows.Forms.RichTextBox
End Class
