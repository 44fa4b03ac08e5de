Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox()
        Me.btnIndietro = New System.Windows.Forms.Button()
        Me.btnAvanti = New System.Windows.Forms.Button()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinguaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllaAggiornamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.txtStato = New System.Windows.Forms.TextBox()
        Me.ButtonHome = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Tab = New DratefenTabControl()
        Me.TabPage35 = New DratefenTabPage()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label_version = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TabPage30 = New DratefenTabPage()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.btnRicercaMan = New System.Windows.Forms.Button()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnOffline = New System.Windows.Forms.Button()
        Me.btnRicercaAut = New System.Windows.Forms.Button()
        Me.TabPage31 = New DratefenTabPage()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.btnStopRicAut = New System.Windows.Forms.Button()
        Me.pBarRicercaAut = New System.Windows.Forms.ProgressBar()
        Me.TabPage2 = New DratefenTabPage()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.GroupBoxIngresso1 = New DratefenGroupBox()
        Me.LabelNTCB = New System.Windows.Forms.Label()
        Me.numNTCB = New System.Windows.Forms.NumericUpDown()
        Me.LabelNTCR25 = New System.Windows.Forms.Label()
        Me.LabelNTCR25unit = New System.Windows.Forms.Label()
        Me.numNTCR25 = New System.Windows.Forms.NumericUpDown()
        Me.txtInputFineUnit = New System.Windows.Forms.TextBox()
        Me.txtInputInizioUnit = New System.Windows.Forms.TextBox()
        Me.cmbRej = New System.Windows.Forms.ComboBox()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.cmbFili = New System.Windows.Forms.ComboBox()
        Me.lblFili = New System.Windows.Forms.Label()
        Me.cmbRes = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nudFineScalaIngresso1 = New System.Windows.Forms.NumericUpDown()
        Me.nudInizioScalaIngresso1 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbInput = New System.Windows.Forms.ComboBox()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.TabPage3 = New DratefenTabPage()
        Me.LabelSelezionaOutREGBP = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbOutTipo = New System.Windows.Forms.ComboBox()
        Me.LabelAvvisoUscita = New System.Windows.Forms.Label()
        Me.GroupBoxIngresso2 = New DratefenGroupBox()
        Me.lblOutFault = New System.Windows.Forms.Label()
        Me.numOutFault = New System.Windows.Forms.NumericUpDown()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.cmbOutFiltro = New System.Windows.Forms.ComboBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.lblOutSup = New System.Windows.Forms.Label()
        Me.numOutSup = New System.Windows.Forms.NumericUpDown()
        Me.lblOutFineScala = New System.Windows.Forms.Label()
        Me.lblOutInf = New System.Windows.Forms.Label()
        Me.numOutInf = New System.Windows.Forms.NumericUpDown()
        Me.lblOutInizioScala = New System.Windows.Forms.Label()
        Me.cmbOutLin = New System.Windows.Forms.ComboBox()
        Me.lblOutlin = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.nudOutFineScala = New System.Windows.Forms.NumericUpDown()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.nudOutInizioScala = New System.Windows.Forms.NumericUpDown()
        Me.tbOutFineScala = New System.Windows.Forms.TextBox()
        Me.tbOutInizioScala = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.TabPage4 = New DratefenTabPage()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBoxIngresso3 = New DratefenGroupBox()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.numAllarmeTempoRientro = New System.Windows.Forms.NumericUpDown()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.numAllarmeTempoScatto = New System.Windows.Forms.NumericUpDown()
        Me.cmbAllarmeFault = New System.Windows.Forms.ComboBox()
        Me.cmbAllarmeTipo2 = New System.Windows.Forms.ComboBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.cmbAllarmeTipo = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.tbAllarmeIsteresi = New System.Windows.Forms.TextBox()
        Me.numAllarmeIsteresi = New System.Windows.Forms.NumericUpDown()
        Me.tbAllarme = New System.Windows.Forms.TextBox()
        Me.numAllarme = New System.Windows.Forms.NumericUpDown()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TabPage26 = New DratefenTabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.gbSW3 = New DratefenGroupBox()
        Me.picSW3_2 = New System.Windows.Forms.PictureBox()
        Me.picSW3_1 = New System.Windows.Forms.PictureBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.pBar1 = New System.Windows.Forms.ProgressBar()
        Me.gbSW2 = New DratefenGroupBox()
        Me.picSW2_4 = New System.Windows.Forms.PictureBox()
        Me.picSW2_5 = New System.Windows.Forms.PictureBox()
        Me.picSW2_1 = New System.Windows.Forms.PictureBox()
        Me.LabelDIP4 = New System.Windows.Forms.Label()
        Me.picSW2_2 = New System.Windows.Forms.PictureBox()
        Me.LabelDIP3 = New System.Windows.Forms.Label()
        Me.picSW2_3 = New System.Windows.Forms.PictureBox()
        Me.LabelDIP5 = New System.Windows.Forms.Label()
        Me.LabelDIP2 = New System.Windows.Forms.Label()
        Me.picSW2_6 = New System.Windows.Forms.PictureBox()
        Me.LabelDIP6 = New System.Windows.Forms.Label()
        Me.picSW2_7 = New System.Windows.Forms.PictureBox()
        Me.LabelDIP1 = New System.Windows.Forms.Label()
        Me.LabelDIP8 = New System.Windows.Forms.Label()
        Me.LabelDIP7 = New System.Windows.Forms.Label()
        Me.picSW2_8 = New System.Windows.Forms.PictureBox()
        Me.gbSW1 = New DratefenGroupBox()
        Me.picSW1_3 = New System.Windows.Forms.PictureBox()
        Me.picSW1_2 = New System.Windows.Forms.PictureBox()
        Me.picSW1_1 = New System.Windows.Forms.PictureBox()
        Me.picSW1_4 = New System.Windows.Forms.PictureBox()
        Me.labelSwitchAddr4 = New System.Windows.Forms.Label()
        Me.labelSwitchAddr1 = New System.Windows.Forms.Label()
        Me.labelSwitchAddr3 = New System.Windows.Forms.Label()
        Me.labelSwitchAddr2 = New System.Windows.Forms.Label()
        Me.Btn_InviaCfg = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ButtonTornaMenuCfg = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.btnSaveCfgFile = New System.Windows.Forms.Button()
        Me.TabPage27 = New DratefenTabPage()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnTestCfg = New System.Windows.Forms.Button()
        Me.btnModCfg = New System.Windows.Forms.Button()
        Me.btnNuovaCfg = New System.Windows.Forms.Button()
        Me.TabPage28 = New DratefenTabPage()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.pBar2 = New System.Windows.Forms.ProgressBar()
        Me.btnLoadStrum = New System.Windows.Forms.Button()
        Me.btnLoadFile = New System.Windows.Forms.Button()
        Me.TabPage29 = New DratefenTabPage()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.btnSendMultipleStrum = New System.Windows.Forms.Button()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pBar3 = New System.Windows.Forms.ProgressBar()
        Me.btnSendStrum = New System.Windows.Forms.Button()
        Me.btnChangeCfg = New System.Windows.Forms.Button()
        Me.TabPage33 = New DratefenTabPage()
        Me.DratefenGroupBox3 = New DratefenGroupBox()
        Me.DratefenGroupBox5 = New DratefenGroupBox()
        Me.dipTest_SW1_4 = New System.Windows.Forms.PictureBox()
        Me.dipTest_SW1_1 = New System.Windows.Forms.PictureBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.dipTest_SW1_2 = New System.Windows.Forms.PictureBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.dipTest_SW1_3 = New System.Windows.Forms.PictureBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.DratefenGroupBox4 = New DratefenGroupBox()
        Me.dipTest_SW2_1 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.dipTest_SW2_4 = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.dipTest_SW2_2 = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.dipTest_SW2_5 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.dipTest_SW2_3 = New System.Windows.Forms.PictureBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.dipTest_SW2_8 = New System.Windows.Forms.PictureBox()
        Me.dipTest_SW2_7 = New System.Windows.Forms.PictureBox()
        Me.dipTest_SW2_6 = New System.Windows.Forms.PictureBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.picLedErroreBurnout = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.picLedErroreInterno = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.picLedErroreOverflow = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.picLedErroreAllarme = New System.Windows.Forms.PictureBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.picLedErroreUnderflow = New System.Windows.Forms.PictureBox()
        Me.gbTestConf4 = New DratefenGroupBox()
        Me.lblTestRele = New System.Windows.Forms.Label()
        Me.cmbTestRele = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbTestAM = New System.Windows.Forms.ComboBox()
        Me.cmbTestOutTipo = New System.Windows.Forms.ComboBox()
        Me.numTestOut = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTestOut = New System.Windows.Forms.Label()
        Me.gbTestConf1 = New DratefenGroupBox()
        Me.tbMisuraScalata1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbTipoIng1 = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.pBarReading = New System.Windows.Forms.ProgressBar()
        Me.TabPage1 = New DratefenTabPage()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.cmbModbusCom = New System.Windows.Forms.ComboBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TabPage7 = New DratefenTabPage()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.btnOfflineZ109REGBP = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnOfflineZ109REG1 = New System.Windows.Forms.Button()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.btnOfflineZ109TC2 = New System.Windows.Forms.Button()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.btnOfflineZ109PT2 = New System.Windows.Forms.Button()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.btnOfflineZ109UI2 = New System.Windows.Forms.Button()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.btnOfflineZ109REG2 = New System.Windows.Forms.Button()
        Me.TabPage13 = New DratefenTabPage()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage14 = New DratefenTabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage15 = New DratefenTabPage()
        Me.GroupBox17 = New DratefenGroupBox()
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox18 = New DratefenGroupBox()
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TabPage16 = New DratefenTabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New DratefenGroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage17 = New DratefenTabPage()
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox()
        Me.TrackBar1 = New DratefenTrackBar()
        Me.RichTextBox45 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabPage18 = New DratefenTabPage()
        Me.GroupBox20 = New DratefenGroupBox()
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.GroupBox21 = New DratefenGroupBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox()
        Me.TabPage19 = New DratefenTabPage()
        Me.GroupBox22 = New DratefenGroupBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox()
        Me.TabPage20 = New DratefenTabPage()
        Me.GroupBox23 = New DratefenGroupBox()
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox54 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox24 = New DratefenGroupBox()
        Me.RichTextBox55 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox56 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox57 = New System.Windows.Forms.RichTextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TrackBar2 = New DratefenTrackBar()
        Me.TabPage21 = New DratefenTabPage()
        Me.GroupBox25 = New DratefenGroupBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox58 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox26 = New DratefenGroupBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox59 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox60 = New System.Windows.Forms.RichTextBox()
        Me.TabPage22 = New DratefenTabPage()
        Me.RichTextBox61 = New System.Windows.Forms.RichTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox27 = New DratefenGroupBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox62 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox63 = New System.Windows.Forms.RichTextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.RichTextBox64 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox28 = New DratefenGroupBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox65 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox66 = New System.Windows.Forms.RichTextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.RichTextBox67 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox68 = New System.Windows.Forms.RichTextBox()
        Me.TabPage23 = New DratefenTabPage()
        Me.GroupBox29 = New DratefenGroupBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox69 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox30 = New DratefenGroupBox()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox70 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox31 = New DratefenGroupBox()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox71 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox32 = New DratefenGroupBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox72 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox33 = New DratefenGroupBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox73 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox74 = New System.Windows.Forms.RichTextBox()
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
        Me.Tab.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBoxIngresso1.SuspendLayout()
        CType(Me.numNTCB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNTCR25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFineScalaIngresso1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInizioScalaIngresso1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBoxIngresso2.SuspendLayout()
        CType(Me.numOutFault, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOutSup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOutInf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOutFineScala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOutInizioScala, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBoxIngresso3.SuspendLayout()
        CType(Me.numAllarmeTempoRientro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAllarmeTempoScatto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAllarmeIsteresi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAllarme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.gbSW3.SuspendLayout()
        CType(Me.picSW3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSW2.SuspendLayout()
        CType(Me.picSW2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSW1.SuspendLayout()
        CType(Me.picSW1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSW1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.DratefenGroupBox3.SuspendLayout()
        Me.DratefenGroupBox5.SuspendLayout()
        CType(Me.dipTest_SW1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox4.SuspendLayout()
        CType(Me.dipTest_SW2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dipTest_SW2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLedErroreBurnout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLedErroreInterno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLedErroreOverflow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLedErroreAllarme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLedErroreUnderflow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTestConf4.SuspendLayout()
        CType(Me.numTestOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTestConf1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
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
        'RichTextBox25
        '
        Me.RichTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox25, "RichTextBox25")
        Me.RichTextBox25.Name = "RichTextBox25"
        '
        'btnIndietro
        '
        Me.btnIndietro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnIndietro.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnIndietro, "btnIndietro")
        Me.btnIndietro.Image = My.Resources.Resources.indietro3_trasp_ok
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.UseVisualStyleBackColor = False
        '
        'btnAvanti
        '
        Me.btnAvanti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnAvanti.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAvanti, "btnAvanti")
        Me.btnAvanti.Image = My.Resources.Resources.avanti3_trasp_ok
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.UseVisualStyleBackColor = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 50
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.SkyBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.InformazioniToolStripMenuItem1})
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
        'InformazioniToolStripMenuItem1
        '
        Me.InformazioniToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1})
        Me.InformazioniToolStripMenuItem1.Name = "InformazioniToolStripMenuItem1"
        resources.ApplyResources(Me.InformazioniToolStripMenuItem1, "InformazioniToolStripMenuItem1")
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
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
        Me.Label38.Name = "Label38"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.Image = My.Resources.Resources.help_trasp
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
        resources.ApplyResources(Me.ButtonHome, "ButtonHome")
        Me.ButtonHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonHome.Image = My.Resources.Resources.home
        Me.ButtonHome.Name = "ButtonHome"
        Me.ButtonHome.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 3000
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
        Me.Label52.Name = "Label52"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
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
        Me.Label41.Name = "Label41"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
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
        Me.Label55.Name = "Label55"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.White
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
        Me.Label60.Name = "Label60"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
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
        Me.Label147.Name = "Label147"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.White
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
        Me.Label150.Name = "Label150"
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.ForeColor = System.Drawing.Color.White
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
        Me.Label201.Name = "Label201"
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Name = "Label202"
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.ForeColor = System.Drawing.Color.White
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
        Me.Label204.Name = "Label204"
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.ForeColor = System.Drawing.Color.White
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
        Me.Label208.Name = "Label208"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3")})
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Name = "Label98"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Name = "Label108"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Name = "Label117"
        '
        'Tab
        '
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
        Me.Tab.Controls.Add(Me.TabPage1)
        Me.Tab.Controls.Add(Me.TabPage7)
        resources.ApplyResources(Me.Tab, "Tab")
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage35.Controls.Add(Me.Label45)
        Me.TabPage35.Controls.Add(Me.Label124)
        Me.TabPage35.Controls.Add(Me.Label_version)
        Me.TabPage35.Controls.Add(Me.Label123)
        resources.ApplyResources(Me.TabPage35, "TabPage35")
        Me.TabPage35.Name = "TabPage35"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Name = "Label45"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Name = "Label124"
        '
        'Label_version
        '
        resources.ApplyResources(Me.Label_version, "Label_version")
        Me.Label_version.ForeColor = System.Drawing.Color.Red
        Me.Label_version.Name = "Label_version"
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Name = "Label123"
        '
        'TabPage30
        '
        Me.TabPage30.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage30.Controls.Add(Me.Label103)
        Me.TabPage30.Controls.Add(Me.Label193)
        Me.TabPage30.Controls.Add(Me.Label115)
        Me.TabPage30.Controls.Add(Me.btnRicercaMan)
        Me.TabPage30.Controls.Add(Me.Label104)
        Me.TabPage30.Controls.Add(Me.Label102)
        Me.TabPage30.Controls.Add(Me.Label33)
        Me.TabPage30.Controls.Add(Me.Label13)
        Me.TabPage30.Controls.Add(Me.btnOffline)
        Me.TabPage30.Controls.Add(Me.btnRicercaAut)
        Me.TabPage30.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage30, "TabPage30")
        Me.TabPage30.Name = "TabPage30"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Name = "Label103"
        '
        'Label193
        '
        Me.Label193.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.Name = "Label193"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Name = "Label115"
        '
        'btnRicercaMan
        '
        Me.btnRicercaMan.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaMan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaMan.Image = My.Resources.Resources.ricerca_trasp
        resources.ApplyResources(Me.btnRicercaMan, "btnRicercaMan")
        Me.btnRicercaMan.Name = "btnRicercaMan"
        Me.btnRicercaMan.UseVisualStyleBackColor = False
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Name = "Label104"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Name = "Label102"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Name = "Label33"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Name = "Label13"
        '
        'btnOffline
        '
        Me.btnOffline.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOffline.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOffline, "btnOffline")
        Me.btnOffline.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffline.Name = "btnOffline"
        Me.btnOffline.UseVisualStyleBackColor = False
        '
        'btnRicercaAut
        '
        Me.btnRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaAut.Image = My.Resources.Resources.ricerca_auto_trasp_ok
        resources.ApplyResources(Me.btnRicercaAut, "btnRicercaAut")
        Me.btnRicercaAut.Name = "btnRicercaAut"
        Me.btnRicercaAut.UseVisualStyleBackColor = False
        '
        'TabPage31
        '
        Me.TabPage31.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage31.Controls.Add(Me.Label107)
        Me.TabPage31.Controls.Add(Me.Label106)
        Me.TabPage31.Controls.Add(Me.btnStopRicAut)
        Me.TabPage31.Controls.Add(Me.pBarRicercaAut)
        Me.TabPage31.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage31, "TabPage31")
        Me.TabPage31.Name = "TabPage31"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Name = "Label107"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Name = "Label106"
        '
        'btnStopRicAut
        '
        Me.btnStopRicAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStopRicAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopRicAut.Image = My.Resources.Resources.stop_trasp
        resources.ApplyResources(Me.btnStopRicAut, "btnStopRicAut")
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
        Me.TabPage2.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.GroupBoxIngresso1)
        Me.TabPage2.Controls.Add(Me.cmbInput)
        Me.TabPage2.Controls.Add(Me.Label198)
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Name = "Label67"
        '
        'GroupBoxIngresso1
        '
        Me.GroupBoxIngresso1.Controls.Add(Me.LabelNTCB)
        Me.GroupBoxIngresso1.Controls.Add(Me.numNTCB)
        Me.GroupBoxIngresso1.Controls.Add(Me.LabelNTCR25)
        Me.GroupBoxIngresso1.Controls.Add(Me.LabelNTCR25unit)
        Me.GroupBoxIngresso1.Controls.Add(Me.numNTCR25)
        Me.GroupBoxIngresso1.Controls.Add(Me.txtInputFineUnit)
        Me.GroupBoxIngresso1.Controls.Add(Me.txtInputInizioUnit)
        Me.GroupBoxIngresso1.Controls.Add(Me.cmbRej)
        Me.GroupBoxIngresso1.Controls.Add(Me.Label230)
        Me.GroupBoxIngresso1.Controls.Add(Me.cmbFili)
        Me.GroupBoxIngresso1.Controls.Add(Me.lblFili)
        Me.GroupBoxIngresso1.Controls.Add(Me.cmbRes)
        Me.GroupBoxIngresso1.Controls.Add(Me.Label59)
        Me.GroupBoxIngresso1.Controls.Add(Me.Label8)
        Me.GroupBoxIngresso1.Controls.Add(Me.nudFineScalaIngresso1)
        Me.GroupBoxIngresso1.Controls.Add(Me.nudInizioScalaIngresso1)
        Me.GroupBoxIngresso1.Controls.Add(Me.Label12)
        Me.GroupBoxIngresso1.Controls.Add(Me.Label9)
        Me.GroupBoxIngresso1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBoxIngresso1, "GroupBoxIngresso1")
        Me.GroupBoxIngresso1.Name = "GroupBoxIngresso1"
        Me.GroupBoxIngresso1.TabStop = False
        '
        'LabelNTCB
        '
        resources.ApplyResources(Me.LabelNTCB, "LabelNTCB")
        Me.LabelNTCB.ForeColor = System.Drawing.Color.White
        Me.LabelNTCB.Name = "LabelNTCB"
        '
        'numNTCB
        '
        Me.numNTCB.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numNTCB, "numNTCB")
        Me.numNTCB.ForeColor = System.Drawing.Color.Black
        Me.numNTCB.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.numNTCB.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numNTCB.Name = "numNTCB"
        Me.numNTCB.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'LabelNTCR25
        '
        resources.ApplyResources(Me.LabelNTCR25, "LabelNTCR25")
        Me.LabelNTCR25.ForeColor = System.Drawing.Color.White
        Me.LabelNTCR25.Name = "LabelNTCR25"
        '
        'LabelNTCR25unit
        '
        resources.ApplyResources(Me.LabelNTCR25unit, "LabelNTCR25unit")
        Me.LabelNTCR25unit.ForeColor = System.Drawing.Color.White
        Me.LabelNTCR25unit.Name = "LabelNTCR25unit"
        '
        'numNTCR25
        '
        Me.numNTCR25.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numNTCR25, "numNTCR25")
        Me.numNTCR25.ForeColor = System.Drawing.Color.Black
        Me.numNTCR25.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.numNTCR25.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numNTCR25.Name = "numNTCR25"
        Me.numNTCR25.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'txtInputFineUnit
        '
        resources.ApplyResources(Me.txtInputFineUnit, "txtInputFineUnit")
        Me.txtInputFineUnit.Name = "txtInputFineUnit"
        Me.txtInputFineUnit.ReadOnly = True
        '
        'txtInputInizioUnit
        '
        resources.ApplyResources(Me.txtInputInizioUnit, "txtInputInizioUnit")
        Me.txtInputInizioUnit.Name = "txtInputInizioUnit"
        Me.txtInputInizioUnit.ReadOnly = True
        '
        'cmbRej
        '
        Me.cmbRej.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbRej.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbRej, "cmbRej")
        Me.cmbRej.ForeColor = System.Drawing.Color.Black
        Me.cmbRej.FormattingEnabled = True
        Me.cmbRej.Items.AddRange(New Object() {resources.GetString("cmbRej.Items"), resources.GetString("cmbRej.Items1"), resources.GetString("cmbRej.Items2")})
        Me.cmbRej.Name = "cmbRej"
        '
        'Label230
        '
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.ForeColor = System.Drawing.Color.White
        Me.Label230.Name = "Label230"
        '
        'cmbFili
        '
        Me.cmbFili.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbFili.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbFili, "cmbFili")
        Me.cmbFili.ForeColor = System.Drawing.Color.Black
        Me.cmbFili.FormattingEnabled = True
        Me.cmbFili.Items.AddRange(New Object() {resources.GetString("cmbFili.Items"), resources.GetString("cmbFili.Items1")})
        Me.cmbFili.Name = "cmbFili"
        '
        'lblFili
        '
        resources.ApplyResources(Me.lblFili, "lblFili")
        Me.lblFili.ForeColor = System.Drawing.Color.White
        Me.lblFili.Name = "lblFili"
        '
        'cmbRes
        '
        Me.cmbRes.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbRes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbRes, "cmbRes")
        Me.cmbRes.ForeColor = System.Drawing.Color.Black
        Me.cmbRes.FormattingEnabled = True
        Me.cmbRes.Items.AddRange(New Object() {resources.GetString("cmbRes.Items"), resources.GetString("cmbRes.Items1"), resources.GetString("cmbRes.Items2"), resources.GetString("cmbRes.Items3")})
        Me.cmbRes.Name = "cmbRes"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        '
        'nudFineScalaIngresso1
        '
        Me.nudFineScalaIngresso1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.nudFineScalaIngresso1, "nudFineScalaIngresso1")
        Me.nudFineScalaIngresso1.ForeColor = System.Drawing.Color.Black
        Me.nudFineScalaIngresso1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudFineScalaIngresso1.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudFineScalaIngresso1.Name = "nudFineScalaIngresso1"
        Me.nudFineScalaIngresso1.Value = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        '
        'nudInizioScalaIngresso1
        '
        Me.nudInizioScalaIngresso1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.nudInizioScalaIngresso1, "nudInizioScalaIngresso1")
        Me.nudInizioScalaIngresso1.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScalaIngresso1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudInizioScalaIngresso1.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudInizioScalaIngresso1.Name = "nudInizioScalaIngresso1"
        Me.nudInizioScalaIngresso1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        '
        'cmbInput
        '
        Me.cmbInput.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbInput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbInput, "cmbInput")
        Me.cmbInput.ForeColor = System.Drawing.Color.Black
        Me.cmbInput.FormattingEnabled = True
        Me.cmbInput.Items.AddRange(New Object() {resources.GetString("cmbInput.Items"), resources.GetString("cmbInput.Items1"), resources.GetString("cmbInput.Items2"), resources.GetString("cmbInput.Items3"), resources.GetString("cmbInput.Items4"), resources.GetString("cmbInput.Items5"), resources.GetString("cmbInput.Items6"), resources.GetString("cmbInput.Items7"), resources.GetString("cmbInput.Items8"), resources.GetString("cmbInput.Items9"), resources.GetString("cmbInput.Items10"), resources.GetString("cmbInput.Items11"), resources.GetString("cmbInput.Items12"), resources.GetString("cmbInput.Items13"), resources.GetString("cmbInput.Items14"), resources.GetString("cmbInput.Items15"), resources.GetString("cmbInput.Items16"), resources.GetString("cmbInput.Items17"), resources.GetString("cmbInput.Items18")})
        Me.cmbInput.Name = "cmbInput"
        '
        'Label198
        '
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.Name = "Label198"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage3.Controls.Add(Me.LabelSelezionaOutREGBP)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.cmbOutTipo)
        Me.TabPage3.Controls.Add(Me.LabelAvvisoUscita)
        Me.TabPage3.Controls.Add(Me.GroupBoxIngresso2)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        '
        'LabelSelezionaOutREGBP
        '
        resources.ApplyResources(Me.LabelSelezionaOutREGBP, "LabelSelezionaOutREGBP")
        Me.LabelSelezionaOutREGBP.ForeColor = System.Drawing.Color.White
        Me.LabelSelezionaOutREGBP.Name = "LabelSelezionaOutREGBP"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        '
        'cmbOutTipo
        '
        Me.cmbOutTipo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbOutTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbOutTipo, "cmbOutTipo")
        Me.cmbOutTipo.ForeColor = System.Drawing.Color.Black
        Me.cmbOutTipo.FormattingEnabled = True
        Me.cmbOutTipo.Items.AddRange(New Object() {resources.GetString("cmbOutTipo.Items"), resources.GetString("cmbOutTipo.Items1")})
        Me.cmbOutTipo.Name = "cmbOutTipo"
        '
        'LabelAvvisoUscita
        '
        resources.ApplyResources(Me.LabelAvvisoUscita, "LabelAvvisoUscita")
        Me.LabelAvvisoUscita.ForeColor = System.Drawing.Color.White
        Me.LabelAvvisoUscita.Name = "LabelAvvisoUscita"
        '
        'GroupBoxIngresso2
        '
        Me.GroupBoxIngresso2.Controls.Add(Me.lblOutFault)
        Me.GroupBoxIngresso2.Controls.Add(Me.numOutFault)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label235)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label234)
        Me.GroupBoxIngresso2.Controls.Add(Me.cmbOutFiltro)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label188)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label155)
        Me.GroupBoxIngresso2.Controls.Add(Me.lblOutSup)
        Me.GroupBoxIngresso2.Controls.Add(Me.numOutSup)
        Me.GroupBoxIngresso2.Controls.Add(Me.lblOutFineScala)
        Me.GroupBoxIngresso2.Controls.Add(Me.lblOutInf)
        Me.GroupBoxIngresso2.Controls.Add(Me.numOutInf)
        Me.GroupBoxIngresso2.Controls.Add(Me.lblOutInizioScala)
        Me.GroupBoxIngresso2.Controls.Add(Me.cmbOutLin)
        Me.GroupBoxIngresso2.Controls.Add(Me.lblOutlin)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label154)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label163)
        Me.GroupBoxIngresso2.Controls.Add(Me.nudOutFineScala)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label164)
        Me.GroupBoxIngresso2.Controls.Add(Me.nudOutInizioScala)
        Me.GroupBoxIngresso2.Controls.Add(Me.tbOutFineScala)
        Me.GroupBoxIngresso2.Controls.Add(Me.tbOutInizioScala)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label165)
        Me.GroupBoxIngresso2.Controls.Add(Me.Label167)
        Me.GroupBoxIngresso2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBoxIngresso2, "GroupBoxIngresso2")
        Me.GroupBoxIngresso2.Name = "GroupBoxIngresso2"
        Me.GroupBoxIngresso2.TabStop = False
        '
        'lblOutFault
        '
        resources.ApplyResources(Me.lblOutFault, "lblOutFault")
        Me.lblOutFault.ForeColor = System.Drawing.Color.White
        Me.lblOutFault.Name = "lblOutFault"
        '
        'numOutFault
        '
        Me.numOutFault.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numOutFault.DecimalPlaces = 2
        resources.ApplyResources(Me.numOutFault, "numOutFault")
        Me.numOutFault.ForeColor = System.Drawing.Color.Black
        Me.numOutFault.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.numOutFault.Minimum = New Decimal(New Integer() {21, 0, 0, -2147483648})
        Me.numOutFault.Name = "numOutFault"
        Me.numOutFault.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label235
        '
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.ForeColor = System.Drawing.Color.White
        Me.Label235.Name = "Label235"
        '
        'Label234
        '
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Name = "Label234"
        '
        'cmbOutFiltro
        '
        Me.cmbOutFiltro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbOutFiltro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbOutFiltro, "cmbOutFiltro")
        Me.cmbOutFiltro.ForeColor = System.Drawing.Color.Black
        Me.cmbOutFiltro.FormattingEnabled = True
        Me.cmbOutFiltro.Items.AddRange(New Object() {resources.GetString("cmbOutFiltro.Items"), resources.GetString("cmbOutFiltro.Items1"), resources.GetString("cmbOutFiltro.Items2"), resources.GetString("cmbOutFiltro.Items3"), resources.GetString("cmbOutFiltro.Items4"), resources.GetString("cmbOutFiltro.Items5"), resources.GetString("cmbOutFiltro.Items6"), resources.GetString("cmbOutFiltro.Items7")})
        Me.cmbOutFiltro.Name = "cmbOutFiltro"
        '
        'Label188
        '
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Name = "Label188"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Name = "Label155"
        '
        'lblOutSup
        '
        resources.ApplyResources(Me.lblOutSup, "lblOutSup")
        Me.lblOutSup.ForeColor = System.Drawing.Color.White
        Me.lblOutSup.Name = "lblOutSup"
        '
        'numOutSup
        '
        Me.numOutSup.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numOutSup.DecimalPlaces = 2
        resources.ApplyResources(Me.numOutSup, "numOutSup")
        Me.numOutSup.ForeColor = System.Drawing.Color.Black
        Me.numOutSup.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.numOutSup.Minimum = New Decimal(New Integer() {21, 0, 0, -2147483648})
        Me.numOutSup.Name = "numOutSup"
        Me.numOutSup.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblOutFineScala
        '
        resources.ApplyResources(Me.lblOutFineScala, "lblOutFineScala")
        Me.lblOutFineScala.ForeColor = System.Drawing.Color.White
        Me.lblOutFineScala.Name = "lblOutFineScala"
        '
        'lblOutInf
        '
        resources.ApplyResources(Me.lblOutInf, "lblOutInf")
        Me.lblOutInf.ForeColor = System.Drawing.Color.White
        Me.lblOutInf.Name = "lblOutInf"
        '
        'numOutInf
        '
        Me.numOutInf.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numOutInf.DecimalPlaces = 2
        resources.ApplyResources(Me.numOutInf, "numOutInf")
        Me.numOutInf.ForeColor = System.Drawing.Color.Black
        Me.numOutInf.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.numOutInf.Minimum = New Decimal(New Integer() {21, 0, 0, -2147483648})
        Me.numOutInf.Name = "numOutInf"
        Me.numOutInf.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblOutInizioScala
        '
        resources.ApplyResources(Me.lblOutInizioScala, "lblOutInizioScala")
        Me.lblOutInizioScala.ForeColor = System.Drawing.Color.White
        Me.lblOutInizioScala.Name = "lblOutInizioScala"
        '
        'cmbOutLin
        '
        Me.cmbOutLin.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbOutLin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbOutLin, "cmbOutLin")
        Me.cmbOutLin.ForeColor = System.Drawing.Color.Black
        Me.cmbOutLin.FormattingEnabled = True
        Me.cmbOutLin.Items.AddRange(New Object() {resources.GetString("cmbOutLin.Items"), resources.GetString("cmbOutLin.Items1")})
        Me.cmbOutLin.Name = "cmbOutLin"
        '
        'lblOutlin
        '
        resources.ApplyResources(Me.lblOutlin, "lblOutlin")
        Me.lblOutlin.ForeColor = System.Drawing.Color.White
        Me.lblOutlin.Name = "lblOutlin"
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Name = "Label154"
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Name = "Label163"
        '
        'nudOutFineScala
        '
        Me.nudOutFineScala.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudOutFineScala.DecimalPlaces = 3
        resources.ApplyResources(Me.nudOutFineScala, "nudOutFineScala")
        Me.nudOutFineScala.ForeColor = System.Drawing.Color.Black
        Me.nudOutFineScala.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.nudOutFineScala.Minimum = New Decimal(New Integer() {21, 0, 0, -2147483648})
        Me.nudOutFineScala.Name = "nudOutFineScala"
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Name = "Label164"
        '
        'nudOutInizioScala
        '
        Me.nudOutInizioScala.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudOutInizioScala.DecimalPlaces = 3
        resources.ApplyResources(Me.nudOutInizioScala, "nudOutInizioScala")
        Me.nudOutInizioScala.ForeColor = System.Drawing.Color.Black
        Me.nudOutInizioScala.Maximum = New Decimal(New Integer() {210, 0, 0, 65536})
        Me.nudOutInizioScala.Minimum = New Decimal(New Integer() {21, 0, 0, -2147483648})
        Me.nudOutInizioScala.Name = "nudOutInizioScala"
        Me.nudOutInizioScala.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tbOutFineScala
        '
        resources.ApplyResources(Me.tbOutFineScala, "tbOutFineScala")
        Me.tbOutFineScala.Name = "tbOutFineScala"
        Me.tbOutFineScala.ReadOnly = True
        '
        'tbOutInizioScala
        '
        resources.ApplyResources(Me.tbOutInizioScala, "tbOutInizioScala")
        Me.tbOutInizioScala.Name = "tbOutInizioScala"
        Me.tbOutInizioScala.ReadOnly = True
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.Name = "Label165"
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Name = "Label167"
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage4.Controls.Add(Me.Label64)
        Me.TabPage4.Controls.Add(Me.GroupBoxIngresso3)
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        '
        'GroupBoxIngresso3
        '
        Me.GroupBoxIngresso3.Controls.Add(Me.Label231)
        Me.GroupBoxIngresso3.Controls.Add(Me.Label232)
        Me.GroupBoxIngresso3.Controls.Add(Me.numAllarmeTempoRientro)
        Me.GroupBoxIngresso3.Controls.Add(Me.Label74)
        Me.GroupBoxIngresso3.Controls.Add(Me.Label73)
        Me.GroupBoxIngresso3.Controls.Add(Me.numAllarmeTempoScatto)
        Me.GroupBoxIngresso3.Controls.Add(Me.cmbAllarmeFault)
        Me.GroupBoxIngresso3.Controls.Add(Me.cmbAllarmeTipo2)
        Me.GroupBoxIngresso3.Controls.Add(Me.Label72)
        Me.GroupBoxIngresso3.Controls.Add(Me.Label195)
        Me.GroupBoxIngresso3.Controls.Add(Me.cmbAllarmeTipo)
        Me.GroupBoxIngresso3.Controls.Add(Me.Label70)
        Me.GroupBoxIngresso3.Controls.Add(Me.Label71)
        Me.GroupBoxIngresso3.Controls.Add(Me.tbAllarmeIsteresi)
        Me.GroupBoxIngresso3.Controls.Add(Me.numAllarmeIsteresi)
        Me.GroupBoxIngresso3.Controls.Add(Me.tbAllarme)
        Me.GroupBoxIngresso3.Controls.Add(Me.numAllarme)
        Me.GroupBoxIngresso3.Controls.Add(Me.Label77)
        Me.GroupBoxIngresso3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBoxIngresso3, "GroupBoxIngresso3")
        Me.GroupBoxIngresso3.Name = "GroupBoxIngresso3"
        Me.GroupBoxIngresso3.TabStop = False
        '
        'Label231
        '
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.ForeColor = System.Drawing.Color.White
        Me.Label231.Name = "Label231"
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.White
        Me.Label232.Name = "Label232"
        '
        'numAllarmeTempoRientro
        '
        Me.numAllarmeTempoRientro.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAllarmeTempoRientro, "numAllarmeTempoRientro")
        Me.numAllarmeTempoRientro.ForeColor = System.Drawing.Color.Black
        Me.numAllarmeTempoRientro.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numAllarmeTempoRientro.Name = "numAllarmeTempoRientro"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Name = "Label74"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Name = "Label73"
        '
        'numAllarmeTempoScatto
        '
        Me.numAllarmeTempoScatto.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAllarmeTempoScatto, "numAllarmeTempoScatto")
        Me.numAllarmeTempoScatto.ForeColor = System.Drawing.Color.Black
        Me.numAllarmeTempoScatto.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numAllarmeTempoScatto.Name = "numAllarmeTempoScatto"
        '
        'cmbAllarmeFault
        '
        Me.cmbAllarmeFault.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbAllarmeFault.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbAllarmeFault, "cmbAllarmeFault")
        Me.cmbAllarmeFault.ForeColor = System.Drawing.Color.Black
        Me.cmbAllarmeFault.FormattingEnabled = True
        Me.cmbAllarmeFault.Items.AddRange(New Object() {resources.GetString("cmbAllarmeFault.Items"), resources.GetString("cmbAllarmeFault.Items1")})
        Me.cmbAllarmeFault.Name = "cmbAllarmeFault"
        '
        'cmbAllarmeTipo2
        '
        Me.cmbAllarmeTipo2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbAllarmeTipo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbAllarmeTipo2, "cmbAllarmeTipo2")
        Me.cmbAllarmeTipo2.ForeColor = System.Drawing.Color.Black
        Me.cmbAllarmeTipo2.FormattingEnabled = True
        Me.cmbAllarmeTipo2.Items.AddRange(New Object() {resources.GetString("cmbAllarmeTipo2.Items"), resources.GetString("cmbAllarmeTipo2.Items1")})
        Me.cmbAllarmeTipo2.Name = "cmbAllarmeTipo2"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Name = "Label72"
        '
        'Label195
        '
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Name = "Label195"
        '
        'cmbAllarmeTipo
        '
        Me.cmbAllarmeTipo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbAllarmeTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbAllarmeTipo, "cmbAllarmeTipo")
        Me.cmbAllarmeTipo.ForeColor = System.Drawing.Color.Black
        Me.cmbAllarmeTipo.FormattingEnabled = True
        Me.cmbAllarmeTipo.Items.AddRange(New Object() {resources.GetString("cmbAllarmeTipo.Items"), resources.GetString("cmbAllarmeTipo.Items1")})
        Me.cmbAllarmeTipo.Name = "cmbAllarmeTipo"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Name = "Label70"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Name = "Label71"
        '
        'tbAllarmeIsteresi
        '
        resources.ApplyResources(Me.tbAllarmeIsteresi, "tbAllarmeIsteresi")
        Me.tbAllarmeIsteresi.Name = "tbAllarmeIsteresi"
        Me.tbAllarmeIsteresi.ReadOnly = True
        '
        'numAllarmeIsteresi
        '
        Me.numAllarmeIsteresi.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAllarmeIsteresi, "numAllarmeIsteresi")
        Me.numAllarmeIsteresi.ForeColor = System.Drawing.Color.Black
        Me.numAllarmeIsteresi.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.numAllarmeIsteresi.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.numAllarmeIsteresi.Name = "numAllarmeIsteresi"
        Me.numAllarmeIsteresi.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'tbAllarme
        '
        resources.ApplyResources(Me.tbAllarme, "tbAllarme")
        Me.tbAllarme.Name = "tbAllarme"
        Me.tbAllarme.ReadOnly = True
        '
        'numAllarme
        '
        Me.numAllarme.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAllarme, "numAllarme")
        Me.numAllarme.ForeColor = System.Drawing.Color.Black
        Me.numAllarme.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.numAllarme.Minimum = New Decimal(New Integer() {30000, 0, 0, -2147483648})
        Me.numAllarme.Name = "numAllarme"
        Me.numAllarme.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Name = "Label77"
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage26.Controls.Add(Me.Label2)
        Me.TabPage26.Controls.Add(Me.btnReport)
        Me.TabPage26.Controls.Add(Me.gbSW3)
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.gbSW2)
        Me.TabPage26.Controls.Add(Me.gbSW1)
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
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnReport.BackgroundImage = My.Resources.Resources.report_trasp1
        resources.ApplyResources(Me.btnReport, "btnReport")
        Me.btnReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReport.Name = "btnReport"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'gbSW3
        '
        Me.gbSW3.Controls.Add(Me.picSW3_2)
        Me.gbSW3.Controls.Add(Me.picSW3_1)
        Me.gbSW3.Controls.Add(Me.Label86)
        Me.gbSW3.Controls.Add(Me.Label89)
        Me.gbSW3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gbSW3, "gbSW3")
        Me.gbSW3.Name = "gbSW3"
        Me.gbSW3.TabStop = False
        '
        'picSW3_2
        '
        Me.picSW3_2.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW3_2, "picSW3_2")
        Me.picSW3_2.Name = "picSW3_2"
        Me.picSW3_2.TabStop = False
        '
        'picSW3_1
        '
        Me.picSW3_1.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW3_1, "picSW3_1")
        Me.picSW3_1.Name = "picSW3_1"
        Me.picSW3_1.TabStop = False
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Name = "Label86"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Name = "Label89"
        '
        'pBar1
        '
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        '
        'gbSW2
        '
        Me.gbSW2.Controls.Add(Me.picSW2_4)
        Me.gbSW2.Controls.Add(Me.picSW2_5)
        Me.gbSW2.Controls.Add(Me.picSW2_1)
        Me.gbSW2.Controls.Add(Me.LabelDIP4)
        Me.gbSW2.Controls.Add(Me.picSW2_2)
        Me.gbSW2.Controls.Add(Me.LabelDIP3)
        Me.gbSW2.Controls.Add(Me.picSW2_3)
        Me.gbSW2.Controls.Add(Me.LabelDIP5)
        Me.gbSW2.Controls.Add(Me.LabelDIP2)
        Me.gbSW2.Controls.Add(Me.picSW2_6)
        Me.gbSW2.Controls.Add(Me.LabelDIP6)
        Me.gbSW2.Controls.Add(Me.picSW2_7)
        Me.gbSW2.Controls.Add(Me.LabelDIP1)
        Me.gbSW2.Controls.Add(Me.LabelDIP8)
        Me.gbSW2.Controls.Add(Me.LabelDIP7)
        Me.gbSW2.Controls.Add(Me.picSW2_8)
        Me.gbSW2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gbSW2, "gbSW2")
        Me.gbSW2.Name = "gbSW2"
        Me.gbSW2.TabStop = False
        '
        'picSW2_4
        '
        Me.picSW2_4.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW2_4, "picSW2_4")
        Me.picSW2_4.Name = "picSW2_4"
        Me.picSW2_4.TabStop = False
        '
        'picSW2_5
        '
        Me.picSW2_5.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW2_5, "picSW2_5")
        Me.picSW2_5.Name = "picSW2_5"
        Me.picSW2_5.TabStop = False
        '
        'picSW2_1
        '
        Me.picSW2_1.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW2_1, "picSW2_1")
        Me.picSW2_1.Name = "picSW2_1"
        Me.picSW2_1.TabStop = False
        '
        'LabelDIP4
        '
        resources.ApplyResources(Me.LabelDIP4, "LabelDIP4")
        Me.LabelDIP4.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP4.ForeColor = System.Drawing.Color.White
        Me.LabelDIP4.Name = "LabelDIP4"
        '
        'picSW2_2
        '
        Me.picSW2_2.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW2_2, "picSW2_2")
        Me.picSW2_2.Name = "picSW2_2"
        Me.picSW2_2.TabStop = False
        '
        'LabelDIP3
        '
        resources.ApplyResources(Me.LabelDIP3, "LabelDIP3")
        Me.LabelDIP3.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP3.ForeColor = System.Drawing.Color.White
        Me.LabelDIP3.Name = "LabelDIP3"
        '
        'picSW2_3
        '
        Me.picSW2_3.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW2_3, "picSW2_3")
        Me.picSW2_3.Name = "picSW2_3"
        Me.picSW2_3.TabStop = False
        '
        'LabelDIP5
        '
        resources.ApplyResources(Me.LabelDIP5, "LabelDIP5")
        Me.LabelDIP5.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP5.ForeColor = System.Drawing.Color.White
        Me.LabelDIP5.Name = "LabelDIP5"
        '
        'LabelDIP2
        '
        resources.ApplyResources(Me.LabelDIP2, "LabelDIP2")
        Me.LabelDIP2.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP2.ForeColor = System.Drawing.Color.White
        Me.LabelDIP2.Name = "LabelDIP2"
        '
        'picSW2_6
        '
        Me.picSW2_6.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW2_6, "picSW2_6")
        Me.picSW2_6.Name = "picSW2_6"
        Me.picSW2_6.TabStop = False
        '
        'LabelDIP6
        '
        resources.ApplyResources(Me.LabelDIP6, "LabelDIP6")
        Me.LabelDIP6.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP6.ForeColor = System.Drawing.Color.White
        Me.LabelDIP6.Name = "LabelDIP6"
        '
        'picSW2_7
        '
        Me.picSW2_7.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW2_7, "picSW2_7")
        Me.picSW2_7.Name = "picSW2_7"
        Me.picSW2_7.TabStop = False
        '
        'LabelDIP1
        '
        resources.ApplyResources(Me.LabelDIP1, "LabelDIP1")
        Me.LabelDIP1.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP1.ForeColor = System.Drawing.Color.White
        Me.LabelDIP1.Name = "LabelDIP1"
        '
        'LabelDIP8
        '
        resources.ApplyResources(Me.LabelDIP8, "LabelDIP8")
        Me.LabelDIP8.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP8.ForeColor = System.Drawing.Color.White
        Me.LabelDIP8.Name = "LabelDIP8"
        '
        'LabelDIP7
        '
        resources.ApplyResources(Me.LabelDIP7, "LabelDIP7")
        Me.LabelDIP7.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP7.ForeColor = System.Drawing.Color.White
        Me.LabelDIP7.Name = "LabelDIP7"
        '
        'picSW2_8
        '
        Me.picSW2_8.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW2_8, "picSW2_8")
        Me.picSW2_8.Name = "picSW2_8"
        Me.picSW2_8.TabStop = False
        '
        'gbSW1
        '
        Me.gbSW1.Controls.Add(Me.picSW1_3)
        Me.gbSW1.Controls.Add(Me.picSW1_2)
        Me.gbSW1.Controls.Add(Me.picSW1_1)
        Me.gbSW1.Controls.Add(Me.picSW1_4)
        Me.gbSW1.Controls.Add(Me.labelSwitchAddr4)
        Me.gbSW1.Controls.Add(Me.labelSwitchAddr1)
        Me.gbSW1.Controls.Add(Me.labelSwitchAddr3)
        Me.gbSW1.Controls.Add(Me.labelSwitchAddr2)
        Me.gbSW1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gbSW1, "gbSW1")
        Me.gbSW1.Name = "gbSW1"
        Me.gbSW1.TabStop = False
        '
        'picSW1_3
        '
        Me.picSW1_3.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW1_3, "picSW1_3")
        Me.picSW1_3.Name = "picSW1_3"
        Me.picSW1_3.TabStop = False
        '
        'picSW1_2
        '
        Me.picSW1_2.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW1_2, "picSW1_2")
        Me.picSW1_2.Name = "picSW1_2"
        Me.picSW1_2.TabStop = False
        '
        'picSW1_1
        '
        Me.picSW1_1.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW1_1, "picSW1_1")
        Me.picSW1_1.Name = "picSW1_1"
        Me.picSW1_1.TabStop = False
        '
        'picSW1_4
        '
        Me.picSW1_4.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSW1_4, "picSW1_4")
        Me.picSW1_4.Name = "picSW1_4"
        Me.picSW1_4.TabStop = False
        '
        'labelSwitchAddr4
        '
        resources.ApplyResources(Me.labelSwitchAddr4, "labelSwitchAddr4")
        Me.labelSwitchAddr4.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr4.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr4.Name = "labelSwitchAddr4"
        '
        'labelSwitchAddr1
        '
        resources.ApplyResources(Me.labelSwitchAddr1, "labelSwitchAddr1")
        Me.labelSwitchAddr1.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr1.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr1.Name = "labelSwitchAddr1"
        '
        'labelSwitchAddr3
        '
        resources.ApplyResources(Me.labelSwitchAddr3, "labelSwitchAddr3")
        Me.labelSwitchAddr3.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr3.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr3.Name = "labelSwitchAddr3"
        '
        'labelSwitchAddr2
        '
        resources.ApplyResources(Me.labelSwitchAddr2, "labelSwitchAddr2")
        Me.labelSwitchAddr2.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr2.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr2.Name = "labelSwitchAddr2"
        '
        'Btn_InviaCfg
        '
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Name = "Label162"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        '
        'ButtonTornaMenuCfg
        '
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Name = "Label42"
        '
        'btnSaveCfgFile
        '
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.Image = My.Resources.Resources.salva_su_file_trasp
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label10)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnTestCfg)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.Name = "TabPage27"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Name = "Label125"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        '
        'btnTestCfg
        '
        Me.btnTestCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTestCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCfg.Image = My.Resources.Resources.prova_conf_trasp
        resources.ApplyResources(Me.btnTestCfg, "btnTestCfg")
        Me.btnTestCfg.Name = "btnTestCfg"
        Me.btnTestCfg.UseVisualStyleBackColor = False
        '
        'btnModCfg
        '
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Image = My.Resources.Resources.apri_conf_trasp_z
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        '
        'btnNuovaCfg
        '
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.Image = My.Resources.Resources.new_conf_trasp
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.Name = "TabPage28"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Name = "Label100"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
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
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Image = My.Resources.Resources.apri_da_z_trasp
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Image = My.Resources.Resources.apri_da_file_trasp
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage29.Controls.Add(Me.Label168)
        Me.TabPage29.Controls.Add(Me.btnSendMultipleStrum)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Name = "Label168"
        '
        'btnSendMultipleStrum
        '
        Me.btnSendMultipleStrum.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSendMultipleStrum, "btnSendMultipleStrum")
        Me.btnSendMultipleStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendMultipleStrum.Image = My.Resources.Resources.invia_a_z_multipli_trasp
        Me.btnSendMultipleStrum.Name = "btnSendMultipleStrum"
        Me.btnSendMultipleStrum.UseVisualStyleBackColor = False
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Name = "Label101"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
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
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        '
        'btnChangeCfg
        '
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Image = My.Resources.Resources.modifica_trasp
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage33.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage33.Controls.Add(Me.gbTestConf4)
        Me.TabPage33.Controls.Add(Me.gbTestConf1)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.Controls.Add(Me.pBarReading)
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Name = "TabPage33"
        '
        'DratefenGroupBox3
        '
        Me.DratefenGroupBox3.Controls.Add(Me.DratefenGroupBox5)
        Me.DratefenGroupBox3.Controls.Add(Me.DratefenGroupBox4)
        Me.DratefenGroupBox3.Controls.Add(Me.Label47)
        Me.DratefenGroupBox3.Controls.Add(Me.picLedErroreBurnout)
        Me.DratefenGroupBox3.Controls.Add(Me.Label40)
        Me.DratefenGroupBox3.Controls.Add(Me.picLedErroreInterno)
        Me.DratefenGroupBox3.Controls.Add(Me.Label16)
        Me.DratefenGroupBox3.Controls.Add(Me.picLedErroreOverflow)
        Me.DratefenGroupBox3.Controls.Add(Me.Label15)
        Me.DratefenGroupBox3.Controls.Add(Me.picLedErroreAllarme)
        Me.DratefenGroupBox3.Controls.Add(Me.Label93)
        Me.DratefenGroupBox3.Controls.Add(Me.picLedErroreUnderflow)
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        '
        'DratefenGroupBox5
        '
        Me.DratefenGroupBox5.Controls.Add(Me.dipTest_SW1_4)
        Me.DratefenGroupBox5.Controls.Add(Me.dipTest_SW1_1)
        Me.DratefenGroupBox5.Controls.Add(Me.Label66)
        Me.DratefenGroupBox5.Controls.Add(Me.dipTest_SW1_2)
        Me.DratefenGroupBox5.Controls.Add(Me.Label69)
        Me.DratefenGroupBox5.Controls.Add(Me.dipTest_SW1_3)
        Me.DratefenGroupBox5.Controls.Add(Me.Label76)
        Me.DratefenGroupBox5.Controls.Add(Me.Label79)
        Me.DratefenGroupBox5.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox5, "DratefenGroupBox5")
        Me.DratefenGroupBox5.Name = "DratefenGroupBox5"
        Me.DratefenGroupBox5.TabStop = False
        '
        'dipTest_SW1_4
        '
        Me.dipTest_SW1_4.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW1_4, "dipTest_SW1_4")
        Me.dipTest_SW1_4.Name = "dipTest_SW1_4"
        Me.dipTest_SW1_4.TabStop = False
        '
        'dipTest_SW1_1
        '
        Me.dipTest_SW1_1.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW1_1, "dipTest_SW1_1")
        Me.dipTest_SW1_1.Name = "dipTest_SW1_1"
        Me.dipTest_SW1_1.TabStop = False
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        '
        'dipTest_SW1_2
        '
        Me.dipTest_SW1_2.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW1_2, "dipTest_SW1_2")
        Me.dipTest_SW1_2.Name = "dipTest_SW1_2"
        Me.dipTest_SW1_2.TabStop = False
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Name = "Label69"
        '
        'dipTest_SW1_3
        '
        Me.dipTest_SW1_3.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW1_3, "dipTest_SW1_3")
        Me.dipTest_SW1_3.Name = "dipTest_SW1_3"
        Me.dipTest_SW1_3.TabStop = False
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Name = "Label79"
        '
        'DratefenGroupBox4
        '
        Me.DratefenGroupBox4.Controls.Add(Me.dipTest_SW2_1)
        Me.DratefenGroupBox4.Controls.Add(Me.Label48)
        Me.DratefenGroupBox4.Controls.Add(Me.dipTest_SW2_4)
        Me.DratefenGroupBox4.Controls.Add(Me.Label53)
        Me.DratefenGroupBox4.Controls.Add(Me.Label54)
        Me.DratefenGroupBox4.Controls.Add(Me.dipTest_SW2_2)
        Me.DratefenGroupBox4.Controls.Add(Me.Label56)
        Me.DratefenGroupBox4.Controls.Add(Me.dipTest_SW2_5)
        Me.DratefenGroupBox4.Controls.Add(Me.Label61)
        Me.DratefenGroupBox4.Controls.Add(Me.dipTest_SW2_3)
        Me.DratefenGroupBox4.Controls.Add(Me.Label62)
        Me.DratefenGroupBox4.Controls.Add(Me.Label63)
        Me.DratefenGroupBox4.Controls.Add(Me.Label65)
        Me.DratefenGroupBox4.Controls.Add(Me.dipTest_SW2_8)
        Me.DratefenGroupBox4.Controls.Add(Me.dipTest_SW2_7)
        Me.DratefenGroupBox4.Controls.Add(Me.dipTest_SW2_6)
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        '
        'dipTest_SW2_1
        '
        Me.dipTest_SW2_1.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW2_1, "dipTest_SW2_1")
        Me.dipTest_SW2_1.Name = "dipTest_SW2_1"
        Me.dipTest_SW2_1.TabStop = False
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Name = "Label48"
        '
        'dipTest_SW2_4
        '
        Me.dipTest_SW2_4.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW2_4, "dipTest_SW2_4")
        Me.dipTest_SW2_4.Name = "dipTest_SW2_4"
        Me.dipTest_SW2_4.TabStop = False
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        '
        'dipTest_SW2_2
        '
        Me.dipTest_SW2_2.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW2_2, "dipTest_SW2_2")
        Me.dipTest_SW2_2.Name = "dipTest_SW2_2"
        Me.dipTest_SW2_2.TabStop = False
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        '
        'dipTest_SW2_5
        '
        Me.dipTest_SW2_5.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW2_5, "dipTest_SW2_5")
        Me.dipTest_SW2_5.Name = "dipTest_SW2_5"
        Me.dipTest_SW2_5.TabStop = False
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        '
        'dipTest_SW2_3
        '
        Me.dipTest_SW2_3.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW2_3, "dipTest_SW2_3")
        Me.dipTest_SW2_3.Name = "dipTest_SW2_3"
        Me.dipTest_SW2_3.TabStop = False
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Name = "Label63"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Name = "Label65"
        '
        'dipTest_SW2_8
        '
        Me.dipTest_SW2_8.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW2_8, "dipTest_SW2_8")
        Me.dipTest_SW2_8.Name = "dipTest_SW2_8"
        Me.dipTest_SW2_8.TabStop = False
        '
        'dipTest_SW2_7
        '
        Me.dipTest_SW2_7.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW2_7, "dipTest_SW2_7")
        Me.dipTest_SW2_7.Name = "dipTest_SW2_7"
        Me.dipTest_SW2_7.TabStop = False
        '
        'dipTest_SW2_6
        '
        Me.dipTest_SW2_6.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.dipTest_SW2_6, "dipTest_SW2_6")
        Me.dipTest_SW2_6.Name = "dipTest_SW2_6"
        Me.dipTest_SW2_6.TabStop = False
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        '
        'picLedErroreBurnout
        '
        Me.picLedErroreBurnout.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.picLedErroreBurnout, "picLedErroreBurnout")
        Me.picLedErroreBurnout.Name = "picLedErroreBurnout"
        Me.picLedErroreBurnout.TabStop = False
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Name = "Label40"
        '
        'picLedErroreInterno
        '
        Me.picLedErroreInterno.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.picLedErroreInterno, "picLedErroreInterno")
        Me.picLedErroreInterno.Name = "picLedErroreInterno"
        Me.picLedErroreInterno.TabStop = False
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        '
        'picLedErroreOverflow
        '
        Me.picLedErroreOverflow.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.picLedErroreOverflow, "picLedErroreOverflow")
        Me.picLedErroreOverflow.Name = "picLedErroreOverflow"
        Me.picLedErroreOverflow.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        '
        'picLedErroreAllarme
        '
        Me.picLedErroreAllarme.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.picLedErroreAllarme, "picLedErroreAllarme")
        Me.picLedErroreAllarme.Name = "picLedErroreAllarme"
        Me.picLedErroreAllarme.TabStop = False
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        '
        'picLedErroreUnderflow
        '
        Me.picLedErroreUnderflow.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.picLedErroreUnderflow, "picLedErroreUnderflow")
        Me.picLedErroreUnderflow.Name = "picLedErroreUnderflow"
        Me.picLedErroreUnderflow.TabStop = False
        '
        'gbTestConf4
        '
        Me.gbTestConf4.Controls.Add(Me.lblTestRele)
        Me.gbTestConf4.Controls.Add(Me.cmbTestRele)
        Me.gbTestConf4.Controls.Add(Me.Label4)
        Me.gbTestConf4.Controls.Add(Me.cmbTestAM)
        Me.gbTestConf4.Controls.Add(Me.cmbTestOutTipo)
        Me.gbTestConf4.Controls.Add(Me.numTestOut)
        Me.gbTestConf4.Controls.Add(Me.Label1)
        Me.gbTestConf4.Controls.Add(Me.lblTestOut)
        Me.gbTestConf4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gbTestConf4, "gbTestConf4")
        Me.gbTestConf4.Name = "gbTestConf4"
        Me.gbTestConf4.TabStop = False
        '
        'lblTestRele
        '
        resources.ApplyResources(Me.lblTestRele, "lblTestRele")
        Me.lblTestRele.ForeColor = System.Drawing.Color.White
        Me.lblTestRele.Name = "lblTestRele"
        '
        'cmbTestRele
        '
        Me.cmbTestRele.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbTestRele.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbTestRele, "cmbTestRele")
        Me.cmbTestRele.ForeColor = System.Drawing.Color.Black
        Me.cmbTestRele.FormattingEnabled = True
        Me.cmbTestRele.Items.AddRange(New Object() {resources.GetString("cmbTestRele.Items"), resources.GetString("cmbTestRele.Items1")})
        Me.cmbTestRele.Name = "cmbTestRele"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'cmbTestAM
        '
        Me.cmbTestAM.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbTestAM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbTestAM, "cmbTestAM")
        Me.cmbTestAM.ForeColor = System.Drawing.Color.Black
        Me.cmbTestAM.FormattingEnabled = True
        Me.cmbTestAM.Items.AddRange(New Object() {resources.GetString("cmbTestAM.Items"), resources.GetString("cmbTestAM.Items1")})
        Me.cmbTestAM.Name = "cmbTestAM"
        '
        'cmbTestOutTipo
        '
        Me.cmbTestOutTipo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbTestOutTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbTestOutTipo, "cmbTestOutTipo")
        Me.cmbTestOutTipo.ForeColor = System.Drawing.Color.Black
        Me.cmbTestOutTipo.FormattingEnabled = True
        Me.cmbTestOutTipo.Items.AddRange(New Object() {resources.GetString("cmbTestOutTipo.Items"), resources.GetString("cmbTestOutTipo.Items1")})
        Me.cmbTestOutTipo.Name = "cmbTestOutTipo"
        '
        'numTestOut
        '
        Me.numTestOut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numTestOut.DecimalPlaces = 3
        resources.ApplyResources(Me.numTestOut, "numTestOut")
        Me.numTestOut.ForeColor = System.Drawing.Color.Black
        Me.numTestOut.Maximum = New Decimal(New Integer() {22, 0, 0, 0})
        Me.numTestOut.Minimum = New Decimal(New Integer() {22, 0, 0, -2147483648})
        Me.numTestOut.Name = "numTestOut"
        Me.numTestOut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'lblTestOut
        '
        resources.ApplyResources(Me.lblTestOut, "lblTestOut")
        Me.lblTestOut.ForeColor = System.Drawing.Color.White
        Me.lblTestOut.Name = "lblTestOut"
        '
        'gbTestConf1
        '
        Me.gbTestConf1.Controls.Add(Me.tbMisuraScalata1)
        Me.gbTestConf1.Controls.Add(Me.Label3)
        Me.gbTestConf1.Controls.Add(Me.tbTipoIng1)
        Me.gbTestConf1.Controls.Add(Me.Label166)
        Me.gbTestConf1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gbTestConf1, "gbTestConf1")
        Me.gbTestConf1.Name = "gbTestConf1"
        Me.gbTestConf1.TabStop = False
        '
        'tbMisuraScalata1
        '
        resources.ApplyResources(Me.tbMisuraScalata1, "tbMisuraScalata1")
        Me.tbMisuraScalata1.Name = "tbMisuraScalata1"
        Me.tbMisuraScalata1.ReadOnly = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'tbTipoIng1
        '
        resources.ApplyResources(Me.tbTipoIng1, "tbTipoIng1")
        Me.tbTipoIng1.Name = "tbTipoIng1"
        Me.tbTipoIng1.ReadOnly = True
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Name = "Label166"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        '
        'pBarReading
        '
        Me.pBarReading.ForeColor = System.Drawing.SystemColors.HotTrack
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 50
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.cmbModbusCom)
        Me.TabPage1.Controls.Add(Me.Label109)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        '
        'cmbModbusCom
        '
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage7.Controls.Add(Me.Label84)
        Me.TabPage7.Controls.Add(Me.btnOfflineZ109REGBP)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.btnOfflineZ109REG1)
        Me.TabPage7.Controls.Add(Me.Label83)
        Me.TabPage7.Controls.Add(Me.Label82)
        Me.TabPage7.Controls.Add(Me.btnOfflineZ109TC2)
        Me.TabPage7.Controls.Add(Me.Label80)
        Me.TabPage7.Controls.Add(Me.btnOfflineZ109PT2)
        Me.TabPage7.Controls.Add(Me.Label78)
        Me.TabPage7.Controls.Add(Me.btnOfflineZ109UI2)
        Me.TabPage7.Controls.Add(Me.Label75)
        Me.TabPage7.Controls.Add(Me.btnOfflineZ109REG2)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Name = "Label84"
        '
        'btnOfflineZ109REGBP
        '
        Me.btnOfflineZ109REGBP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOfflineZ109REGBP.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOfflineZ109REGBP, "btnOfflineZ109REGBP")
        Me.btnOfflineZ109REGBP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOfflineZ109REGBP.Name = "btnOfflineZ109REGBP"
        Me.btnOfflineZ109REGBP.UseVisualStyleBackColor = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'btnOfflineZ109REG1
        '
        Me.btnOfflineZ109REG1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOfflineZ109REG1.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOfflineZ109REG1, "btnOfflineZ109REG1")
        Me.btnOfflineZ109REG1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOfflineZ109REG1.Name = "btnOfflineZ109REG1"
        Me.btnOfflineZ109REG1.UseVisualStyleBackColor = False
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Name = "Label83"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Name = "Label82"
        '
        'btnOfflineZ109TC2
        '
        Me.btnOfflineZ109TC2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOfflineZ109TC2.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOfflineZ109TC2, "btnOfflineZ109TC2")
        Me.btnOfflineZ109TC2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOfflineZ109TC2.Name = "btnOfflineZ109TC2"
        Me.btnOfflineZ109TC2.UseVisualStyleBackColor = False
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Name = "Label80"
        '
        'btnOfflineZ109PT2
        '
        Me.btnOfflineZ109PT2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOfflineZ109PT2.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOfflineZ109PT2, "btnOfflineZ109PT2")
        Me.btnOfflineZ109PT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOfflineZ109PT2.Name = "btnOfflineZ109PT2"
        Me.btnOfflineZ109PT2.UseVisualStyleBackColor = False
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Name = "Label78"
        '
        'btnOfflineZ109UI2
        '
        Me.btnOfflineZ109UI2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOfflineZ109UI2.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOfflineZ109UI2, "btnOfflineZ109UI2")
        Me.btnOfflineZ109UI2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOfflineZ109UI2.Name = "btnOfflineZ109UI2"
        Me.btnOfflineZ109UI2.UseVisualStyleBackColor = False
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Name = "Label75"
        '
        'btnOfflineZ109REG2
        '
        Me.btnOfflineZ109REG2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOfflineZ109REG2.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOfflineZ109REG2, "btnOfflineZ109REG2")
        Me.btnOfflineZ109REG2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOfflineZ109REG2.Name = "btnOfflineZ109REG2"
        Me.btnOfflineZ109REG2.UseVisualStyleBackColor = False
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
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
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
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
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
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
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
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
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
        Me.Label23.Name = "Label23"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label24)
        Me.TabPage14.Controls.Add(Me.ComboBox16)
        Me.TabPage14.Controls.Add(Me.Label25)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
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
        Me.Label25.Name = "Label25"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox17)
        Me.TabPage15.Controls.Add(Me.GroupBox18)
        Me.TabPage15.Controls.Add(Me.Label28)
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Name = "TabPage15"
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
        Me.GroupBox18.Controls.Add(Me.PictureBox6)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'RichTextBox39
        '
        Me.RichTextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox39, "RichTextBox39")
        Me.RichTextBox39.Name = "RichTextBox39"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'NumericUpDown9
        '
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'TabPage16
        '
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label29)
        Me.TabPage16.Controls.Add(Me.GroupBox19)
        Me.TabPage16.Controls.Add(Me.Label30)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox8)
        Me.GroupBox19.Controls.Add(Me.PictureBox7)
        Me.GroupBox19.Controls.Add(Me.RichTextBox40)
        Me.GroupBox19.Controls.Add(Me.RichTextBox41)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown10)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.ForeColor = System.Drawing.Color.Red
        Me.TextBox8.Name = "TextBox8"
        '
        'PictureBox7
        '
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'RichTextBox40
        '
        Me.RichTextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox40, "RichTextBox40")
        Me.RichTextBox40.Name = "RichTextBox40"
        '
        'RichTextBox41
        '
        Me.RichTextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox41, "RichTextBox41")
        Me.RichTextBox41.Name = "RichTextBox41"
        '
        'NumericUpDown10
        '
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.RichTextBox42)
        Me.TabPage17.Controls.Add(Me.RichTextBox43)
        Me.TabPage17.Controls.Add(Me.RichTextBox44)
        Me.TabPage17.Controls.Add(Me.TrackBar1)
        Me.TabPage17.Controls.Add(Me.RichTextBox45)
        Me.TabPage17.Controls.Add(Me.ComboBox17)
        Me.TabPage17.Controls.Add(Me.Label31)
        resources.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'RichTextBox42
        '
        Me.RichTextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox42, "RichTextBox42")
        Me.RichTextBox42.Name = "RichTextBox42"
        '
        'RichTextBox43
        '
        Me.RichTextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox43, "RichTextBox43")
        Me.RichTextBox43.Name = "RichTextBox43"
        '
        'RichTextBox44
        '
        Me.RichTextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox44, "RichTextBox44")
        Me.RichTextBox44.Name = "RichTextBox44"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Value = 10
        '
        'RichTextBox45
        '
        Me.RichTextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox45, "RichTextBox45")
        Me.RichTextBox45.Name = "RichTextBox45"
        '
        'ComboBox17
        '
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1")})
        Me.ComboBox17.Name = "ComboBox17"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.GroupBox20)
        Me.TabPage18.Controls.Add(Me.GroupBox21)
        Me.TabPage18.Controls.Add(Me.RichTextBox49)
        resources.ApplyResources(Me.TabPage18, "TabPage18")
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.RichTextBox46)
        Me.GroupBox20.Controls.Add(Me.ComboBox18)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'RichTextBox46
        '
        Me.RichTextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox46, "RichTextBox46")
        Me.RichTextBox46.Name = "RichTextBox46"
        '
        'ComboBox18
        '
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1")})
        Me.ComboBox18.Name = "ComboBox18"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.ComboBox19)
        Me.GroupBox21.Controls.Add(Me.RichTextBox47)
        Me.GroupBox21.Controls.Add(Me.TextBox9)
        Me.GroupBox21.Controls.Add(Me.PictureBox8)
        Me.GroupBox21.Controls.Add(Me.RichTextBox48)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'ComboBox19
        '
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1")})
        Me.ComboBox19.Name = "ComboBox19"
        '
        'RichTextBox47
        '
        Me.RichTextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox47, "RichTextBox47")
        Me.RichTextBox47.Name = "RichTextBox47"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.ForeColor = System.Drawing.Color.Red
        Me.TextBox9.Name = "TextBox9"
        '
        'PictureBox8
        '
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'RichTextBox48
        '
        Me.RichTextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox48, "RichTextBox48")
        Me.RichTextBox48.Name = "RichTextBox48"
        '
        'RichTextBox49
        '
        Me.RichTextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox49, "RichTextBox49")
        Me.RichTextBox49.Name = "RichTextBox49"
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.GroupBox22)
        Me.TabPage19.Controls.Add(Me.RichTextBox51)
        resources.ApplyResources(Me.TabPage19, "TabPage19")
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.ComboBox20)
        Me.GroupBox22.Controls.Add(Me.RichTextBox50)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        '
        'ComboBox20
        '
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1")})
        Me.ComboBox20.Name = "ComboBox20"
        '
        'RichTextBox50
        '
        Me.RichTextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox50, "RichTextBox50")
        Me.RichTextBox50.Name = "RichTextBox50"
        '
        'RichTextBox51
        '
        Me.RichTextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox51, "RichTextBox51")
        Me.RichTextBox51.Name = "RichTextBox51"
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.GroupBox23)
        Me.TabPage20.Controls.Add(Me.RichTextBox54)
        Me.TabPage20.Controls.Add(Me.GroupBox24)
        resources.ApplyResources(Me.TabPage20, "TabPage20")
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RichTextBox52)
        Me.GroupBox23.Controls.Add(Me.ComboBox21)
        Me.GroupBox23.Controls.Add(Me.RichTextBox53)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        '
        'RichTextBox52
        '
        Me.RichTextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox52, "RichTextBox52")
        Me.RichTextBox52.Name = "RichTextBox52"
        '
        'ComboBox21
        '
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1")})
        Me.ComboBox21.Name = "ComboBox21"
        '
        'RichTextBox53
        '
        Me.RichTextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox53, "RichTextBox53")
        Me.RichTextBox53.Name = "RichTextBox53"
        '
        'RichTextBox54
        '
        Me.RichTextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox54, "RichTextBox54")
        Me.RichTextBox54.Name = "RichTextBox54"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RichTextBox55)
        Me.GroupBox24.Controls.Add(Me.RichTextBox56)
        Me.GroupBox24.Controls.Add(Me.RichTextBox57)
        Me.GroupBox24.Controls.Add(Me.TextBox10)
        Me.GroupBox24.Controls.Add(Me.TrackBar2)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        '
        'RichTextBox55
        '
        Me.RichTextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox55, "RichTextBox55")
        Me.RichTextBox55.Name = "RichTextBox55"
        '
        'RichTextBox56
        '
        Me.RichTextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox56, "RichTextBox56")
        Me.RichTextBox56.Name = "RichTextBox56"
        '
        'RichTextBox57
        '
        Me.RichTextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox57, "RichTextBox57")
        Me.RichTextBox57.Name = "RichTextBox57"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.ForeColor = System.Drawing.Color.Red
        Me.TextBox10.Name = "TextBox10"
        '
        'TrackBar2
        '
        Me.TrackBar2.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TrackBar2, "TrackBar2")
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Value = 10
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.GroupBox25)
        Me.TabPage21.Controls.Add(Me.GroupBox26)
        Me.TabPage21.Controls.Add(Me.RichTextBox60)
        resources.ApplyResources(Me.TabPage21, "TabPage21")
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.ComboBox22)
        Me.GroupBox25.Controls.Add(Me.RichTextBox58)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        '
        'ComboBox22
        '
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {resources.GetString("ComboBox22.Items"), resources.GetString("ComboBox22.Items1")})
        Me.ComboBox22.Name = "ComboBox22"
        '
        'RichTextBox58
        '
        Me.RichTextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox58, "RichTextBox58")
        Me.RichTextBox58.Name = "RichTextBox58"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.ComboBox23)
        Me.GroupBox26.Controls.Add(Me.RichTextBox59)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        '
        'ComboBox23
        '
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {resources.GetString("ComboBox23.Items"), resources.GetString("ComboBox23.Items1"), resources.GetString("ComboBox23.Items2")})
        Me.ComboBox23.Name = "ComboBox23"
        '
        'RichTextBox59
        '
        Me.RichTextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox59, "RichTextBox59")
        Me.RichTextBox59.Name = "RichTextBox59"
        '
        'RichTextBox60
        '
        Me.RichTextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox60, "RichTextBox60")
        Me.RichTextBox60.Name = "RichTextBox60"
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.RichTextBox61)
        Me.TabPage22.Controls.Add(Me.Label32)
        Me.TabPage22.Controls.Add(Me.TextBox11)
        Me.TabPage22.Controls.Add(Me.GroupBox27)
        Me.TabPage22.Controls.Add(Me.GroupBox28)
        Me.TabPage22.Controls.Add(Me.RichTextBox68)
        resources.ApplyResources(Me.TabPage22, "TabPage22")
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'RichTextBox61
        '
        Me.RichTextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox61, "RichTextBox61")
        Me.RichTextBox61.Name = "RichTextBox61"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.ComboBox24)
        Me.GroupBox27.Controls.Add(Me.RichTextBox62)
        Me.GroupBox27.Controls.Add(Me.RichTextBox63)
        Me.GroupBox27.Controls.Add(Me.TextBox12)
        Me.GroupBox27.Controls.Add(Me.RichTextBox64)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown11)
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        '
        'ComboBox24
        '
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {resources.GetString("ComboBox24.Items"), resources.GetString("ComboBox24.Items1"), resources.GetString("ComboBox24.Items2"), resources.GetString("ComboBox24.Items3"), resources.GetString("ComboBox24.Items4"), resources.GetString("ComboBox24.Items5"), resources.GetString("ComboBox24.Items6"), resources.GetString("ComboBox24.Items7")})
        Me.ComboBox24.Name = "ComboBox24"
        '
        'RichTextBox62
        '
        Me.RichTextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox62, "RichTextBox62")
        Me.RichTextBox62.Name = "RichTextBox62"
        '
        'RichTextBox63
        '
        Me.RichTextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox63, "RichTextBox63")
        Me.RichTextBox63.Name = "RichTextBox63"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.ForeColor = System.Drawing.Color.Red
        Me.TextBox12.Name = "TextBox12"
        '
        'RichTextBox64
        '
        Me.RichTextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox64, "RichTextBox64")
        Me.RichTextBox64.Name = "RichTextBox64"
        '
        'NumericUpDown11
        '
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.ComboBox25)
        Me.GroupBox28.Controls.Add(Me.RichTextBox65)
        Me.GroupBox28.Controls.Add(Me.RichTextBox66)
        Me.GroupBox28.Controls.Add(Me.TextBox13)
        Me.GroupBox28.Controls.Add(Me.RichTextBox67)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown12)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        '
        'ComboBox25
        '
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1"), resources.GetString("ComboBox25.Items2"), resources.GetString("ComboBox25.Items3"), resources.GetString("ComboBox25.Items4"), resources.GetString("ComboBox25.Items5"), resources.GetString("ComboBox25.Items6"), resources.GetString("ComboBox25.Items7"), resources.GetString("ComboBox25.Items8")})
        Me.ComboBox25.Name = "ComboBox25"
        '
        'RichTextBox65
        '
        Me.RichTextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox65, "RichTextBox65")
        Me.RichTextBox65.Name = "RichTextBox65"
        '
        'RichTextBox66
        '
        Me.RichTextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox66, "RichTextBox66")
        Me.RichTextBox66.Name = "RichTextBox66"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.ForeColor = System.Drawing.Color.Red
        Me.TextBox13.Name = "TextBox13"
        '
        'RichTextBox67
        '
        Me.RichTextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox67, "RichTextBox67")
        Me.RichTextBox67.Name = "RichTextBox67"
        '
        'NumericUpDown12
        '
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        '
        'RichTextBox68
        '
        Me.RichTextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox68, "RichTextBox68")
        Me.RichTextBox68.Name = "RichTextBox68"
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.GroupBox29)
        Me.TabPage23.Controls.Add(Me.GroupBox30)
        Me.TabPage23.Controls.Add(Me.GroupBox31)
        Me.TabPage23.Controls.Add(Me.GroupBox32)
        Me.TabPage23.Controls.Add(Me.GroupBox33)
        Me.TabPage23.Controls.Add(Me.RichTextBox74)
        resources.ApplyResources(Me.TabPage23, "TabPage23")
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.ComboBox26)
        Me.GroupBox29.Controls.Add(Me.RichTextBox69)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        '
        'ComboBox26
        '
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {resources.GetString("ComboBox26.Items"), resources.GetString("ComboBox26.Items1")})
        Me.ComboBox26.Name = "ComboBox26"
        '
        'RichTextBox69
        '
        Me.RichTextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox69, "RichTextBox69")
        Me.RichTextBox69.Name = "RichTextBox69"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox30.Controls.Add(Me.RichTextBox70)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        '
        'RichTextBox70
        '
        Me.RichTextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox70, "RichTextBox70")
        Me.RichTextBox70.Name = "RichTextBox70"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox31.Controls.Add(Me.RichTextBox71)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown14.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        '
        'RichTextBox71
        '
        Me.RichTextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox71, "RichTextBox71")
        Me.RichTextBox71.Name = "RichTextBox71"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.ComboBox27)
        Me.GroupBox32.Controls.Add(Me.RichTextBox72)
        resources.ApplyResources(Me.GroupBox32, "GroupBox32")
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.TabStop = False
        '
        'ComboBox27
        '
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {resources.GetString("ComboBox27.Items"), resources.GetString("ComboBox27.Items1"), resources.GetString("ComboBox27.Items2"), resources.GetString("ComboBox27.Items3")})
        Me.ComboBox27.Name = "ComboBox27"
        '
        'RichTextBox72
        '
        Me.RichTextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox72, "RichTextBox72")
        Me.RichTextBox72.Name = "RichTextBox72"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.ComboBox28)
        Me.GroupBox33.Controls.Add(Me.RichTextBox73)
        resources.ApplyResources(Me.GroupBox33, "GroupBox33")
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.TabStop = False
        '
        'ComboBox28
        '
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {resources.GetString("ComboBox28.Items"), resources.GetString("ComboBox28.Items1")})
        Me.ComboBox28.Name = "ComboBox28"
        '
        'RichTextBox73
        '
        Me.RichTextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox73, "RichTextBox73")
        Me.RichTextBox73.Name = "RichTextBox73"
        '
        'RichTextBox74
        '
        Me.RichTextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox74, "RichTextBox74")
        Me.RichTextBox74.Name = "RichTextBox74"
        '
        'Procedura_guidata
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ButtonHome)
        Me.Controls.Add(Me.btnAvanti)
        Me.Controls.Add(Me.btnIndietro)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.RichTextBox25)
        Me.Controls.Add(Me.txtStato)
        Me.Controls.Add(Me.Tab)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Procedura_guidata"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab.ResumeLayout(False)
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage35.PerformLayout()
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage30.PerformLayout()
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage31.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBoxIngresso1.ResumeLayout(False)
        Me.GroupBoxIngresso1.PerformLayout()
        CType(Me.numNTCB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNTCR25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFineScalaIngresso1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInizioScalaIngresso1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBoxIngresso2.ResumeLayout(False)
        Me.GroupBoxIngresso2.PerformLayout()
        CType(Me.numOutFault, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOutSup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOutInf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOutFineScala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOutInizioScala, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBoxIngresso3.ResumeLayout(False)
        Me.GroupBoxIngresso3.PerformLayout()
        CType(Me.numAllarmeTempoRientro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAllarmeTempoScatto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAllarmeIsteresi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAllarme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.gbSW3.ResumeLayout(False)
        Me.gbSW3.PerformLayout()
        CType(Me.picSW3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW3_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSW2.ResumeLayout(False)
        Me.gbSW2.PerformLayout()
        CType(Me.picSW2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW2_8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSW1.ResumeLayout(False)
        Me.gbSW1.PerformLayout()
        CType(Me.picSW1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSW1_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage29.PerformLayout()
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        Me.DratefenGroupBox3.ResumeLayout(False)
        Me.DratefenGroupBox3.PerformLayout()
        Me.DratefenGroupBox5.ResumeLayout(False)
        Me.DratefenGroupBox5.PerformLayout()
        CType(Me.dipTest_SW1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW1_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DratefenGroupBox4.ResumeLayout(False)
        Me.DratefenGroupBox4.PerformLayout()
        CType(Me.dipTest_SW2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dipTest_SW2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLedErroreBurnout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLedErroreInterno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLedErroreOverflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLedErroreAllarme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLedErroreUnderflow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTestConf4.ResumeLayout(False)
        Me.gbTestConf4.PerformLayout()
        CType(Me.numTestOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTestConf1.ResumeLayout(False)
        Me.gbTestConf1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
