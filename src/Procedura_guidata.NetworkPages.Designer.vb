Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeNetworkPages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.Label208.Name = "Label208"
        Me.ComboBox5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3")})
        Me.ComboBox5.Name = "ComboBox5"
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.ImageKey = My.Resources.Resources.TCPitem
        Me.Label68.Name = "Label68"
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.ImageKey = My.Resources.Resources.TCPitem
        Me.Label81.Name = "Label81"
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.ImageKey = My.Resources.Resources.TCPitem
        Me.Label92.Name = "Label92"
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.ImageKey = My.Resources.Resources.TCPitem
        Me.Label98.Name = "Label98"
        Me.NumericUpDown1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.ImageKey = My.Resources.Resources.TCPitem
        Me.Label108.Name = "Label108"
        Me.NumericUpDown2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.NumericUpDown3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.ImageKey = My.Resources.Resources.TCPitem
        Me.Label114.Name = "Label114"
        Me.NumericUpDown4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.ImageKey = My.Resources.Resources.TCPitem
        Me.Label117.Name = "Label117"
        Me.NumericUpDown22.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown22, "NumericUpDown22")
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown33.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown33, "NumericUpDown33")
        Me.NumericUpDown33.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown34.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown34, "NumericUpDown34")
        Me.NumericUpDown34.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbFunzionamento.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbFunzionamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbFunzionamento, "cmbFunzionamento")
        Me.cmbFunzionamento.ForeColor = System.Drawing.Color.Black
        Me.cmbFunzionamento.FormattingEnabled = True
        Me.cmbFunzionamento.Items.AddRange(New Object() {resources.GetString("cmbFunzionamento.Items"), resources.GetString("cmbFunzionamento.Items1")})
        Me.cmbFunzionamento.Name = "cmbFunzionamento"
        Me.ComboBoxTipoMSSL.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoMSSL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoMSSL, "ComboBoxTipoMSSL")
        Me.ComboBoxTipoMSSL.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoMSSL.FormattingEnabled = True
        Me.ComboBoxTipoMSSL.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoMSSL.Items"), resources.GetString("ComboBoxTipoMSSL.Items1")})
        Me.ComboBoxTipoMSSL.Name = "ComboBoxTipoMSSL"
        resources.ApplyResources(Me.lblModoFunzionamento, "lblModoFunzionamento")
        Me.lblModoFunzionamento.ForeColor = System.Drawing.Color.White
        Me.lblModoFunzionamento.ImageKey = My.Resources.Resources.TCPitem
        Me.lblModoFunzionamento.Name = "lblModoFunzionamento"
        Me.NumericUpDown35.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown35, "NumericUpDown35")
        Me.NumericUpDown35.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.ImageKey = My.Resources.Resources.TCPitem
        Me.Label89.Name = "Label89"
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.ImageKey = My.Resources.Resources.TCPitem
        Me.Label133.Name = "Label133"
        Me.ComboBox6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1")})
        Me.ComboBox6.Name = "ComboBox6"
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.ImageKey = My.Resources.Resources.TCPitem
        Me.Label134.Name = "Label134"
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.ImageKey = My.Resources.Resources.TCPitem
        Me.Label135.Name = "Label135"
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.ImageKey = My.Resources.Resources.TCPitem
        Me.Label137.Name = "Label137"
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.ImageKey = My.Resources.Resources.TCPitem
        Me.Label138.Name = "Label138"
        Me.TimerDwn.Interval = 10
        Me.TimerTest.Interval = 1000
        Me.Tab.Controls.Add(Me.TabPage35)
        Me.Tab.Controls.Add(Me.TabPage30)
        Me.Tab.Controls.Add(Me.TabPage31)
        Me.Tab.Controls.Add(Me.TabPage2)
        Me.Tab.Controls.Add(Me.TabPage3)
        Me.Tab.Controls.Add(Me.TabPage4)
        Me.Tab.Controls.Add(Me.TabPage26)
        Me.Tab.Controls.Add(Me.TabPage27)
        Me.Tab.Controls.Add(Me.TabPage28)
        Me.Tab.Controls.Add(Me.TabPage29)
        Me.Tab.Controls.Add(Me.TabPage33)
        Me.Tab.Controls.Add(Me.TabPage6)
        Me.Tab.Controls.Add(Me.DratefenTabPage1)
        Me.Tab.Controls.Add(Me.DratefenTabPage2)
        resources.ApplyResources(Me.Tab, "Tab")
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.Transparent
        Me.TabPage35.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage35.Controls.Add(Me.Label40)
        Me.TabPage35.Controls.Add(Me.Label99)
        Me.TabPage35.Controls.Add(Me.btnStartTest)
        Me.TabPage35.Controls.Add(Me.btnStartConfigurazione)
        Me.TabPage35.Controls.Add(Me.Label45)
        Me.TabPage35.Controls.Add(Me.Label124)
        Me.TabPage35.Controls.Add(Me.Label_version)
        resources.ApplyResources(Me.TabPage35, "TabPage35")
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.ToolTipText = My.Resources.Resources.TCPitem
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.ImageKey = My.Resources.Resources.TCPitem
        Me.Label40.Name = "Label40"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.ImageKey = My.Resources.Resources.TCPitem
        Me.Label99.Name = "Label99"
        '
        'btnStartTest
        '
        Me.btnStartTest.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStartTest.BackgroundImage = My.Resources.Resources.prova_conf_trasp
        resources.ApplyResources(Me.btnStartTest, "btnStartTest")
        Me.btnStartTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartTest.ImageKey = My.Resources.Resources.TCPitem
        Me.btnStartTest.Name = "btnStartTest"
        Me.btnStartTest.UseVisualStyleBackColor = False
        '
        'btnStartConfigurazione
        '
        Me.btnStartConfigurazione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStartConfigurazione.BackgroundImage = My.Resources.Resources.modifica_trasp
        resources.ApplyResources(Me.btnStartConfigurazione, "btnStartConfigurazione")
        Me.btnStartConfigurazione.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartConfigurazione.ImageKey = My.Resources.Resources.TCPitem
        Me.btnStartConfigurazione.Name = "btnStartConfigurazione"
        Me.btnStartConfigurazione.UseVisualStyleBackColor = False
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.ImageKey = My.Resources.Resources.TCPitem
        Me.Label45.Name = "Label45"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.ImageKey = My.Resources.Resources.TCPitem
        Me.Label124.Name = "Label124"
        '
        'Label_version
        '
        resources.ApplyResources(Me.Label_version, "Label_version")
        Me.Label_version.ForeColor = System.Drawing.Color.Red
        Me.Label_version.ImageKey = My.Resources.Resources.TCPitem
        Me.Label_version.Name = "Label_version"
        '
        'TabPage30
        '
        Me.TabPage30.BackColor = System.Drawing.Color.Transparent
        Me.TabPage30.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage30.Controls.Add(Me.Label71)
        Me.TabPage30.Controls.Add(Me.btnUpdateFirmware)
        Me.TabPage30.Controls.Add(Me.Label103)
        Me.TabPage30.Controls.Add(Me.Label193)
        Me.TabPage30.Controls.Add(Me.Label191)
        Me.TabPage30.Controls.Add(Me.Label190)
        Me.TabPage30.Controls.Add(Me.Label104)
        Me.TabPage30.Controls.Add(Me.Label102)
        Me.TabPage30.Controls.Add(Me.Label33)
        Me.TabPage30.Controls.Add(Me.Label13)
        Me.TabPage30.Controls.Add(Me.btnOffline)
        Me.TabPage30.Controls.Add(Me.btnRicercaAut)
        Me.TabPage30.Controls.Add(Me.PictureBox3)
        Me.TabPage30.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage30, "TabPage30")
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.ImageKey = My.Resources.Resources.TCPitem
        Me.Label71.Name = "Label71"
        '
        'btnUpdateFirmware
        '
        Me.btnUpdateFirmware.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnUpdateFirmware.BackgroundImage = My.Resources.Resources.invia_a_Z_trasp
        resources.ApplyResources(Me.btnUpdateFirmware, "btnUpdateFirmware")
        Me.btnUpdateFirmware.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateFirmware.ImageKey = My.Resources.Resources.TCPitem
        Me.btnUpdateFirmware.Name = "btnUpdateFirmware"
        Me.btnUpdateFirmware.UseVisualStyleBackColor = False
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.ImageKey = My.Resources.Resources.TCPitem
        Me.Label103.Name = "Label103"
        '
        'Label193
        '
        Me.Label193.ForeColor = System.Drawing.Color.White
        Me.Label193.ImageKey = My.Resources.Resources.TCPitem
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.Name = "Label193"
        '
        'Label191
        '
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.ForeColor = System.Drawing.Color.White
        Me.Label191.ImageKey = My.Resources.Resources.TCPitem
        Me.Label191.Name = "Label191"
        '
        'Label190
        '
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.ForeColor = System.Drawing.Color.White
        Me.Label190.ImageKey = My.Resources.Resources.TCPitem
        Me.Label190.Name = "Label190"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.ImageKey = My.Resources.Resources.TCPitem
        Me.Label104.Name = "Label104"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.ImageKey = My.Resources.Resources.TCPitem
        Me.Label102.Name = "Label102"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.ImageKey = My.Resources.Resources.TCPitem
        Me.Label33.Name = "Label33"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.ImageKey = My.Resources.Resources.TCPitem
        Me.Label13.Name = "Label13"
        '
        'btnOffline
        '
        Me.btnOffline.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOffline.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOffline, "btnOffline")
        Me.btnOffline.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffline.ImageKey = My.Resources.Resources.TCPitem
        Me.btnOffline.Name = "btnOffline"
        Me.btnOffline.UseVisualStyleBackColor = False
        '
        'btnRicercaAut
        '
        Me.btnRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaAut.BackgroundImage = My.Resources.Resources.ricerca_auto_trasp_ok
        resources.ApplyResources(Me.btnRicercaAut, "btnRicercaAut")
        Me.btnRicercaAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaAut.ImageKey = My.Resources.Resources.TCPitem
        Me.btnRicercaAut.Name = "btnRicercaAut"
        Me.btnRicercaAut.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.connessione_ZBridge2
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'TabPage31
        '
        Me.TabPage31.BackColor = System.Drawing.Color.Transparent
        Me.TabPage31.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage31.Controls.Add(Me.Label107)
        Me.TabPage31.Controls.Add(Me.Label106)
        Me.TabPage31.Controls.Add(Me.btnStopRicAut)
        Me.TabPage31.Controls.Add(Me.pBarRicercaAut)
        Me.TabPage31.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage31, "TabPage31")
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.ImageKey = My.Resources.Resources.TCPitem
        Me.Label107.Name = "Label107"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.ImageKey = My.Resources.Resources.TCPitem
        Me.Label106.Name = "Label106"
        '
        'btnStopRicAut
        '
        Me.btnStopRicAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStopRicAut.BackgroundImage = My.Resources.Resources.stop_trasp
        resources.ApplyResources(Me.btnStopRicAut, "btnStopRicAut")
        Me.btnStopRicAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopRicAut.ImageKey = My.Resources.Resources.TCPitem
        Me.btnStopRicAut.Name = "btnStopRicAut"
        Me.btnStopRicAut.UseVisualStyleBackColor = False
        '
        'pBarRicercaAut
        '
        Me.pBarRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBarRicercaAut, "pBarRicercaAut")
        Me.pBarRicercaAut.Name = "pBarRicercaAut"
        Me.pBarRicercaAut.Value = 50
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage2.Controls.Add(Me.DratefenGroupBox5)
        Me.TabPage2.Controls.Add(Me.numWebSrvPort)
        Me.TabPage2.Controls.Add(Me.Label164)
        Me.TabPage2.Controls.Add(Me.DratefenGroupBox4)
        Me.TabPage2.Controls.Add(Me.numGAT4)
        Me.TabPage2.Controls.Add(Me.numGAT3)
        Me.TabPage2.Controls.Add(Me.numGAT2)
        Me.TabPage2.Controls.Add(Me.numGAT1)
        Me.TabPage2.Controls.Add(Me.lblGAT)
        Me.TabPage2.Controls.Add(Me.lblDotGAT3)
        Me.TabPage2.Controls.Add(Me.lblDotGAT2)
        Me.TabPage2.Controls.Add(Me.lblDotGAT1)
        Me.TabPage2.Controls.Add(Me.numMASK4)
        Me.TabPage2.Controls.Add(Me.numMASK3)
        Me.TabPage2.Controls.Add(Me.numMASK2)
        Me.TabPage2.Controls.Add(Me.numMASK1)
        Me.TabPage2.Controls.Add(Me.lblMASK)
        Me.TabPage2.Controls.Add(Me.lblDotMASK3)
        Me.TabPage2.Controls.Add(Me.lblDotMASK2)
        Me.TabPage2.Controls.Add(Me.lblDotMASK1)
        Me.TabPage2.Controls.Add(Me.numIP4)
        Me.TabPage2.Controls.Add(Me.numIP3)
        Me.TabPage2.Controls.Add(Me.numIP2)
        Me.TabPage2.Controls.Add(Me.numIP1)
        Me.TabPage2.Controls.Add(Me.lblIP)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.cmbDHCP)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.lblDotIP3)
        Me.TabPage2.Controls.Add(Me.lblDotIP2)
        Me.TabPage2.Controls.Add(Me.lblDotIP1)
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.ImageKey = My.Resources.Resources.TCPitem
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox5
        '
        Me.DratefenGroupBox5.Controls.Add(Me.Label165)
        Me.DratefenGroupBox5.Controls.Add(Me.txtWebSrvPsw)
        Me.DratefenGroupBox5.Controls.Add(Me.Label166)
        Me.DratefenGroupBox5.Controls.Add(Me.txtWebSrvUser)
        resources.ApplyResources(Me.DratefenGroupBox5, "DratefenGroupBox5")
        Me.DratefenGroupBox5.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox5.Name = "DratefenGroupBox5"
        Me.DratefenGroupBox5.TabStop = False
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.ImageKey = My.Resources.Resources.TCPitem
        Me.Label165.Name = "Label165"
        '
        'txtWebSrvPsw
        '
        resources.ApplyResources(Me.txtWebSrvPsw, "txtWebSrvPsw")
        Me.txtWebSrvPsw.Name = "txtWebSrvPsw"
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.ImageKey = My.Resources.Resources.TCPitem
        Me.Label166.Name = "Label166"
        '
        'txtWebSrvUser
        '
        resources.ApplyResources(Me.txtWebSrvUser, "txtWebSrvUser")
        Me.txtWebSrvUser.Name = "txtWebSrvUser"
        '
        'numWebSrvPort
        '
        Me.numWebSrvPort.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numWebSrvPort, "numWebSrvPort")
        Me.numWebSrvPort.ForeColor = System.Drawing.Color.Black
        Me.numWebSrvPort.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numWebSrvPort.Name = "numWebSrvPort"
        Me.numWebSrvPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.ImageKey = My.Resources.Resources.TCPitem
        Me.Label164.Name = "Label164"
        '
        'DratefenGroupBox4
        '
        Me.DratefenGroupBox4.Controls.Add(Me.Label47)
        Me.DratefenGroupBox4.Controls.Add(Me.numMAC6)
        Me.DratefenGroupBox4.Controls.Add(Me.numMAC5)
        Me.DratefenGroupBox4.Controls.Add(Me.numMAC4)
        Me.DratefenGroupBox4.Controls.Add(Me.numMAC3)
        Me.DratefenGroupBox4.Controls.Add(Me.numMAC2)
        Me.DratefenGroupBox4.Controls.Add(Me.numMAC1)
        Me.DratefenGroupBox4.Controls.Add(Me.Label15)
        Me.DratefenGroupBox4.Controls.Add(Me.txtMACpsw)
        Me.DratefenGroupBox4.Controls.Add(Me.chkMAC)
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.ImageKey = My.Resources.Resources.TCPitem
        Me.Label47.Name = "Label47"
        '
        'numMAC6
        '
        Me.numMAC6.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMAC6, "numMAC6")
        Me.numMAC6.ForeColor = System.Drawing.Color.Black
        Me.numMAC6.Hexadecimal = True
        Me.numMAC6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMAC6.Name = "numMAC6"
        Me.numMAC6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numMAC5
        '
        Me.numMAC5.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMAC5, "numMAC5")
        Me.numMAC5.ForeColor = System.Drawing.Color.Black
        Me.numMAC5.Hexadecimal = True
        Me.numMAC5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMAC5.Name = "numMAC5"
        Me.numMAC5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numMAC4
        '
        Me.numMAC4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMAC4, "numMAC4")
        Me.numMAC4.ForeColor = System.Drawing.Color.Black
        Me.numMAC4.Hexadecimal = True
        Me.numMAC4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMAC4.Name = "numMAC4"
        Me.numMAC4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numMAC3
        '
        Me.numMAC3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMAC3, "numMAC3")
        Me.numMAC3.ForeColor = System.Drawing.Color.Black
        Me.numMAC3.Hexadecimal = True
        Me.numMAC3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMAC3.Name = "numMAC3"
        Me.numMAC3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numMAC2
        '
        Me.numMAC2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMAC2, "numMAC2")
        Me.numMAC2.ForeColor = System.Drawing.Color.Black
        Me.numMAC2.Hexadecimal = True
        Me.numMAC2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMAC2.Name = "numMAC2"
        Me.numMAC2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numMAC1
        '
        Me.numMAC1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMAC1, "numMAC1")
        Me.numMAC1.ForeColor = System.Drawing.Color.Black
        Me.numMAC1.Hexadecimal = True
        Me.numMAC1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMAC1.Name = "numMAC1"
        Me.numMAC1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.ImageKey = My.Resources.Resources.TCPitem
        Me.Label15.Name = "Label15"
        '
        'txtMACpsw
        '
        resources.ApplyResources(Me.txtMACpsw, "txtMACpsw")
        Me.txtMACpsw.Name = "txtMACpsw"
        '
        'chkMAC
        '
        resources.ApplyResources(Me.chkMAC, "chkMAC")
        Me.chkMAC.ImageKey = My.Resources.Resources.TCPitem
        Me.chkMAC.Name = "chkMAC"
        Me.chkMAC.UseVisualStyleBackColor = True
        '
        'numGAT4
        '
        Me.numGAT4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numGAT4, "numGAT4")
        Me.numGAT4.ForeColor = System.Drawing.Color.Black
        Me.numGAT4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGAT4.Name = "numGAT4"
        Me.numGAT4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numGAT3
        '
        Me.numGAT3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numGAT3, "numGAT3")
        Me.numGAT3.ForeColor = System.Drawing.Color.Black
        Me.numGAT3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGAT3.Name = "numGAT3"
        Me.numGAT3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numGAT2
        '
        Me.numGAT2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numGAT2, "numGAT2")
        Me.numGAT2.ForeColor = System.Drawing.Color.Black
        Me.numGAT2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGAT2.Name = "numGAT2"
        Me.numGAT2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numGAT1
        '
        Me.numGAT1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numGAT1, "numGAT1")
        Me.numGAT1.ForeColor = System.Drawing.Color.Black
        Me.numGAT1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGAT1.Name = "numGAT1"
        Me.numGAT1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblGAT
        '
        resources.ApplyResources(Me.lblGAT, "lblGAT")
        Me.lblGAT.ForeColor = System.Drawing.Color.White
        Me.lblGAT.ImageKey = My.Resources.Resources.TCPitem
        Me.lblGAT.Name = "lblGAT"
        '
        'lblDotGAT3
        '
        resources.ApplyResources(Me.lblDotGAT3, "lblDotGAT3")
        Me.lblDotGAT3.ForeColor = System.Drawing.Color.White
        Me.lblDotGAT3.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotGAT3.Name = "lblDotGAT3"
        '
        'lblDotGAT2
        '
        resources.ApplyResources(Me.lblDotGAT2, "lblDotGAT2")
        Me.lblDotGAT2.ForeColor = System.Drawing.Color.White
        Me.lblDotGAT2.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotGAT2.Name = "lblDotGAT2"
        '
        'lblDotGAT1
        '
        resources.ApplyResources(Me.lblDotGAT1, "lblDotGAT1")
        Me.lblDotGAT1.ForeColor = System.Drawing.Color.White
        Me.lblDotGAT1.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotGAT1.Name = "lblDotGAT1"
        '
        'numMASK4
        '
        Me.numMASK4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMASK4, "numMASK4")
        Me.numMASK4.ForeColor = System.Drawing.Color.Black
        Me.numMASK4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMASK4.Name = "numMASK4"
        Me.numMASK4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numMASK3
        '
        Me.numMASK3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMASK3, "numMASK3")
        Me.numMASK3.ForeColor = System.Drawing.Color.Black
        Me.numMASK3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMASK3.Name = "numMASK3"
        Me.numMASK3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numMASK2
        '
        Me.numMASK2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMASK2, "numMASK2")
        Me.numMASK2.ForeColor = System.Drawing.Color.Black
        Me.numMASK2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMASK2.Name = "numMASK2"
        Me.numMASK2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numMASK1
        '
        Me.numMASK1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numMASK1, "numMASK1")
        Me.numMASK1.ForeColor = System.Drawing.Color.Black
        Me.numMASK1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numMASK1.Name = "numMASK1"
        Me.numMASK1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblMASK
        '
        resources.ApplyResources(Me.lblMASK, "lblMASK")
        Me.lblMASK.ForeColor = System.Drawing.Color.White
        Me.lblMASK.ImageKey = My.Resources.Resources.TCPitem
        Me.lblMASK.Name = "lblMASK"
        '
        'lblDotMASK3
        '
        resources.ApplyResources(Me.lblDotMASK3, "lblDotMASK3")
        Me.lblDotMASK3.ForeColor = System.Drawing.Color.White
        Me.lblDotMASK3.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotMASK3.Name = "lblDotMASK3"
        '
        'lblDotMASK2
        '
        resources.ApplyResources(Me.lblDotMASK2, "lblDotMASK2")
        Me.lblDotMASK2.ForeColor = System.Drawing.Color.White
        Me.lblDotMASK2.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotMASK2.Name = "lblDotMASK2"
        '
        'lblDotMASK1
        '
        resources.ApplyResources(Me.lblDotMASK1, "lblDotMASK1")
        Me.lblDotMASK1.ForeColor = System.Drawing.Color.White
        Me.lblDotMASK1.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotMASK1.Name = "lblDotMASK1"
        '
        'numIP4
        '
        Me.numIP4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numIP4, "numIP4")
        Me.numIP4.ForeColor = System.Drawing.Color.Black
        Me.numIP4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numIP4.Name = "numIP4"
        Me.numIP4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numIP3
        '
        Me.numIP3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numIP3, "numIP3")
        Me.numIP3.ForeColor = System.Drawing.Color.Black
        Me.numIP3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numIP3.Name = "numIP3"
        Me.numIP3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numIP2
        '
        Me.numIP2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numIP2, "numIP2")
        Me.numIP2.ForeColor = System.Drawing.Color.Black
        Me.numIP2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numIP2.Name = "numIP2"
        Me.numIP2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numIP1
        '
        Me.numIP1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numIP1, "numIP1")
        Me.numIP1.ForeColor = System.Drawing.Color.Black
        Me.numIP1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numIP1.Name = "numIP1"
        Me.numIP1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblIP
        '
        resources.ApplyResources(Me.lblIP, "lblIP")
        Me.lblIP.ForeColor = System.Drawing.Color.White
        Me.lblIP.ImageKey = My.Resources.Resources.TCPitem
        Me.lblIP.Name = "lblIP"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.ImageKey = My.Resources.Resources.TCPitem
        Me.Label12.Name = "Label12"
        '
        'cmbDHCP
        '
        Me.cmbDHCP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbDHCP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbDHCP, "cmbDHCP")
        Me.cmbDHCP.ForeColor = System.Drawing.Color.Black
        Me.cmbDHCP.FormattingEnabled = True
        Me.cmbDHCP.Items.AddRange(New Object() {resources.GetString("cmbDHCP.Items"), resources.GetString("cmbDHCP.Items1")})
        Me.cmbDHCP.Name = "cmbDHCP"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.ImageKey = My.Resources.Resources.TCPitem
        Me.Label67.Name = "Label67"
        '
        'lblDotIP3
        '
        resources.ApplyResources(Me.lblDotIP3, "lblDotIP3")
        Me.lblDotIP3.ForeColor = System.Drawing.Color.White
        Me.lblDotIP3.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotIP3.Name = "lblDotIP3"
        '
        'lblDotIP2
        '
        resources.ApplyResources(Me.lblDotIP2, "lblDotIP2")
        Me.lblDotIP2.ForeColor = System.Drawing.Color.White
        Me.lblDotIP2.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotIP2.Name = "lblDotIP2"
        '
        'lblDotIP1
        '
        resources.ApplyResources(Me.lblDotIP1, "lblDotIP1")
        Me.lblDotIP1.ForeColor = System.Drawing.Color.White
        Me.lblDotIP1.ImageKey = My.Resources.Resources.TCPitem
        Me.lblDotIP1.Name = "lblDotIP1"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage3.Controls.Add(Me.numTCPaddr8)
        Me.TabPage3.Controls.Add(Me.numTCPaddr6)
        Me.TabPage3.Controls.Add(Me.numTCPaddr5)
        Me.TabPage3.Controls.Add(Me.numTCPaddr4)
        Me.TabPage3.Controls.Add(Me.numTCPaddr3)
        Me.TabPage3.Controls.Add(Me.numTCPaddr2)
        Me.TabPage3.Controls.Add(Me.numTCPaddr7)
        Me.TabPage3.Controls.Add(Me.numTCPport8)
        Me.TabPage3.Controls.Add(Me.numTCPport7)
        Me.TabPage3.Controls.Add(Me.numTCPport6)
        Me.TabPage3.Controls.Add(Me.numTCPport5)
        Me.TabPage3.Controls.Add(Me.numTCPport4)
        Me.TabPage3.Controls.Add(Me.numTCPport3)
        Me.TabPage3.Controls.Add(Me.numTCPport2)
        Me.TabPage3.Controls.Add(Me.Label140)
        Me.TabPage3.Controls.Add(Me.Label141)
        Me.TabPage3.Controls.Add(Me.Label142)
        Me.TabPage3.Controls.Add(Me.Label143)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.numTCPaddr1)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.numTCPport1)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.cmbTCPreplyMode1)
        Me.TabPage3.Controls.Add(Me.numTCPtmo1)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'numTCPaddr8
        '
        Me.numTCPaddr8.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPaddr8, "numTCPaddr8")
        Me.numTCPaddr8.ForeColor = System.Drawing.Color.Black
        Me.numTCPaddr8.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numTCPaddr8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPaddr8.Name = "numTCPaddr8"
        Me.numTCPaddr8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numTCPaddr6
        '
        Me.numTCPaddr6.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPaddr6, "numTCPaddr6")
        Me.numTCPaddr6.ForeColor = System.Drawing.Color.Black
        Me.numTCPaddr6.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numTCPaddr6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPaddr6.Name = "numTCPaddr6"
        Me.numTCPaddr6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numTCPaddr5
        '
        Me.numTCPaddr5.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPaddr5, "numTCPaddr5")
        Me.numTCPaddr5.ForeColor = System.Drawing.Color.Black
        Me.numTCPaddr5.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numTCPaddr5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPaddr5.Name = "numTCPaddr5"
        Me.numTCPaddr5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numTCPaddr4
        '
        Me.numTCPaddr4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPaddr4, "numTCPaddr4")
        Me.numTCPaddr4.ForeColor = System.Drawing.Color.Black
        Me.numTCPaddr4.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numTCPaddr4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPaddr4.Name = "numTCPaddr4"
        Me.numTCPaddr4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numTCPaddr3
        '
        Me.numTCPaddr3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPaddr3, "numTCPaddr3")
        Me.numTCPaddr3.ForeColor = System.Drawing.Color.Black
        Me.numTCPaddr3.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numTCPaddr3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPaddr3.Name = "numTCPaddr3"
        Me.numTCPaddr3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numTCPaddr2
        '
        Me.numTCPaddr2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPaddr2, "numTCPaddr2")
        Me.numTCPaddr2.ForeColor = System.Drawing.Color.Black
        Me.numTCPaddr2.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numTCPaddr2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPaddr2.Name = "numTCPaddr2"
        Me.numTCPaddr2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numTCPaddr7
        '
        Me.numTCPaddr7.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPaddr7, "numTCPaddr7")
        Me.numTCPaddr7.ForeColor = System.Drawing.Color.Black
        Me.numTCPaddr7.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numTCPaddr7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPaddr7.Name = "numTCPaddr7"
        Me.numTCPaddr7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numTCPport8
        '
        Me.numTCPport8.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPport8, "numTCPport8")
        Me.numTCPport8.ForeColor = System.Drawing.Color.Black
        Me.numTCPport8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPport8.Name = "numTCPport8"
        Me.numTCPport8.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'numTCPport7
        '
        Me.numTCPport7.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPport7, "numTCPport7")
        Me.numTCPport7.ForeColor = System.Drawing.Color.Black
        Me.numTCPport7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPport7.Name = "numTCPport7"
        Me.numTCPport7.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'numTCPport6
        '
        Me.numTCPport6.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPport6, "numTCPport6")
        Me.numTCPport6.ForeColor = System.Drawing.Color.Black
        Me.numTCPport6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPport6.Name = "numTCPport6"
        Me.numTCPport6.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'numTCPport5
        '
        Me.numTCPport5.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPport5, "numTCPport5")
        Me.numTCPport5.ForeColor = System.Drawing.Color.Black
        Me.numTCPport5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPport5.Name = "numTCPport5"
        Me.numTCPport5.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'numTCPport4
        '
        Me.numTCPport4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPport4, "numTCPport4")
        Me.numTCPport4.ForeColor = System.Drawing.Color.Black
        Me.numTCPport4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPport4.Name = "numTCPport4"
        Me.numTCPport4.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'numTCPport3
        '
        Me.numTCPport3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPport3, "numTCPport3")
        Me.numTCPport3.ForeColor = System.Drawing.Color.Black
        Me.numTCPport3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPport3.Name = "numTCPport3"
        Me.numTCPport3.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'numTCPport2
        '
        Me.numTCPport2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPport2, "numTCPport2")
        Me.numTCPport2.ForeColor = System.Drawing.Color.Black
        Me.numTCPport2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPport2.Name = "numTCPport2"
        Me.numTCPport2.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.ImageKey = My.Resources.Resources.TCPitem
        Me.Label140.Name = "Label140"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.ImageKey = My.Resources.Resources.TCPitem
        Me.Label141.Name = "Label141"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.ImageKey = My.Resources.Resources.TCPitem
        Me.Label142.Name = "Label142"
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.ImageKey = My.Resources.Resources.TCPitem
        Me.Label143.Name = "Label143"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.ImageKey = My.Resources.Resources.TCPitem
        Me.Label63.Name = "Label63"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.ImageKey = My.Resources.Resources.TCPitem
        Me.Label48.Name = "Label48"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.ImageKey = My.Resources.Resources.TCPitem
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.ImageKey = My.Resources.Resources.TCPitem
        Me.Label8.Name = "Label8"
        '
        'numTCPaddr1
        '
        Me.numTCPaddr1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPaddr1, "numTCPaddr1")
        Me.numTCPaddr1.ForeColor = System.Drawing.Color.Black
        Me.numTCPaddr1.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.numTCPaddr1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTCPaddr1.Name = "numTCPaddr1"
        Me.numTCPaddr1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImageKey = My.Resources.Resources.TCPitem
        Me.Label1.Name = "Label1"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.ImageKey = My.Resources.Resources.TCPitem
        Me.Label59.Name = "Label59"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.ImageKey = My.Resources.Resources.TCPitem
        Me.Label7.Name = "Label7"
        '
        'numTCPport1
        '
        Me.numTCPport1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPport1, "numTCPport1")
        Me.numTCPport1.ForeColor = System.Drawing.Color.Black
        Me.numTCPport1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPport1.Name = "numTCPport1"
        Me.numTCPport1.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.ImageKey = My.Resources.Resources.TCPitem
        Me.Label53.Name = "Label53"
        '
        'cmbTCPreplyMode1
        '
        Me.cmbTCPreplyMode1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbTCPreplyMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbTCPreplyMode1, "cmbTCPreplyMode1")
        Me.cmbTCPreplyMode1.ForeColor = System.Drawing.Color.Black
        Me.cmbTCPreplyMode1.FormattingEnabled = True
        Me.cmbTCPreplyMode1.Items.AddRange(New Object() {resources.GetString("cmbTCPreplyMode1.Items"), resources.GetString("cmbTCPreplyMode1.Items1")})
        Me.cmbTCPreplyMode1.Name = "cmbTCPreplyMode1"
        '
        'numTCPtmo1
        '
        Me.numTCPtmo1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTCPtmo1, "numTCPtmo1")
        Me.numTCPtmo1.ForeColor = System.Drawing.Color.Black
        Me.numTCPtmo1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTCPtmo1.Name = "numTCPtmo1"
        Me.numTCPtmo1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.ImageKey = My.Resources.Resources.TCPitem
        Me.Label56.Name = "Label56"
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage4.Controls.Add(Me.gb4851)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.ToolTipText = My.Resources.Resources.TCPitem
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox3
        '
        Me.DratefenGroupBox3.Controls.Add(Me.num485ntent2)
        Me.DratefenGroupBox3.Controls.Add(Me.lbl4852ntent)
        Me.DratefenGroupBox3.Controls.Add(Me.num485delay2)
        Me.DratefenGroupBox3.Controls.Add(Me.lbl4852delay)
        Me.DratefenGroupBox3.Controls.Add(Me.Label79)
        Me.DratefenGroupBox3.Controls.Add(Me.cmb485stopBits2)
        Me.DratefenGroupBox3.Controls.Add(Me.Label80)
        Me.DratefenGroupBox3.Controls.Add(Me.cmb485parity2)
        Me.DratefenGroupBox3.Controls.Add(Me.Label82)
        Me.DratefenGroupBox3.Controls.Add(Me.cmb485baud2)
        Me.DratefenGroupBox3.Controls.Add(Me.num485tmo2)
        Me.DratefenGroupBox3.Controls.Add(Me.lbl4852tmo)
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        '
        'num485ntent2
        '
        Me.num485ntent2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.num485ntent2, "num485ntent2")
        Me.num485ntent2.ForeColor = System.Drawing.Color.Black
        Me.num485ntent2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num485ntent2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num485ntent2.Name = "num485ntent2"
        Me.num485ntent2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl4852ntent
        '
        resources.ApplyResources(Me.lbl4852ntent, "lbl4852ntent")
        Me.lbl4852ntent.ForeColor = System.Drawing.Color.White
        Me.lbl4852ntent.ImageKey = My.Resources.Resources.TCPitem
        Me.lbl4852ntent.Name = "lbl4852ntent"
        '
        'num485delay2
        '
        Me.num485delay2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.num485delay2, "num485delay2")
        Me.num485delay2.ForeColor = System.Drawing.Color.Black
        Me.num485delay2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num485delay2.Name = "num485delay2"
        Me.num485delay2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl4852delay
        '
        resources.ApplyResources(Me.lbl4852delay, "lbl4852delay")
        Me.lbl4852delay.ForeColor = System.Drawing.Color.White
        Me.lbl4852delay.ImageKey = My.Resources.Resources.TCPitem
        Me.lbl4852delay.Name = "lbl4852delay"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.ImageKey = My.Resources.Resources.TCPitem
        Me.Label79.Name = "Label79"
        '
        'cmb485stopBits2
        '
        Me.cmb485stopBits2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmb485stopBits2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb485stopBits2, "cmb485stopBits2")
        Me.cmb485stopBits2.ForeColor = System.Drawing.Color.Black
        Me.cmb485stopBits2.FormattingEnabled = True
        Me.cmb485stopBits2.Items.AddRange(New Object() {resources.GetString("cmb485stopBits2.Items"), resources.GetString("cmb485stopBits2.Items1")})
        Me.cmb485stopBits2.Name = "cmb485stopBits2"
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.ImageKey = My.Resources.Resources.TCPitem
        Me.Label80.Name = "Label80"
        '
        'cmb485parity2
        '
        Me.cmb485parity2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmb485parity2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb485parity2, "cmb485parity2")
        Me.cmb485parity2.ForeColor = System.Drawing.Color.Black
        Me.cmb485parity2.FormattingEnabled = True
        Me.cmb485parity2.Items.AddRange(New Object() {resources.GetString("cmb485parity2.Items"), resources.GetString("cmb485parity2.Items1"), resources.GetString("cmb485parity2.Items2")})
        Me.cmb485parity2.Name = "cmb485parity2"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.ImageKey = My.Resources.Resources.TCPitem
        Me.Label82.Name = "Label82"
        '
        'cmb485baud2
        '
        Me.cmb485baud2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmb485baud2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb485baud2, "cmb485baud2")
        Me.cmb485baud2.ForeColor = System.Drawing.Color.Black
        Me.cmb485baud2.FormattingEnabled = True
        Me.cmb485baud2.Items.AddRange(New Object() {resources.GetString("cmb485baud2.Items"), resources.GetString("cmb485baud2.Items1"), resources.GetString("cmb485baud2.Items2"), resources.GetString("cmb485baud2.Items3"), resources.GetString("cmb485baud2.Items4"), resources.GetString("cmb485baud2.Items5"), resources.GetString("cmb485baud2.Items6"), resources.GetString("cmb485baud2.Items7")})
        Me.cmb485baud2.Name = "cmb485baud2"
        '
        'num485tmo2
        '
        Me.num485tmo2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.num485tmo2, "num485tmo2")
        Me.num485tmo2.ForeColor = System.Drawing.Color.Black
        Me.num485tmo2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num485tmo2.Name = "num485tmo2"
        Me.num485tmo2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl4852tmo
        '
        resources.ApplyResources(Me.lbl4852tmo, "lbl4852tmo")
        Me.lbl4852tmo.ForeColor = System.Drawing.Color.White
        Me.lbl4852tmo.ImageKey = My.Resources.Resources.TCPitem
        Me.lbl4852tmo.Name = "lbl4852tmo"
        '
        'gb4851
        '
        Me.gb4851.Controls.Add(Me.num485ntent1)
        Me.gb4851.Controls.Add(Me.lbl4851ntent)
        Me.gb4851.Controls.Add(Me.num485delay1)
        Me.gb4851.Controls.Add(Me.lbl4851delay)
        Me.gb4851.Controls.Add(Me.Label11)
        Me.gb4851.Controls.Add(Me.cmb485stopBits1)
        Me.gb4851.Controls.Add(Me.Label3)
        Me.gb4851.Controls.Add(Me.cmb485parity1)
        Me.gb4851.Controls.Add(Me.Label2)
        Me.gb4851.Controls.Add(Me.cmb485baud1)
        Me.gb4851.Controls.Add(Me.num485tmo1)
        Me.gb4851.Controls.Add(Me.lbl4851tmo)
        resources.ApplyResources(Me.gb4851, "gb4851")
        Me.gb4851.ForeColor = System.Drawing.Color.White
        Me.gb4851.Name = "gb4851"
        Me.gb4851.TabStop = False
        '
        'num485ntent1
        '
        Me.num485ntent1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.num485ntent1, "num485ntent1")
        Me.num485ntent1.ForeColor = System.Drawing.Color.Black
        Me.num485ntent1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num485ntent1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num485ntent1.Name = "num485ntent1"
        Me.num485ntent1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl4851ntent
        '
        resources.ApplyResources(Me.lbl4851ntent, "lbl4851ntent")
        Me.lbl4851ntent.ForeColor = System.Drawing.Color.White
        Me.lbl4851ntent.ImageKey = My.Resources.Resources.TCPitem
        Me.lbl4851ntent.Name = "lbl4851ntent"
        '
        'num485delay1
        '
        Me.num485delay1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.num485delay1, "num485delay1")
        Me.num485delay1.ForeColor = System.Drawing.Color.Black
        Me.num485delay1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num485delay1.Name = "num485delay1"
        Me.num485delay1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl4851delay
        '
        resources.ApplyResources(Me.lbl4851delay, "lbl4851delay")
        Me.lbl4851delay.ForeColor = System.Drawing.Color.White
        Me.lbl4851delay.ImageKey = My.Resources.Resources.TCPitem
        Me.lbl4851delay.Name = "lbl4851delay"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.ImageKey = My.Resources.Resources.TCPitem
        Me.Label11.Name = "Label11"
        '
        'cmb485stopBits1
        '
        Me.cmb485stopBits1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmb485stopBits1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb485stopBits1, "cmb485stopBits1")
        Me.cmb485stopBits1.ForeColor = System.Drawing.Color.Black
    End Sub
End Class
