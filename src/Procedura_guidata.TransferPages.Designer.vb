Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTransferPages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        '
        'cmb485stopBits1
        '
        Me.cmb485stopBits1.FormattingEnabled = True
        Me.cmb485stopBits1.Items.AddRange(New Object() {resources.GetString("cmb485stopBits1.Items"), resources.GetString("cmb485stopBits1.Items1")})
        Me.cmb485stopBits1.Name = "cmb485stopBits1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImageKey = My.Resources.Resources.TCPitem
        Me.Label3.Name = "Label3"
        '
        'cmb485parity1
        '
        Me.cmb485parity1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmb485parity1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb485parity1, "cmb485parity1")
        Me.cmb485parity1.ForeColor = System.Drawing.Color.Black
        Me.cmb485parity1.FormattingEnabled = True
        Me.cmb485parity1.Items.AddRange(New Object() {resources.GetString("cmb485parity1.Items"), resources.GetString("cmb485parity1.Items1"), resources.GetString("cmb485parity1.Items2")})
        Me.cmb485parity1.Name = "cmb485parity1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImageKey = My.Resources.Resources.TCPitem
        Me.Label2.Name = "Label2"
        '
        'cmb485baud1
        '
        Me.cmb485baud1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmb485baud1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb485baud1, "cmb485baud1")
        Me.cmb485baud1.ForeColor = System.Drawing.Color.Black
        Me.cmb485baud1.FormattingEnabled = True
        Me.cmb485baud1.Items.AddRange(New Object() {resources.GetString("cmb485baud1.Items"), resources.GetString("cmb485baud1.Items1"), resources.GetString("cmb485baud1.Items2"), resources.GetString("cmb485baud1.Items3"), resources.GetString("cmb485baud1.Items4"), resources.GetString("cmb485baud1.Items5"), resources.GetString("cmb485baud1.Items6"), resources.GetString("cmb485baud1.Items7")})
        Me.cmb485baud1.Name = "cmb485baud1"
        '
        'num485tmo1
        '
        Me.num485tmo1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.num485tmo1, "num485tmo1")
        Me.num485tmo1.ForeColor = System.Drawing.Color.Black
        Me.num485tmo1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num485tmo1.Name = "num485tmo1"
        Me.num485tmo1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl4851tmo
        '
        resources.ApplyResources(Me.lbl4851tmo, "lbl4851tmo")
        Me.lbl4851tmo.ForeColor = System.Drawing.Color.White
        Me.lbl4851tmo.ImageKey = My.Resources.Resources.TCPitem
        Me.lbl4851tmo.Name = "lbl4851tmo"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.ImageKey = My.Resources.Resources.TCPitem
        Me.Label4.Name = "Label4"
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.Transparent
        Me.TabPage26.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox2)
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage26.Controls.Add(Me.Label46)
        Me.TabPage26.Controls.Add(Me.Label162)
        Me.TabPage26.Controls.Add(Me.Label94)
        Me.TabPage26.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage26.Controls.Add(Me.Label44)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage26.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox2
        '
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox2)
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox10)
        Me.DratefenGroupBox2.Controls.Add(Me.Label148)
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox11)
        Me.DratefenGroupBox2.Controls.Add(Me.Label154)
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox12)
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox13)
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox14)
        Me.DratefenGroupBox2.Controls.Add(Me.Label157)
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox15)
        Me.DratefenGroupBox2.Controls.Add(Me.Label158)
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox16)
        Me.DratefenGroupBox2.Controls.Add(Me.Label159)
        Me.DratefenGroupBox2.Controls.Add(Me.Label160)
        Me.DratefenGroupBox2.Controls.Add(Me.PictureBox17)
        Me.DratefenGroupBox2.Controls.Add(Me.Label161)
        Me.DratefenGroupBox2.Controls.Add(Me.Label163)
        Me.DratefenGroupBox2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox2, "DratefenGroupBox2")
        Me.DratefenGroupBox2.Name = "DratefenGroupBox2"
        Me.DratefenGroupBox2.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.deviatore_su
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.ImageKey = My.Resources.Resources.TCPitem
        Me.Label148.Name = "Label148"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.ImageKey = My.Resources.Resources.TCPitem
        Me.Label154.Name = "Label154"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.ImageKey = My.Resources.Resources.TCPitem
        Me.Label157.Name = "Label157"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'Label158
        '
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.ImageKey = My.Resources.Resources.TCPitem
        Me.Label158.Name = "Label158"
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.ImageKey = My.Resources.Resources.TCPitem
        Me.Label159.Name = "Label159"
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.ImageKey = My.Resources.Resources.TCPitem
        Me.Label160.Name = "Label160"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        '
        'Label161
        '
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.ImageKey = My.Resources.Resources.TCPitem
        Me.Label161.Name = "Label161"
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.ImageKey = My.Resources.Resources.TCPitem
        Me.Label163.Name = "Label163"
        '
        'pBar1
        '
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        '
        'Btn_InviaCfg
        '
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Btn_InviaCfg.BackgroundImage = My.Resources.Resources.invia_a_Z_trasp
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.ImageKey = My.Resources.Resources.TCPitem
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.ImageKey = My.Resources.Resources.TCPitem
        Me.Label46.Name = "Label46"
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.ImageKey = My.Resources.Resources.TCPitem
        Me.Label162.Name = "Label162"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.ImageKey = My.Resources.Resources.TCPitem
        Me.Label94.Name = "Label94"
        '
        'ButtonTornaMenuCfg
        '
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.ImageKey = My.Resources.Resources.TCPitem
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.ImageKey = My.Resources.Resources.TCPitem
        Me.Label44.Name = "Label44"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.ImageKey = My.Resources.Resources.TCPitem
        Me.Label42.Name = "Label42"
        '
        'btnSaveCfgFile
        '
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSaveCfgFile.BackgroundImage = My.Resources.Resources.salva_su_file_trasp
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.ImageKey = My.Resources.Resources.TCPitem
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.Transparent
        Me.TabPage27.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.ImageKey = My.Resources.Resources.TCPitem
        Me.Label125.Name = "Label125"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.ImageKey = My.Resources.Resources.TCPitem
        Me.Label36.Name = "Label36"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.ImageKey = My.Resources.Resources.TCPitem
        Me.Label6.Name = "Label6"
        '
        'btnModCfg
        '
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnModCfg.BackgroundImage = My.Resources.Resources.apri_conf_trasp_z
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.ImageKey = My.Resources.Resources.TCPitem
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        '
        'btnNuovaCfg
        '
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.BackgroundImage = My.Resources.Resources.new_conf_trasp
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.ImageKey = My.Resources.Resources.TCPitem
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.Transparent
        Me.TabPage28.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.ImageKey = My.Resources.Resources.TCPitem
        Me.Label100.Name = "Label100"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.ImageKey = My.Resources.Resources.TCPitem
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.ImageKey = My.Resources.Resources.TCPitem
        Me.Label34.Name = "Label34"
        '
        'pBar2
        '
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        '
        'btnLoadStrum
        '
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.BackgroundImage = My.Resources.Resources.apri_da_z_trasp
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.ImageKey = My.Resources.Resources.TCPitem
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.BackgroundImage = My.Resources.Resources.apri_da_file_trasp
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.ImageKey = My.Resources.Resources.TCPitem
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.Transparent
        Me.TabPage29.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage29.Controls.Add(Me.DratefenGroupBox1)
        Me.TabPage29.Controls.Add(Me.Label78)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox1
        '
        Me.DratefenGroupBox1.Controls.Add(Me.PictureBox1)
        Me.DratefenGroupBox1.Controls.Add(Me.PictureBox4)
        Me.DratefenGroupBox1.Controls.Add(Me.Label155)
        Me.DratefenGroupBox1.Controls.Add(Me.PictureBox9)
        Me.DratefenGroupBox1.Controls.Add(Me.Label156)
        Me.DratefenGroupBox1.Controls.Add(Me.pSwitchC4)
        Me.DratefenGroupBox1.Controls.Add(Me.pSwitchC5)
        Me.DratefenGroupBox1.Controls.Add(Me.pSwitchC1)
        Me.DratefenGroupBox1.Controls.Add(Me.Label72)
        Me.DratefenGroupBox1.Controls.Add(Me.pSwitchC2)
        Me.DratefenGroupBox1.Controls.Add(Me.Label73)
        Me.DratefenGroupBox1.Controls.Add(Me.pSwitchC3)
        Me.DratefenGroupBox1.Controls.Add(Me.Label74)
        Me.DratefenGroupBox1.Controls.Add(Me.Label75)
        Me.DratefenGroupBox1.Controls.Add(Me.pSwitchC6)
        Me.DratefenGroupBox1.Controls.Add(Me.Label76)
        Me.DratefenGroupBox1.Controls.Add(Me.Label77)
        Me.DratefenGroupBox1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox1, "DratefenGroupBox1")
        Me.DratefenGroupBox1.Name = "DratefenGroupBox1"
        Me.DratefenGroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.deviatore_su
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.ImageKey = My.Resources.Resources.TCPitem
        Me.Label155.Name = "Label155"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.ImageKey = My.Resources.Resources.TCPitem
        Me.Label156.Name = "Label156"
        '
        'pSwitchC4
        '
        Me.pSwitchC4.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.pSwitchC4, "pSwitchC4")
        Me.pSwitchC4.Name = "pSwitchC4"
        Me.pSwitchC4.TabStop = False
        '
        'pSwitchC5
        '
        Me.pSwitchC5.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.pSwitchC5, "pSwitchC5")
        Me.pSwitchC5.Name = "pSwitchC5"
        Me.pSwitchC5.TabStop = False
        '
        'pSwitchC1
        '
        Me.pSwitchC1.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.pSwitchC1, "pSwitchC1")
        Me.pSwitchC1.Name = "pSwitchC1"
        Me.pSwitchC1.TabStop = False
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.ImageKey = My.Resources.Resources.TCPitem
        Me.Label72.Name = "Label72"
        '
        'pSwitchC2
        '
        Me.pSwitchC2.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.pSwitchC2, "pSwitchC2")
        Me.pSwitchC2.Name = "pSwitchC2"
        Me.pSwitchC2.TabStop = False
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.ImageKey = My.Resources.Resources.TCPitem
        Me.Label73.Name = "Label73"
        '
        'pSwitchC3
        '
        Me.pSwitchC3.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.pSwitchC3, "pSwitchC3")
        Me.pSwitchC3.Name = "pSwitchC3"
        Me.pSwitchC3.TabStop = False
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.ImageKey = My.Resources.Resources.TCPitem
        Me.Label74.Name = "Label74"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.ImageKey = My.Resources.Resources.TCPitem
        Me.Label75.Name = "Label75"
        '
        'pSwitchC6
        '
        Me.pSwitchC6.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.pSwitchC6, "pSwitchC6")
        Me.pSwitchC6.Name = "pSwitchC6"
        Me.pSwitchC6.TabStop = False
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.ImageKey = My.Resources.Resources.TCPitem
        Me.Label76.Name = "Label76"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.ImageKey = My.Resources.Resources.TCPitem
        Me.Label77.Name = "Label77"
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.ImageKey = My.Resources.Resources.TCPitem
        Me.Label78.Name = "Label78"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.ImageKey = My.Resources.Resources.TCPitem
        Me.Label101.Name = "Label101"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.ImageKey = My.Resources.Resources.TCPitem
        Me.Label37.Name = "Label37"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.ImageKey = My.Resources.Resources.TCPitem
        Me.Label5.Name = "Label5"
        '
        'pBar3
        '
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        '
        'btnSendStrum
        '
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendStrum.BackgroundImage = My.Resources.Resources.invia_a_Z_trasp
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.ImageKey = My.Resources.Resources.TCPitem
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        '
        'btnChangeCfg
        '
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnChangeCfg.BackgroundImage = My.Resources.Resources.modifica_trasp
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.ImageKey = My.Resources.Resources.TCPitem
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.Transparent
        Me.TabPage33.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage33.Controls.Add(Me.Label10)
        Me.TabPage33.Controls.Add(Me.txtTestWkmode)
        Me.TabPage33.Controls.Add(Me.Label144)
        Me.TabPage33.Controls.Add(Me.Label145)
        Me.TabPage33.Controls.Add(Me.Label146)
        Me.TabPage33.Controls.Add(Me.Label151)
        Me.TabPage33.Controls.Add(Me.Label152)
        Me.TabPage33.Controls.Add(Me.Label153)
        Me.TabPage33.Controls.Add(Me.ucTCPstat)
        Me.TabPage33.Controls.Add(Me.Label65)
        Me.TabPage33.Controls.Add(Me.Label64)
        Me.TabPage33.Controls.Add(Me.Label62)
        Me.TabPage33.Controls.Add(Me.Label61)
        Me.TabPage33.Controls.Add(Me.txtTestMAC)
        Me.TabPage33.Controls.Add(Me.txtTestGat)
        Me.TabPage33.Controls.Add(Me.txtTestMask)
        Me.TabPage33.Controls.Add(Me.Label54)
        Me.TabPage33.Controls.Add(Me.txtTestIP)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.Controls.Add(Me.pBarTest)
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.ImageKey = My.Resources.Resources.TCPitem
        Me.Label10.Name = "Label10"
        '
        'txtTestWkmode
        '
        resources.ApplyResources(Me.txtTestWkmode, "txtTestWkmode")
        Me.txtTestWkmode.Name = "txtTestWkmode"
        Me.txtTestWkmode.ReadOnly = True
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.ImageKey = My.Resources.Resources.TCPitem
        Me.Label144.Name = "Label144"
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.ImageKey = My.Resources.Resources.TCPitem
        Me.Label145.Name = "Label145"
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.ImageKey = My.Resources.Resources.TCPitem
        Me.Label146.Name = "Label146"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.ImageKey = My.Resources.Resources.TCPitem
        Me.Label151.Name = "Label151"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.ImageKey = My.Resources.Resources.TCPitem
        Me.Label152.Name = "Label152"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.ImageKey = My.Resources.Resources.TCPitem
        Me.Label153.Name = "Label153"
        '
        'ucTCPstat
        '
        resources.ApplyResources(Me.ucTCPstat, "ucTCPstat")
        Me.ucTCPstat.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ucTCPstat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ucTCPstat.Name = "ucTCPstat"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.ImageKey = My.Resources.Resources.TCPitem
        Me.Label65.Name = "Label65"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.ImageKey = My.Resources.Resources.TCPitem
        Me.Label64.Name = "Label64"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.ImageKey = My.Resources.Resources.TCPitem
        Me.Label62.Name = "Label62"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.ImageKey = My.Resources.Resources.TCPitem
        Me.Label61.Name = "Label61"
        '
        'txtTestMAC
        '
        resources.ApplyResources(Me.txtTestMAC, "txtTestMAC")
        Me.txtTestMAC.Name = "txtTestMAC"
        Me.txtTestMAC.ReadOnly = True
        '
        'txtTestGat
        '
        resources.ApplyResources(Me.txtTestGat, "txtTestGat")
        Me.txtTestGat.Name = "txtTestGat"
        Me.txtTestGat.ReadOnly = True
        '
        'txtTestMask
        '
        resources.ApplyResources(Me.txtTestMask, "txtTestMask")
        Me.txtTestMask.Name = "txtTestMask"
        Me.txtTestMask.ReadOnly = True
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.ImageKey = My.Resources.Resources.TCPitem
        Me.Label54.Name = "Label54"
        '
        'txtTestIP
        '
        resources.ApplyResources(Me.txtTestIP, "txtTestIP")
        Me.txtTestIP.Name = "txtTestIP"
        Me.txtTestIP.ReadOnly = True
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.ImageKey = My.Resources.Resources.TCPitem
        Me.Label113.Name = "Label113"
        '
        'pBarTest
        '
        Me.pBarTest.ForeColor = System.Drawing.SystemColors.HotTrack
        resources.ApplyResources(Me.pBarTest, "pBarTest")
        Me.pBarTest.Name = "pBarTest"
        Me.pBarTest.Value = 50
        '
        'TabPage6
        '
        Me.TabPage6.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage6.Controls.Add(Me.stopUpdate)
        Me.TabPage6.Controls.Add(Me.barUpdate)
        Me.TabPage6.Controls.Add(Me.lblFwCode)
        Me.TabPage6.Controls.Add(Me.txtFwCode)
        Me.TabPage6.Controls.Add(Me.Label326)
        Me.TabPage6.Controls.Add(Me.Label325)
        Me.TabPage6.Controls.Add(Me.txtFWVersion)
        Me.TabPage6.Controls.Add(Me.Label324)
        Me.TabPage6.Controls.Add(Me.Label323)
        Me.TabPage6.Controls.Add(Me.btnSendUpdateFw)
        Me.TabPage6.Controls.Add(Me.btnSelectFWUpdate)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'stopUpdate
        '
        Me.stopUpdate.BackColor = System.Drawing.Color.LightSkyBlue
        Me.stopUpdate.BackgroundImage = My.Resources.Resources.stop_trasp
        resources.ApplyResources(Me.stopUpdate, "stopUpdate")
        Me.stopUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopUpdate.Name = "stopUpdate"
        Me.stopUpdate.UseVisualStyleBackColor = False
        '
        'barUpdate
        '
        Me.barUpdate.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.barUpdate, "barUpdate")
        Me.barUpdate.Name = "barUpdate"
        '
        'lblFwCode
        '
        resources.ApplyResources(Me.lblFwCode, "lblFwCode")
        Me.lblFwCode.ForeColor = System.Drawing.Color.White
        Me.lblFwCode.ImageKey = My.Resources.Resources.TCPitem
        Me.lblFwCode.Name = "lblFwCode"
        '
        'txtFwCode
        '
        resources.ApplyResources(Me.txtFwCode, "txtFwCode")
        Me.txtFwCode.Name = "txtFwCode"
        Me.txtFwCode.ReadOnly = True
        '
        'Label326
        '
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.ForeColor = System.Drawing.Color.White
        Me.Label326.ImageKey = My.Resources.Resources.TCPitem
        Me.Label326.Name = "Label326"
        '
        'Label325
        '
        resources.ApplyResources(Me.Label325, "Label325")
        Me.Label325.ForeColor = System.Drawing.Color.White
        Me.Label325.ImageKey = My.Resources.Resources.TCPitem
        Me.Label325.Name = "Label325"
        '
        'txtFWVersion
        '
        resources.ApplyResources(Me.txtFWVersion, "txtFWVersion")
        Me.txtFWVersion.Name = "txtFWVersion"
        Me.txtFWVersion.ReadOnly = True
        '
        'Label324
        '
        resources.ApplyResources(Me.Label324, "Label324")
        Me.Label324.ForeColor = System.Drawing.Color.White
        Me.Label324.ImageKey = My.Resources.Resources.TCPitem
        Me.Label324.Name = "Label324"
        '
        'Label323
        '
        resources.ApplyResources(Me.Label323, "Label323")
        Me.Label323.ForeColor = System.Drawing.Color.White
        Me.Label323.ImageKey = My.Resources.Resources.TCPitem
        Me.Label323.Name = "Label323"
        '
        'btnSendUpdateFw
        '
        Me.btnSendUpdateFw.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendUpdateFw.BackgroundImage = My.Resources.Resources.invia_a_Z_trasp
        resources.ApplyResources(Me.btnSendUpdateFw, "btnSendUpdateFw")
        Me.btnSendUpdateFw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendUpdateFw.ImageKey = My.Resources.Resources.TCPitem
        Me.btnSendUpdateFw.Name = "btnSendUpdateFw"
        Me.btnSendUpdateFw.UseVisualStyleBackColor = False
        '
        'btnSelectFWUpdate
        '
        Me.btnSelectFWUpdate.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSelectFWUpdate.BackgroundImage = My.Resources.Resources.apri_da_file_trasp
        resources.ApplyResources(Me.btnSelectFWUpdate, "btnSelectFWUpdate")
        Me.btnSelectFWUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSelectFWUpdate.ImageKey = My.Resources.Resources.TCPitem
        Me.btnSelectFWUpdate.Name = "btnSelectFWUpdate"
        Me.btnSelectFWUpdate.UseVisualStyleBackColor = False
        '
        'DratefenTabPage1
        '
        Me.DratefenTabPage1.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.DratefenTabPage1.Controls.Add(Me.Label111)
        Me.DratefenTabPage1.Controls.Add(Me.Label110)
        Me.DratefenTabPage1.Controls.Add(Me.Label109)
        Me.DratefenTabPage1.Controls.Add(Me.Label105)
        Me.DratefenTabPage1.Controls.Add(Me.Label97)
        Me.DratefenTabPage1.Controls.Add(Me.Label96)
        Me.DratefenTabPage1.Controls.Add(Me.Label95)
        Me.DratefenTabPage1.Controls.Add(Me.Label93)
        Me.DratefenTabPage1.Controls.Add(Me.Label91)
        Me.DratefenTabPage1.Controls.Add(Me.ucTCP1)
        Me.DratefenTabPage1.Controls.Add(Me.Label128)
        Me.DratefenTabPage1.Controls.Add(Me.btnTCP1Modifica)
        Me.DratefenTabPage1.Controls.Add(Me.Label84)
        Me.DratefenTabPage1.Controls.Add(Me.btnTCP1Giu)
        Me.DratefenTabPage1.Controls.Add(Me.Label85)
        Me.DratefenTabPage1.Controls.Add(Me.btnTCP1Su)
        Me.DratefenTabPage1.Controls.Add(Me.Label88)
        Me.DratefenTabPage1.Controls.Add(Me.btnTCP1Del)
        Me.DratefenTabPage1.Controls.Add(Me.Label90)
        Me.DratefenTabPage1.Controls.Add(Me.btnTCP1Add)
        Me.DratefenTabPage1.Controls.Add(Me.Label86)
        resources.ApplyResources(Me.DratefenTabPage1, "DratefenTabPage1")
        Me.DratefenTabPage1.Name = "DratefenTabPage1"
        Me.DratefenTabPage1.ToolTipText = My.Resources.Resources.TCPitem
        Me.DratefenTabPage1.UseVisualStyleBackColor = True
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.ImageKey = My.Resources.Resources.TCPitem
        Me.Label111.Name = "Label111"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.ImageKey = My.Resources.Resources.TCPitem
        Me.Label110.Name = "Label110"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.ImageKey = My.Resources.Resources.TCPitem
        Me.Label109.Name = "Label109"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.ImageKey = My.Resources.Resources.TCPitem
        Me.Label105.Name = "Label105"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.ImageKey = My.Resources.Resources.TCPitem
        Me.Label97.Name = "Label97"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.ImageKey = My.Resources.Resources.TCPitem
        Me.Label96.Name = "Label96"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.ImageKey = My.Resources.Resources.TCPitem
        Me.Label95.Name = "Label95"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.ImageKey = My.Resources.Resources.TCPitem
        Me.Label93.Name = "Label93"
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.ImageKey = My.Resources.Resources.TCPitem
        Me.Label91.Name = "Label91"
        '
        'ucTCP1
        '
        resources.ApplyResources(Me.ucTCP1, "ucTCP1")
        Me.ucTCP1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ucTCP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ucTCP1.Name = "ucTCP1"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.ImageKey = My.Resources.Resources.TCPitem
        Me.Label128.Name = "Label128"
        '
        'btnTCP1Modifica
        '
        Me.btnTCP1Modifica.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTCP1Modifica.BackgroundImage = My.Resources.Resources.modifica
        resources.ApplyResources(Me.btnTCP1Modifica, "btnTCP1Modifica")
        Me.btnTCP1Modifica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTCP1Modifica.Name = "btnTCP1Modifica"
        Me.btnTCP1Modifica.UseVisualStyleBackColor = False
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.ImageKey = My.Resources.Resources.TCPitem
        Me.Label84.Name = "Label84"
        '
        'btnTCP1Giu
        '
        Me.btnTCP1Giu.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTCP1Giu.BackgroundImage = My.Resources.Resources.porta_giu
        resources.ApplyResources(Me.btnTCP1Giu, "btnTCP1Giu")
        Me.btnTCP1Giu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTCP1Giu.Name = "btnTCP1Giu"
        Me.btnTCP1Giu.UseVisualStyleBackColor = False
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.ImageKey = My.Resources.Resources.TCPitem
        Me.Label85.Name = "Label85"
        '
        'btnTCP1Su
        '
        Me.btnTCP1Su.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTCP1Su.BackgroundImage = My.Resources.Resources.porta_su
        resources.ApplyResources(Me.btnTCP1Su, "btnTCP1Su")
        Me.btnTCP1Su.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTCP1Su.Name = "btnTCP1Su"
        Me.btnTCP1Su.UseVisualStyleBackColor = False
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.ImageKey = My.Resources.Resources.TCPitem
        Me.Label88.Name = "Label88"
        '
        'btnTCP1Del
        '
        Me.btnTCP1Del.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTCP1Del.BackgroundImage = My.Resources.Resources.funzioneMeno
        resources.ApplyResources(Me.btnTCP1Del, "btnTCP1Del")
        Me.btnTCP1Del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTCP1Del.Name = "btnTCP1Del"
        Me.btnTCP1Del.UseVisualStyleBackColor = False
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.ImageKey = My.Resources.Resources.TCPitem
        Me.Label90.Name = "Label90"
        '
        'btnTCP1Add
        '
        Me.btnTCP1Add.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTCP1Add.BackgroundImage = My.Resources.Resources.funzionePiu
        resources.ApplyResources(Me.btnTCP1Add, "btnTCP1Add")
        Me.btnTCP1Add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTCP1Add.Name = "btnTCP1Add"
        Me.btnTCP1Add.UseVisualStyleBackColor = False
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.ImageKey = My.Resources.Resources.TCPitem
        Me.Label86.Name = "Label86"
        '
        'DratefenTabPage2
        '
        Me.DratefenTabPage2.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.DratefenTabPage2.Controls.Add(Me.lblExtMode4852mbaddr)
        Me.DratefenTabPage2.Controls.Add(Me.numExtMode4852mbaddr)
        Me.DratefenTabPage2.Controls.Add(Me.lblExtMode4851mbaddr)
        Me.DratefenTabPage2.Controls.Add(Me.numExtMode4851mbaddr)
        Me.DratefenTabPage2.Controls.Add(Me.lblExtModeFailRsp)
        Me.DratefenTabPage2.Controls.Add(Me.cmbExtModeFailRsp)
        Me.DratefenTabPage2.Controls.Add(Me.Label112)
        Me.DratefenTabPage2.Controls.Add(Me.cmbExtMode)
        Me.DratefenTabPage2.Controls.Add(Me.Label139)
        resources.ApplyResources(Me.DratefenTabPage2, "DratefenTabPage2")
        Me.DratefenTabPage2.Name = "DratefenTabPage2"
        Me.DratefenTabPage2.ToolTipText = My.Resources.Resources.TCPitem
        Me.DratefenTabPage2.UseVisualStyleBackColor = True
        '
        'lblExtMode4852mbaddr
        '
        resources.ApplyResources(Me.lblExtMode4852mbaddr, "lblExtMode4852mbaddr")
        Me.lblExtMode4852mbaddr.ForeColor = System.Drawing.Color.White
        Me.lblExtMode4852mbaddr.ImageKey = My.Resources.Resources.TCPitem
        Me.lblExtMode4852mbaddr.Name = "lblExtMode4852mbaddr"
        '
        'numExtMode4852mbaddr
        '
        Me.numExtMode4852mbaddr.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numExtMode4852mbaddr, "numExtMode4852mbaddr")
        Me.numExtMode4852mbaddr.ForeColor = System.Drawing.Color.Black
        Me.numExtMode4852mbaddr.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numExtMode4852mbaddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExtMode4852mbaddr.Name = "numExtMode4852mbaddr"
        Me.numExtMode4852mbaddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblExtMode4851mbaddr
        '
        resources.ApplyResources(Me.lblExtMode4851mbaddr, "lblExtMode4851mbaddr")
        Me.lblExtMode4851mbaddr.ForeColor = System.Drawing.Color.White
        Me.lblExtMode4851mbaddr.ImageKey = My.Resources.Resources.TCPitem
        Me.lblExtMode4851mbaddr.Name = "lblExtMode4851mbaddr"
        '
        'numExtMode4851mbaddr
        '
        Me.numExtMode4851mbaddr.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numExtMode4851mbaddr, "numExtMode4851mbaddr")
        Me.numExtMode4851mbaddr.ForeColor = System.Drawing.Color.Black
        Me.numExtMode4851mbaddr.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numExtMode4851mbaddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExtMode4851mbaddr.Name = "numExtMode4851mbaddr"
        Me.numExtMode4851mbaddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblExtModeFailRsp
        '
        resources.ApplyResources(Me.lblExtModeFailRsp, "lblExtModeFailRsp")
        Me.lblExtModeFailRsp.ForeColor = System.Drawing.Color.White
        Me.lblExtModeFailRsp.ImageKey = My.Resources.Resources.TCPitem
        Me.lblExtModeFailRsp.Name = "lblExtModeFailRsp"
        '
        'cmbExtModeFailRsp
        '
        Me.cmbExtModeFailRsp.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbExtModeFailRsp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbExtModeFailRsp, "cmbExtModeFailRsp")
        Me.cmbExtModeFailRsp.ForeColor = System.Drawing.Color.Black
        Me.cmbExtModeFailRsp.FormattingEnabled = True
        Me.cmbExtModeFailRsp.Items.AddRange(New Object() {resources.GetString("cmbExtModeFailRsp.Items"), resources.GetString("cmbExtModeFailRsp.Items1")})
        Me.cmbExtModeFailRsp.Name = "cmbExtModeFailRsp"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.ImageKey = My.Resources.Resources.TCPitem
        Me.Label112.Name = "Label112"
        '
        'cmbExtMode
        '
        Me.cmbExtMode.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbExtMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExtMode.DropDownWidth = 800
        resources.ApplyResources(Me.cmbExtMode, "cmbExtMode")
        Me.cmbExtMode.ForeColor = System.Drawing.Color.Black
        Me.cmbExtMode.FormattingEnabled = True
        Me.cmbExtMode.Items.AddRange(New Object() {resources.GetString("cmbExtMode.Items"), resources.GetString("cmbExtMode.Items1"), resources.GetString("cmbExtMode.Items2"), resources.GetString("cmbExtMode.Items3")})
        Me.cmbExtMode.Name = "cmbExtMode"
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.ImageKey = My.Resources.Resources.TCPitem
        Me.Label139.Name = "Label139"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage13.Controls.Add(Me.TextBox5)
        Me.TabPage13.Controls.Add(Me.Label17)
        Me.TabPage13.Controls.Add(Me.TextBox6)
        Me.TabPage13.Controls.Add(Me.Label18)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.Button3)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Button5)
        Me.TabPage13.Controls.Add(Me.TextBox7)
        Me.TabPage13.Controls.Add(Me.Button6)
        Me.TabPage13.Controls.Add(Me.Button7)
        Me.TabPage13.Controls.Add(Me.NumericUpDown5)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.Label23)
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.ToolTipText = My.Resources.Resources.TCPitem
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ImageKey = My.Resources.Resources.TCPitem
        Me.Label17.Name = "Label17"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ImageKey = My.Resources.Resources.TCPitem
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ImageKey = My.Resources.Resources.TCPitem
        Me.Label19.Name = "Label19"
        '
        'Button3
        '
        Me.Button3.ImageKey = My.Resources.Resources.TCPitem
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.ImageKey = My.Resources.Resources.TCPitem
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.ImageKey = My.Resources.Resources.TCPitem
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'Button6
        '
        Me.Button6.ImageKey = My.Resources.Resources.TCPitem
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.ImageKey = My.Resources.Resources.TCPitem
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ImageKey = My.Resources.Resources.TCPitem
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ImageKey = My.Resources.Resources.TCPitem
        Me.Label21.Name = "Label21"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1"), resources.GetString("ComboBox13.Items2")})
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.Name = "ComboBox13"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ImageKey = My.Resources.Resources.TCPitem
        Me.Label22.Name = "Label22"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8")})
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.Name = "ComboBox14"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.Name = "ComboBox15"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ImageKey = My.Resources.Resources.TCPitem
        Me.Label23.Name = "Label23"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label24)
        Me.TabPage14.Controls.Add(Me.ComboBox16)
        Me.TabPage14.Controls.Add(Me.Label25)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ImageKey = My.Resources.Resources.TCPitem
        Me.Label24.Name = "Label24"
        '
        'ComboBox16
        '
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5"), resources.GetString("ComboBox16.Items6"), resources.GetString("ComboBox16.Items7"), resources.GetString("ComboBox16.Items8"), resources.GetString("ComboBox16.Items9"), resources.GetString("ComboBox16.Items10"), resources.GetString("ComboBox16.Items11"), resources.GetString("ComboBox16.Items12"), resources.GetString("ComboBox16.Items13")})
        Me.ComboBox16.Name = "ComboBox16"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ImageKey = My.Resources.Resources.TCPitem
        Me.Label25.Name = "Label25"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox17)
        Me.TabPage15.Controls.Add(Me.GroupBox18)
        Me.TabPage15.Controls.Add(Me.Label28)
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RichTextBox38)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox17.Controls.Add(Me.PictureBox5)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'RichTextBox38
        '
        Me.RichTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox38, "RichTextBox38")
        Me.RichTextBox38.Name = "RichTextBox38"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ImageKey = My.Resources.Resources.TCPitem
        Me.Label26.Name = "Label26"
        '
        'NumericUpDown7
        '
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.RichTextBox39)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox18.Controls.Add(Me.Label27)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown9)
    End Sub

End Class
