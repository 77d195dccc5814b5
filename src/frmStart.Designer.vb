Partial Class frmStart
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnInfo = New System.Windows.Forms.ToolStripButton()
        Me.btnAscii = New System.Windows.Forms.ToolStripButton()
        Me.btnLog = New System.Windows.Forms.ToolStripButton()
        Me.btnStartUp = New System.Windows.Forms.ToolStripButton()
        Me.btnPDF = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnEnde = New System.Windows.Forms.ToolStripButton()
        Me.pnlComm = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1_Stop = New System.Windows.Forms.Label()
        Me.Label1_Parity = New System.Windows.Forms.Label()
        Me.Label_Data = New System.Windows.Forms.Label()
        Me.Label_Handshake = New System.Windows.Forms.Label()
        Me.cboStopBits = New System.Windows.Forms.ComboBox()
        Me.cboParity = New System.Windows.Forms.ComboBox()
        Me.cboDataBits = New System.Windows.Forms.ComboBox()
        Me.btnNewPort = New System.Windows.Forms.Button()
        Me.cboHandshake = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.picOpen = New System.Windows.Forms.PictureBox()
        Me.btnComClose = New System.Windows.Forms.Button()
        Me.btnComOpen = New System.Windows.Forms.Button()
        Me.cboBaudRate = New System.Windows.Forms.ComboBox()
        Me.Label_Baud = New System.Windows.Forms.Label()
        Me.cboComPort = New System.Windows.Forms.ComboBox()
        Me.Label_port = New System.Windows.Forms.Label()
        Me.Comm1 = New System.IO.Ports.SerialPort(Me.components)
        Me.pnlTerm = New System.Windows.Forms.Panel()
        Me.cmdClearTerm = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTermRec = New System.Windows.Forms.TextBox()
        Me.txtTermSend = New System.Windows.Forms.TextBox()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.tabStart = New System.Windows.Forms.TabPage()
        Me.indBMS1 = New System.Windows.Forms.Label()
        Me.lblVersion_Startup = New System.Windows.Forms.Label()
        Me.lblC_Startup = New System.Windows.Forms.Label()
        Me.txtStartup = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tabDirect = New System.Windows.Forms.TabPage()
        Me.pnlDirectRelais = New System.Windows.Forms.Panel()
        Me.btnServiceReadInputs = New System.Windows.Forms.Button()
        Me.lblRel6 = New System.Windows.Forms.Label()
        Me.lblRel5 = New System.Windows.Forms.Label()
        Me.chkRelais6 = New System.Windows.Forms.CheckBox()
        Me.chkRelais5 = New System.Windows.Forms.CheckBox()
        Me.btnSetOutMask = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.chkRelais4 = New System.Windows.Forms.CheckBox()
        Me.lblRel4 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.chkRelais3 = New System.Windows.Forms.CheckBox()
        Me.chkRelais2 = New System.Windows.Forms.CheckBox()
        Me.chkRelais1 = New System.Windows.Forms.CheckBox()
        Me.btnServiceOn = New System.Windows.Forms.Button()
        Me.lblRel3 = New System.Windows.Forms.Label()
        Me.lblRel2 = New System.Windows.Forms.Label()
        Me.lblRel1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dgvDataDezimal = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblReceive_Direct = New System.Windows.Forms.Label()
        Me.txtRecDataCRC1 = New System.Windows.Forms.TextBox()
        Me.txtRecDataCRC3 = New System.Windows.Forms.TextBox()
        Me.txtRecDataCRC0 = New System.Windows.Forms.TextBox()
        Me.txtRecDataCRC2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.dgvDataRec = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblDataRec2 = New System.Windows.Forms.Label()
        Me.lblDataRec1 = New System.Windows.Forms.Label()
        Me.lblDataRec0 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlDirectSende = New System.Windows.Forms.Panel()
        Me.lblBytes = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblTimerDataRec = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.udZyklus = New System.Windows.Forms.NumericUpDown()
        Me.btnTimerOff = New System.Windows.Forms.Button()
        Me.btnTimerOn = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmdWriteRTU = New System.Windows.Forms.Button()
        Me.dgvDataSend = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtCRC = New System.Windows.Forms.TextBox()
        Me.lblDaten = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ntxtAnzahl = New System.Windows.Forms.NumericUpDown()
        Me.ntxtStart = New System.Windows.Forms.NumericUpDown()
        Me.cboFunc = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ntxtAdr = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tabMon = New System.Windows.Forms.TabPage()
        Me.pnlMonitor = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.picUnit4 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.picUnit3 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.picUnit2 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.picUnit1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnErrorTest = New System.Windows.Forms.Button()
        Me.gbError = New System.Windows.Forms.GroupBox()
        Me.lblE8 = New System.Windows.Forms.Label()
        Me.lblE7 = New System.Windows.Forms.Label()
        Me.lblE6 = New System.Windows.Forms.Label()
        Me.lblE5 = New System.Windows.Forms.Label()
        Me.lblE4 = New System.Windows.Forms.Label()
        Me.lblE3 = New System.Windows.Forms.Label()
        Me.lblE2 = New System.Windows.Forms.Label()
        Me.lblE1 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.udSollValve = New System.Windows.Forms.NumericUpDown()
        Me.lblValvePos = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.btnWriteNominal = New System.Windows.Forms.Button()
        Me.gbDeviceStatus = New System.Windows.Forms.GroupBox()
        Me.lblDS8 = New System.Windows.Forms.Label()
        Me.lblDS7 = New System.Windows.Forms.Label()
        Me.lblDS6 = New System.Windows.Forms.Label()
        Me.lblDS5 = New System.Windows.Forms.Label()
        Me.lblDS4 = New System.Windows.Forms.Label()
        Me.lblDS3 = New System.Windows.Forms.Label()
        Me.lblDS2 = New System.Windows.Forms.Label()
        Me.lblDS1 = New System.Windows.Forms.Label()
        Me.gbInputs = New System.Windows.Forms.GroupBox()
        Me.pnlIn5 = New System.Windows.Forms.Panel()
        Me.pnlIn6 = New System.Windows.Forms.Panel()
        Me.pnlIn1 = New System.Windows.Forms.Panel()
        Me.pnlIn2 = New System.Windows.Forms.Panel()
        Me.pnlIn3 = New System.Windows.Forms.Panel()
        Me.pnlIn4 = New System.Windows.Forms.Panel()
        Me.MaskIn = New System.Windows.Forms.TextBox()
        Me.btnTestInput = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.gbOutputs = New System.Windows.Forms.GroupBox()
        Me.pnlOut5 = New System.Windows.Forms.Panel()
        Me.pnlOut6 = New System.Windows.Forms.Panel()
        Me.pnlOut1 = New System.Windows.Forms.Panel()
        Me.pnlOut2 = New System.Windows.Forms.Panel()
        Me.pnlOut3 = New System.Windows.Forms.Panel()
        Me.pnlOut4 = New System.Windows.Forms.Panel()
        Me.MaskOut = New System.Windows.Forms.TextBox()
        Me.btnTestOutput = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblFehlercode = New System.Windows.Forms.Label()
        Me.lblVentilIst = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.pnlLuft4 = New System.Windows.Forms.Panel()
        Me.udSoll4 = New System.Windows.Forms.NumericUpDown()
        Me.lblLuft4Ist = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.picLuefter4 = New System.Windows.Forms.PictureBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.pnlLuft3 = New System.Windows.Forms.Panel()
        Me.udSoll3 = New System.Windows.Forms.NumericUpDown()
        Me.lblLuft3Ist = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.picLuefter3 = New System.Windows.Forms.PictureBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.pnlLuft2 = New System.Windows.Forms.Panel()
        Me.udSoll2 = New System.Windows.Forms.NumericUpDown()
        Me.lblLuft2Ist = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.picLuefter2 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.pnlLuft1 = New System.Windows.Forms.Panel()
        Me.udSoll1 = New System.Windows.Forms.NumericUpDown()
        Me.lblLuft1Ist = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.picLuefter1 = New System.Windows.Forms.PictureBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lblTemp2 = New System.Windows.Forms.Label()
        Me.lblTemp1 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.progZyklus = New System.Windows.Forms.ProgressBar()
        Me.txtZykluszeit = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnZLesen = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.btn1Lesen = New System.Windows.Forms.Button()
        Me.tabConfig = New System.Windows.Forms.TabPage()
        Me.dgvParameter = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnParamdateiSpeichern = New System.Windows.Forms.Button()
        Me.btnParamdateiLesen = New System.Windows.Forms.Button()
        Me.btnParamWrite = New System.Windows.Forms.Button()
        Me.btnParamRead = New System.Windows.Forms.Button()
        Me.btnWerkseinstellung = New System.Windows.Forms.Button()
        Me.pnlConfig1 = New System.Windows.Forms.Panel()
        Me.gbUnixTime = New System.Windows.Forms.GroupBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.lblUnixDateTime = New System.Windows.Forms.Label()
        Me.btnTimeRead = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblTimeLow = New System.Windows.Forms.Label()
        Me.lblTimeHigh = New System.Windows.Forms.Label()
        Me.btnTimeSet = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblAnzahlSek = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblHexSec = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblPcTime = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.timMonitor = New System.Windows.Forms.Timer(Me.components)
        Me.ofdParamFile = New System.Windows.Forms.OpenFileDialog()
        Me.sfdParamFile = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.sblMeldung = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sbrStatus = New System.Windows.Forms.StatusStrip()
        Me.sblConn = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sblDauer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sblZeit = New System.Windows.Forms.ToolStripStatusLabel()
        Me.timLogbuch = New System.Windows.Forms.Timer(Me.components)
        Me.timZyklus = New System.Windows.Forms.Timer(Me.components)
        Me.lblE9 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlComm.SuspendLayout()
        CType(Me.picOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTerm.SuspendLayout()
        Me.Tab.SuspendLayout()
        Me.tabStart.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDirect.SuspendLayout()
        Me.pnlDirectRelais.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgvDataDezimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDataRec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDirectSende.SuspendLayout()
        CType(Me.udZyklus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDataSend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.ntxtAnzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ntxtStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ntxtAdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMon.SuspendLayout()
        Me.pnlMonitor.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.picUnit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.picUnit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.picUnit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.picUnit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.gbError.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.udSollValve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDeviceStatus.SuspendLayout()
        Me.gbInputs.SuspendLayout()
        Me.gbOutputs.SuspendLayout()
        Me.pnlLuft4.SuspendLayout()
        CType(Me.udSoll4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLuefter4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLuft3.SuspendLayout()
        CType(Me.udSoll3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLuefter3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLuft2.SuspendLayout()
        CType(Me.udSoll2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLuefter2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLuft1.SuspendLayout()
        CType(Me.udSoll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLuefter1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabConfig.SuspendLayout()
        CType(Me.dgvParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlConfig1.SuspendLayout()
        Me.gbUnixTime.SuspendLayout()
        Me.sbrStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnInfo, Me.btnAscii, Me.btnLog, Me.btnStartUp, Me.btnPDF, Me.ToolStripSeparator1, Me.btnEnde})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1105, 71)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnInfo
        '
        Me.btnInfo.AutoSize = False
        Me.btnInfo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnInfo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfo.Image = CType(resources.GetObject("btnInfo.Image"), System.Drawing.Image)
        Me.btnInfo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnInfo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(100, 60)
        Me.btnInfo.Text = "Info"
        Me.btnInfo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnAscii
        '
        Me.btnAscii.AutoSize = False
        Me.btnAscii.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAscii.Image = CType(resources.GetObject("btnAscii.Image"), System.Drawing.Image)
        Me.btnAscii.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAscii.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAscii.Name = "btnAscii"
        Me.btnAscii.Size = New System.Drawing.Size(100, 60)
        Me.btnAscii.Text = "ASCII"
        Me.btnAscii.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnLog
        '
        Me.btnLog.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLog.Image = CType(resources.GetObject("btnLog.Image"), System.Drawing.Image)
        Me.btnLog.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnLog.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLog.Name = "btnLog"
        Me.btnLog.Size = New System.Drawing.Size(52, 68)
        Me.btnLog.Text = "Logbuch"
        Me.btnLog.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnStartUp
        '
        Me.btnStartUp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnStartUp.Image = CType(resources.GetObject("btnStartUp.Image"), System.Drawing.Image)
        Me.btnStartUp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnStartUp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStartUp.Name = "btnStartUp"
        Me.btnStartUp.Size = New System.Drawing.Size(68, 68)
        Me.btnStartUp.Text = "Lies Version"
        Me.btnStartUp.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.btnStartUp.ToolTipText = "Les nochmal Version"
        '
        'btnPDF
        '
        Me.btnPDF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPDF.Image = CType(resources.GetObject("btnPDF.Image"), System.Drawing.Image)
        Me.btnPDF.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(52, 68)
        Me.btnPDF.Text = "PDF"
        Me.btnPDF.ToolTipText = "Short Manual"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AutoSize = False
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(320, 60)
        '
        'btnEnde
        '
        Me.btnEnde.AutoSize = False
        Me.btnEnde.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEnde.Image = CType(resources.GetObject("btnEnde.Image"), System.Drawing.Image)
        Me.btnEnde.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEnde.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Size = New System.Drawing.Size(100, 60)
        Me.btnEnde.Text = "Ende"
        Me.btnEnde.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlComm
        '
        Me.pnlComm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.pnlComm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlComm.Controls.Add(Me.Label19)
        Me.pnlComm.Controls.Add(Me.Label1_Stop)
        Me.pnlComm.Controls.Add(Me.Label1_Parity)
        Me.pnlComm.Controls.Add(Me.Label_Data)
        Me.pnlComm.Controls.Add(Me.Label_Handshake)
        Me.pnlComm.Controls.Add(Me.cboStopBits)
        Me.pnlComm.Controls.Add(Me.cboParity)
        Me.pnlComm.Controls.Add(Me.cboDataBits)
        Me.pnlComm.Controls.Add(Me.btnNewPort)
        Me.pnlComm.Controls.Add(Me.cboHandshake)
        Me.pnlComm.Controls.Add(Me.Label7)
        Me.pnlComm.Controls.Add(Me.picOpen)
        Me.pnlComm.Controls.Add(Me.btnComClose)
        Me.pnlComm.Controls.Add(Me.btnComOpen)
        Me.pnlComm.Controls.Add(Me.cboBaudRate)
        Me.pnlComm.Controls.Add(Me.Label_Baud)
        Me.pnlComm.Controls.Add(Me.cboComPort)
        Me.pnlComm.Controls.Add(Me.Label_port)
        Me.pnlComm.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlComm.Location = New System.Drawing.Point(0, 676)
        Me.pnlComm.Name = "pnlComm"
        Me.pnlComm.Size = New System.Drawing.Size(1105, 50)
        Me.pnlComm.TabIndex = 17
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Teal
        Me.Label19.Location = New System.Drawing.Point(654, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(166, 18)
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "Modbus-Schnittstelle"
        '
        'Label1_Stop
        '
        Me.Label1_Stop.AutoSize = True
        Me.Label1_Stop.Location = New System.Drawing.Point(279, 6)
        Me.Label1_Stop.Name = "Label1_Stop"
        Me.Label1_Stop.Size = New System.Drawing.Size(49, 13)
        Me.Label1_Stop.TabIndex = 67
        Me.Label1_Stop.Text = "Stop-Bits"
        '
        'Label1_Parity
        '
        Me.Label1_Parity.AutoSize = True
        Me.Label1_Parity.Location = New System.Drawing.Point(211, 6)
        Me.Label1_Parity.Name = "Label1_Parity"
        Me.Label1_Parity.Size = New System.Drawing.Size(33, 13)
        Me.Label1_Parity.TabIndex = 66
        Me.Label1_Parity.Text = "Parity"
        '
        'Label_Data
        '
        Me.Label_Data.AutoSize = True
        Me.Label_Data.Location = New System.Drawing.Point(155, 5)
        Me.Label_Data.Name = "Label_Data"
        Me.Label_Data.Size = New System.Drawing.Size(50, 13)
        Me.Label_Data.TabIndex = 65
        Me.Label_Data.Text = "Data-Bits"
        '
        'Label_Handshake
        '
        Me.Label_Handshake.AutoSize = True
        Me.Label_Handshake.Location = New System.Drawing.Point(333, 5)
        Me.Label_Handshake.Name = "Label_Handshake"
        Me.Label_Handshake.Size = New System.Drawing.Size(62, 13)
        Me.Label_Handshake.TabIndex = 64
        Me.Label_Handshake.Text = "Handshake"
        '
        'cboStopBits
        '
        Me.cboStopBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStopBits.ForeColor = System.Drawing.Color.Navy
        Me.cboStopBits.FormattingEnabled = True
        Me.cboStopBits.Items.AddRange(New Object() {"0", "1"})
        Me.cboStopBits.Location = New System.Drawing.Point(282, 21)
        Me.cboStopBits.Name = "cboStopBits"
        Me.cboStopBits.Size = New System.Drawing.Size(46, 23)
        Me.cboStopBits.TabIndex = 5
        Me.cboStopBits.TabStop = False
        '
        'cboParity
        '
        Me.cboParity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboParity.ForeColor = System.Drawing.Color.Navy
        Me.cboParity.FormattingEnabled = True
        Me.cboParity.Items.AddRange(New Object() {"None", "Even", "Mark", "Odd", "Space"})
        Me.cboParity.Location = New System.Drawing.Point(208, 21)
        Me.cboParity.Name = "cboParity"
        Me.cboParity.Size = New System.Drawing.Size(66, 23)
        Me.cboParity.TabIndex = 4
        Me.cboParity.TabStop = False
        '
        'cboDataBits
        '
        Me.cboDataBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataBits.ForeColor = System.Drawing.Color.Navy
        Me.cboDataBits.FormattingEnabled = True
        Me.cboDataBits.Items.AddRange(New Object() {"7", "8"})
        Me.cboDataBits.Location = New System.Drawing.Point(158, 21)
        Me.cboDataBits.Name = "cboDataBits"
        Me.cboDataBits.Size = New System.Drawing.Size(44, 23)
        Me.cboDataBits.TabIndex = 3
        Me.cboDataBits.TabStop = False
        '
        'btnNewPort
        '
        Me.btnNewPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewPort.Location = New System.Drawing.Point(442, 5)
        Me.btnNewPort.Name = "btnNewPort"
        Me.btnNewPort.Size = New System.Drawing.Size(53, 38)
        Me.btnNewPort.TabIndex = 6
        Me.btnNewPort.TabStop = False
        Me.btnNewPort.Text = "New Port"
        Me.btnNewPort.UseVisualStyleBackColor = True
        '
        'cboHandshake
        '
        Me.cboHandshake.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHandshake.ForeColor = System.Drawing.Color.Navy
        Me.cboHandshake.FormattingEnabled = True
        Me.cboHandshake.Items.AddRange(New Object() {"None", "XOn/XOff", "RequToSend", "RTS+XOnOff"})
        Me.cboHandshake.Location = New System.Drawing.Point(336, 20)
        Me.cboHandshake.Name = "cboHandshake"
        Me.cboHandshake.Size = New System.Drawing.Size(95, 23)
        Me.cboHandshake.TabIndex = 2
        Me.cboHandshake.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Teal
        Me.Label7.Location = New System.Drawing.Point(654, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 15)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Default: 19200, 8, E,1"
        '
        'picOpen
        '
        Me.picOpen.BackColor = System.Drawing.SystemColors.Control
        Me.picOpen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picOpen.InitialImage = CType(resources.GetObject("picOpen.InitialImage"), System.Drawing.Image)
        Me.picOpen.Location = New System.Drawing.Point(607, 8)
        Me.picOpen.Name = "picOpen"
        Me.picOpen.Size = New System.Drawing.Size(17, 17)
        Me.picOpen.TabIndex = 22
        Me.picOpen.TabStop = False
        '
        'btnComClose
        '
        Me.btnComClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComClose.Location = New System.Drawing.Point(548, 5)
        Me.btnComClose.Name = "btnComClose"
        Me.btnComClose.Size = New System.Drawing.Size(53, 38)
        Me.btnComClose.TabIndex = 8
        Me.btnComClose.TabStop = False
        Me.btnComClose.Text = "Close Port"
        Me.btnComClose.UseVisualStyleBackColor = True
        '
        'btnComOpen
        '
        Me.btnComOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComOpen.Location = New System.Drawing.Point(495, 5)
        Me.btnComOpen.Name = "btnComOpen"
        Me.btnComOpen.Size = New System.Drawing.Size(53, 38)
        Me.btnComOpen.TabIndex = 7
        Me.btnComOpen.TabStop = False
        Me.btnComOpen.Text = "Open Port"
        Me.btnComOpen.UseVisualStyleBackColor = True
        '
        'cboBaudRate
        '
        Me.cboBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBaudRate.ForeColor = System.Drawing.Color.Navy
        Me.cboBaudRate.FormattingEnabled = True
        Me.cboBaudRate.Items.AddRange(New Object() {"2400", "4800", "9600", "19200", "38400", "115200"})
        Me.cboBaudRate.Location = New System.Drawing.Point(77, 21)
        Me.cboBaudRate.Name = "cboBaudRate"
        Me.cboBaudRate.Size = New System.Drawing.Size(74, 23)
        Me.cboBaudRate.TabIndex = 1
        Me.cboBaudRate.TabStop = False
        '
        'Label_Baud
        '
        Me.Label_Baud.AutoSize = True
        Me.Label_Baud.Location = New System.Drawing.Point(78, 5)
        Me.Label_Baud.Name = "Label_Baud"
        Me.Label_Baud.Size = New System.Drawing.Size(32, 13)
        Me.Label_Baud.TabIndex = 17
        Me.Label_Baud.Text = "Baud"
        '
        'cboComPort
        '
        Me.cboComPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboComPort.ForeColor = System.Drawing.Color.Navy
        Me.cboComPort.FormattingEnabled = True
        Me.cboComPort.Location = New System.Drawing.Point(7, 20)
        Me.cboComPort.Name = "cboComPort"
        Me.cboComPort.Size = New System.Drawing.Size(67, 23)
        Me.cboComPort.TabIndex = 0
        Me.cboComPort.TabStop = False
        '
        'Label_port
        '
        Me.Label_port.AutoSize = True
        Me.Label_port.Location = New System.Drawing.Point(7, 5)
        Me.Label_port.Name = "Label_port"
        Me.Label_port.Size = New System.Drawing.Size(32, 13)
        Me.Label_port.TabIndex = 15
        Me.Label_port.Text = "Port :"
        '
        'Comm1
        '
        Me.Comm1.BaudRate = 19200
        Me.Comm1.DtrEnable = True
        Me.Comm1.Parity = System.IO.Ports.Parity.Even
        Me.Comm1.ReadBufferSize = 1024
        Me.Comm1.ReadTimeout = 1000
        Me.Comm1.RtsEnable = True
        Me.Comm1.WriteBufferSize = 1024
        Me.Comm1.WriteTimeout = 1000
        '
        'pnlTerm
        '
        Me.pnlTerm.Controls.Add(Me.cmdClearTerm)
        Me.pnlTerm.Controls.Add(Me.Label2)
        Me.pnlTerm.Controls.Add(Me.Label1)
        Me.pnlTerm.Controls.Add(Me.txtTermRec)
        Me.pnlTerm.Controls.Add(Me.txtTermSend)
        Me.pnlTerm.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlTerm.Location = New System.Drawing.Point(0, 560)
        Me.pnlTerm.Name = "pnlTerm"
        Me.pnlTerm.Size = New System.Drawing.Size(1105, 116)
        Me.pnlTerm.TabIndex = 25
        '
        'cmdClearTerm
        '
        Me.cmdClearTerm.BackColor = System.Drawing.Color.White
        Me.cmdClearTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClearTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearTerm.Image = CType(resources.GetObject("cmdClearTerm.Image"), System.Drawing.Image)
        Me.cmdClearTerm.Location = New System.Drawing.Point(497, 10)
        Me.cmdClearTerm.Name = "cmdClearTerm"
        Me.cmdClearTerm.Size = New System.Drawing.Size(106, 20)
        Me.cmdClearTerm.TabIndex = 27
        Me.cmdClearTerm.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(644, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(418, 20)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Receive"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(405, 20)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Send"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTermRec
        '
        Me.txtTermRec.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTermRec.Location = New System.Drawing.Point(557, 33)
        Me.txtTermRec.Multiline = True
        Me.txtTermRec.Name = "txtTermRec"
        Me.txtTermRec.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTermRec.Size = New System.Drawing.Size(537, 69)
        Me.txtTermRec.TabIndex = 21
        '
        'txtTermSend
        '
        Me.txtTermSend.BackColor = System.Drawing.Color.OldLace
        Me.txtTermSend.Location = New System.Drawing.Point(0, 33)
        Me.txtTermSend.Multiline = True
        Me.txtTermSend.Name = "txtTermSend"
        Me.txtTermSend.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTermSend.Size = New System.Drawing.Size(539, 69)
        Me.txtTermSend.TabIndex = 20
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.tabStart)
        Me.Tab.Controls.Add(Me.tabDirect)
        Me.Tab.Controls.Add(Me.tabMon)
        Me.Tab.Controls.Add(Me.tabConfig)
        Me.Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab.ImageList = Me.ImageList1
        Me.Tab.ItemSize = New System.Drawing.Size(56, 50)
        Me.Tab.Location = New System.Drawing.Point(3, 74)
        Me.Tab.Multiline = True
        Me.Tab.Name = "Tab"
        Me.Tab.Padding = New System.Drawing.Point(6, 6)
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(1091, 480)
        Me.Tab.TabIndex = 26
        '
        'tabStart
        '
        Me.tabStart.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabStart.Controls.Add(Me.indBMS1)
        Me.tabStart.Controls.Add(Me.lblVersion_Startup)
        Me.tabStart.Controls.Add(Me.lblC_Startup)
        Me.tabStart.Controls.Add(Me.txtStartup)
        Me.tabStart.Controls.Add(Me.Label3)
        Me.tabStart.Controls.Add(Me.PictureBox1)
        Me.tabStart.ImageIndex = 0
        Me.tabStart.Location = New System.Drawing.Point(4, 54)
        Me.tabStart.Name = "tabStart"
        Me.tabStart.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStart.Size = New System.Drawing.Size(1083, 422)
        Me.tabStart.TabIndex = 0
        Me.tabStart.Text = "Start"
        '
        'indBMS1
        '
        Me.indBMS1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.indBMS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.indBMS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indBMS1.Location = New System.Drawing.Point(415, 330)
        Me.indBMS1.Name = "indBMS1"
        Me.indBMS1.Size = New System.Drawing.Size(127, 30)
        Me.indBMS1.TabIndex = 31
        Me.indBMS1.Tag = "CMC = Cell Management Controller"
        Me.indBMS1.Text = "Controller 1"
        Me.indBMS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion_Startup
        '
        Me.lblVersion_Startup.AutoSize = True
        Me.lblVersion_Startup.Location = New System.Drawing.Point(412, 371)
        Me.lblVersion_Startup.Name = "lblVersion_Startup"
        Me.lblVersion_Startup.Size = New System.Drawing.Size(95, 17)
        Me.lblVersion_Startup.TabIndex = 4
        Me.lblVersion_Startup.Text = "Version Slave"
        '
        'lblC_Startup
        '
        Me.lblC_Startup.AutoSize = True
        Me.lblC_Startup.Location = New System.Drawing.Point(412, 388)
        Me.lblC_Startup.Name = "lblC_Startup"
        Me.lblC_Startup.Size = New System.Drawing.Size(304, 17)
        Me.lblC_Startup.TabIndex = 3
        Me.lblC_Startup.Text = "Copyright Contoso Controls Ltd. 2021"
        '
        'txtStartup
        '
        Me.txtStartup.Location = New System.Drawing.Point(412, 91)
        Me.txtStartup.Multiline = True
        Me.txtStartup.Name = "txtStartup"
        Me.txtStartup.Size = New System.Drawing.Size(460, 223)
        Me.txtStartup.TabIndex = 2
        Me.txtStartup.Text = "Schnittstelle öffnen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(408, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 37)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "IT-Cooling Monitor"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImageLocation = ""
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(344, 416)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'tabDirect
        '
        Me.tabDirect.Controls.Add(Me.pnlDirectRelais)
        Me.tabDirect.Controls.Add(Me.Panel3)
        Me.tabDirect.Controls.Add(Me.pnlDirectSende)
        Me.tabDirect.ImageIndex = 1
        Me.tabDirect.Location = New System.Drawing.Point(4, 54)
        Me.tabDirect.Name = "tabDirect"
        Me.tabDirect.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDirect.Size = New System.Drawing.Size(1083, 422)
        Me.tabDirect.TabIndex = 1
        Me.tabDirect.Text = "Direct Control"
        Me.tabDirect.UseVisualStyleBackColor = True
        '
        'pnlDirectRelais
        '
        Me.pnlDirectRelais.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDirectRelais.Controls.Add(Me.btnServiceReadInputs)
        Me.pnlDirectRelais.Controls.Add(Me.lblRel6)
        Me.pnlDirectRelais.Controls.Add(Me.lblRel5)
        Me.pnlDirectRelais.Controls.Add(Me.chkRelais6)
        Me.pnlDirectRelais.Controls.Add(Me.chkRelais5)
        Me.pnlDirectRelais.Controls.Add(Me.btnSetOutMask)
        Me.pnlDirectRelais.Controls.Add(Me.CheckBox1)
        Me.pnlDirectRelais.Controls.Add(Me.Label55)
        Me.pnlDirectRelais.Controls.Add(Me.chkRelais4)
        Me.pnlDirectRelais.Controls.Add(Me.lblRel4)
        Me.pnlDirectRelais.Controls.Add(Me.Label33)
        Me.pnlDirectRelais.Controls.Add(Me.chkRelais3)
        Me.pnlDirectRelais.Controls.Add(Me.chkRelais2)
        Me.pnlDirectRelais.Controls.Add(Me.chkRelais1)
        Me.pnlDirectRelais.Controls.Add(Me.btnServiceOn)
        Me.pnlDirectRelais.Controls.Add(Me.lblRel3)
        Me.pnlDirectRelais.Controls.Add(Me.lblRel2)
        Me.pnlDirectRelais.Controls.Add(Me.lblRel1)
        Me.pnlDirectRelais.Controls.Add(Me.Label8)
        Me.pnlDirectRelais.Location = New System.Drawing.Point(469, 261)
        Me.pnlDirectRelais.Name = "pnlDirectRelais"
        Me.pnlDirectRelais.Size = New System.Drawing.Size(596, 152)
        Me.pnlDirectRelais.TabIndex = 3
        '
        'btnServiceReadInputs
        '
        Me.btnServiceReadInputs.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnServiceReadInputs.FlatAppearance.BorderSize = 5
        Me.btnServiceReadInputs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnServiceReadInputs.Location = New System.Drawing.Point(360, 30)
        Me.btnServiceReadInputs.Name = "btnServiceReadInputs"
        Me.btnServiceReadInputs.Size = New System.Drawing.Size(95, 29)
        Me.btnServiceReadInputs.TabIndex = 41
        Me.btnServiceReadInputs.Text = "Read Inputs"
        Me.btnServiceReadInputs.UseVisualStyleBackColor = True
        '
        'lblRel6
        '
        Me.lblRel6.BackColor = System.Drawing.Color.Transparent
        Me.lblRel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRel6.Enabled = False
        Me.lblRel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRel6.Location = New System.Drawing.Point(338, 122)
        Me.lblRel6.Name = "lblRel6"
        Me.lblRel6.Size = New System.Drawing.Size(12, 12)
        Me.lblRel6.TabIndex = 40
        Me.lblRel6.Text = " "
        Me.lblRel6.Visible = False
        '
        'lblRel5
        '
        Me.lblRel5.BackColor = System.Drawing.Color.Transparent
        Me.lblRel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRel5.Location = New System.Drawing.Point(338, 105)
        Me.lblRel5.Name = "lblRel5"
        Me.lblRel5.Size = New System.Drawing.Size(12, 12)
        Me.lblRel5.TabIndex = 39
        Me.lblRel5.Text = " "
        '
        'chkRelais6
        '
        Me.chkRelais6.AutoSize = True
        Me.chkRelais6.Enabled = False
        Me.chkRelais6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRelais6.Location = New System.Drawing.Point(158, 120)
        Me.chkRelais6.Name = "chkRelais6"
        Me.chkRelais6.Size = New System.Drawing.Size(57, 20)
        Me.chkRelais6.TabIndex = 38
        Me.chkRelais6.Text = "Out 6"
        Me.chkRelais6.UseVisualStyleBackColor = True
        '
        'chkRelais5
        '
        Me.chkRelais5.AutoSize = True
        Me.chkRelais5.Enabled = False
        Me.chkRelais5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRelais5.Location = New System.Drawing.Point(158, 103)
        Me.chkRelais5.Name = "chkRelais5"
        Me.chkRelais5.Size = New System.Drawing.Size(57, 20)
        Me.chkRelais5.TabIndex = 37
        Me.chkRelais5.Text = "Out 5"
        Me.chkRelais5.UseVisualStyleBackColor = True
        '
        'btnSetOutMask
        '
        Me.btnSetOutMask.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnSetOutMask.FlatAppearance.BorderSize = 5
        Me.btnSetOutMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetOutMask.Location = New System.Drawing.Point(216, 30)
        Me.btnSetOutMask.Name = "btnSetOutMask"
        Me.btnSetOutMask.Size = New System.Drawing.Size(95, 29)
        Me.btnSetOutMask.TabIndex = 36
        Me.btnSetOutMask.Text = "Set Outputs"
        Me.btnSetOutMask.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(391, 98)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(63, 20)
        Me.CheckBox1.TabIndex = 35
        Me.CheckBox1.Text = "Zeitbit"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(461, 99)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 15)
        Me.Label55.TabIndex = 34
        Me.Label55.Text = " "
        '
        'chkRelais4
        '
        Me.chkRelais4.AutoSize = True
        Me.chkRelais4.Enabled = False
        Me.chkRelais4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRelais4.Location = New System.Drawing.Point(158, 85)
        Me.chkRelais4.Name = "chkRelais4"
        Me.chkRelais4.Size = New System.Drawing.Size(57, 20)
        Me.chkRelais4.TabIndex = 33
        Me.chkRelais4.Text = "Out 4"
        Me.chkRelais4.UseVisualStyleBackColor = True
        '
        'lblRel4
        '
        Me.lblRel4.BackColor = System.Drawing.Color.Transparent
        Me.lblRel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRel4.Enabled = False
        Me.lblRel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRel4.Location = New System.Drawing.Point(338, 88)
        Me.lblRel4.Name = "lblRel4"
        Me.lblRel4.Size = New System.Drawing.Size(12, 12)
        Me.lblRel4.TabIndex = 32
        Me.lblRel4.Text = " "
        Me.lblRel4.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(461, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(81, 17)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "Einschalten"
        '
        'chkRelais3
        '
        Me.chkRelais3.AutoSize = True
        Me.chkRelais3.Enabled = False
        Me.chkRelais3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRelais3.Location = New System.Drawing.Point(158, 68)
        Me.chkRelais3.Name = "chkRelais3"
        Me.chkRelais3.Size = New System.Drawing.Size(57, 20)
        Me.chkRelais3.TabIndex = 29
        Me.chkRelais3.Text = "Out 3"
        Me.chkRelais3.UseVisualStyleBackColor = True
        '
        'chkRelais2
        '
        Me.chkRelais2.AutoSize = True
        Me.chkRelais2.Enabled = False
        Me.chkRelais2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRelais2.Location = New System.Drawing.Point(158, 49)
        Me.chkRelais2.Name = "chkRelais2"
        Me.chkRelais2.Size = New System.Drawing.Size(57, 20)
        Me.chkRelais2.TabIndex = 28
        Me.chkRelais2.Text = "Out 2"
        Me.chkRelais2.UseVisualStyleBackColor = True
        '
        'chkRelais1
        '
        Me.chkRelais1.AutoSize = True
        Me.chkRelais1.BackColor = System.Drawing.Color.Transparent
        Me.chkRelais1.Enabled = False
        Me.chkRelais1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRelais1.Location = New System.Drawing.Point(158, 30)
        Me.chkRelais1.Name = "chkRelais1"
        Me.chkRelais1.Size = New System.Drawing.Size(57, 20)
        Me.chkRelais1.TabIndex = 27
        Me.chkRelais1.Text = "Out 1"
        Me.chkRelais1.UseVisualStyleBackColor = False
        '
        'btnServiceOn
        '
        Me.btnServiceOn.BackColor = System.Drawing.Color.White
        Me.btnServiceOn.Image = CType(resources.GetObject("btnServiceOn.Image"), System.Drawing.Image)
        Me.btnServiceOn.Location = New System.Drawing.Point(14, 27)
        Me.btnServiceOn.Name = "btnServiceOn"
        Me.btnServiceOn.Size = New System.Drawing.Size(122, 113)
        Me.btnServiceOn.TabIndex = 26
        Me.btnServiceOn.Text = "Servicemode ein"
        Me.btnServiceOn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnServiceOn.UseVisualStyleBackColor = False
        '
        'lblRel3
        '
        Me.lblRel3.BackColor = System.Drawing.Color.Transparent
        Me.lblRel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRel3.Location = New System.Drawing.Point(338, 71)
        Me.lblRel3.Name = "lblRel3"
        Me.lblRel3.Size = New System.Drawing.Size(12, 12)
        Me.lblRel3.TabIndex = 25
        Me.lblRel3.Text = " "
        '
        'lblRel2
        '
        Me.lblRel2.BackColor = System.Drawing.Color.Transparent
        Me.lblRel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRel2.Location = New System.Drawing.Point(338, 53)
        Me.lblRel2.Name = "lblRel2"
        Me.lblRel2.Size = New System.Drawing.Size(12, 12)
        Me.lblRel2.TabIndex = 23
        Me.lblRel2.Text = " "
        '
        'lblRel1
        '
        Me.lblRel1.BackColor = System.Drawing.Color.Lime
        Me.lblRel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRel1.Location = New System.Drawing.Point(338, 35)
        Me.lblRel1.Name = "lblRel1"
        Me.lblRel1.Size = New System.Drawing.Size(12, 12)
        Me.lblRel1.TabIndex = 21
        Me.lblRel1.Text = " "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Teal
        Me.Label8.Location = New System.Drawing.Point(10, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(309, 18)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Test Ein-/Ausgänge nur im Servicemode"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.dgvDataDezimal)
        Me.Panel3.Controls.Add(Me.lblReceive_Direct)
        Me.Panel3.Controls.Add(Me.txtRecDataCRC1)
        Me.Panel3.Controls.Add(Me.txtRecDataCRC3)
        Me.Panel3.Controls.Add(Me.txtRecDataCRC0)
        Me.Panel3.Controls.Add(Me.txtRecDataCRC2)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.dgvDataRec)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.lblDataRec2)
        Me.Panel3.Controls.Add(Me.lblDataRec1)
        Me.Panel3.Controls.Add(Me.lblDataRec0)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(469, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(618, 252)
        Me.Panel3.TabIndex = 2
        '
        'dgvDataDezimal
        '
        Me.dgvDataDezimal.AllowUserToAddRows = False
        Me.dgvDataDezimal.AllowUserToDeleteRows = False
        Me.dgvDataDezimal.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.dgvDataDezimal.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.dgvDataDezimal.ColumnHeadersHeight = 22
        Me.dgvDataDezimal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgvDataDezimal.Location = New System.Drawing.Point(10, 153)
        Me.dgvDataDezimal.Name = "dgvDataDezimal"
        Me.dgvDataDezimal.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvDataDezimal.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDataDezimal.Size = New System.Drawing.Size(601, 88)
        Me.dgvDataDezimal.TabIndex = 30
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "1"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 41
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "2"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 41
        '
        'lblReceive_Direct
        '
        Me.lblReceive_Direct.AutoSize = True
        Me.lblReceive_Direct.Location = New System.Drawing.Point(293, 3)
        Me.lblReceive_Direct.Name = "lblReceive_Direct"
        Me.lblReceive_Direct.Size = New System.Drawing.Size(130, 17)
        Me.lblReceive_Direct.TabIndex = 29
        Me.lblReceive_Direct.Text = "Empfangene Daten"
        '
        'txtRecDataCRC1
        '
        Me.txtRecDataCRC1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRecDataCRC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecDataCRC1.Location = New System.Drawing.Point(173, 34)
        Me.txtRecDataCRC1.Name = "txtRecDataCRC1"
        Me.txtRecDataCRC1.Size = New System.Drawing.Size(31, 20)
        Me.txtRecDataCRC1.TabIndex = 28
        '
        'txtRecDataCRC3
        '
        Me.txtRecDataCRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRecDataCRC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecDataCRC3.Location = New System.Drawing.Point(259, 34)
        Me.txtRecDataCRC3.Name = "txtRecDataCRC3"
        Me.txtRecDataCRC3.Size = New System.Drawing.Size(31, 20)
        Me.txtRecDataCRC3.TabIndex = 27
        '
        'txtRecDataCRC0
        '
        Me.txtRecDataCRC0.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRecDataCRC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecDataCRC0.Location = New System.Drawing.Point(140, 34)
        Me.txtRecDataCRC0.Name = "txtRecDataCRC0"
        Me.txtRecDataCRC0.Size = New System.Drawing.Size(31, 20)
        Me.txtRecDataCRC0.TabIndex = 26
        '
        'txtRecDataCRC2
        '
        Me.txtRecDataCRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRecDataCRC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecDataCRC2.Location = New System.Drawing.Point(229, 34)
        Me.txtRecDataCRC2.Name = "txtRecDataCRC2"
        Me.txtRecDataCRC2.Size = New System.Drawing.Size(31, 20)
        Me.txtRecDataCRC2.TabIndex = 25
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(224, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 13)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "CRC berechnet"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(137, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(81, 13)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "CRC16 gelesen"
        '
        'dgvDataRec
        '
        Me.dgvDataRec.AllowUserToAddRows = False
        Me.dgvDataRec.AllowUserToDeleteRows = False
        Me.dgvDataRec.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.dgvDataRec.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.dgvDataRec.ColumnHeadersHeight = 22
        Me.dgvDataRec.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvDataRec.Location = New System.Drawing.Point(12, 61)
        Me.dgvDataRec.Name = "dgvDataRec"
        Me.dgvDataRec.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvDataRec.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDataRec.Size = New System.Drawing.Size(599, 88)
        Me.dgvDataRec.TabIndex = 15
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 41
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 41
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(71, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Anzahl(hex)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(38, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Funk."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(9, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 13)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "Adr"
        '
        'lblDataRec2
        '
        Me.lblDataRec2.AutoSize = True
        Me.lblDataRec2.BackColor = System.Drawing.Color.White
        Me.lblDataRec2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataRec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataRec2.Location = New System.Drawing.Point(75, 34)
        Me.lblDataRec2.Name = "lblDataRec2"
        Me.lblDataRec2.Size = New System.Drawing.Size(21, 15)
        Me.lblDataRec2.TabIndex = 4
        Me.lblDataRec2.Text = "20"
        '
        'lblDataRec1
        '
        Me.lblDataRec1.AutoSize = True
        Me.lblDataRec1.BackColor = System.Drawing.Color.White
        Me.lblDataRec1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataRec1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataRec1.Location = New System.Drawing.Point(40, 34)
        Me.lblDataRec1.Name = "lblDataRec1"
        Me.lblDataRec1.Size = New System.Drawing.Size(21, 15)
        Me.lblDataRec1.TabIndex = 3
        Me.lblDataRec1.Text = "04"
        '
        'lblDataRec0
        '
        Me.lblDataRec0.AutoSize = True
        Me.lblDataRec0.BackColor = System.Drawing.Color.White
        Me.lblDataRec0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataRec0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataRec0.Location = New System.Drawing.Point(10, 34)
        Me.lblDataRec0.Name = "lblDataRec0"
        Me.lblDataRec0.Size = New System.Drawing.Size(21, 15)
        Me.lblDataRec0.TabIndex = 2
        Me.lblDataRec0.Text = "02"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(11, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(237, 18)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Empfangsdaten in hex und dez"
        '
        'pnlDirectSende
        '
        Me.pnlDirectSende.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDirectSende.Controls.Add(Me.lblBytes)
        Me.pnlDirectSende.Controls.Add(Me.Label54)
        Me.pnlDirectSende.Controls.Add(Me.Label20)
        Me.pnlDirectSende.Controls.Add(Me.lblTimerDataRec)
        Me.pnlDirectSende.Controls.Add(Me.Label30)
        Me.pnlDirectSende.Controls.Add(Me.udZyklus)
        Me.pnlDirectSende.Controls.Add(Me.btnTimerOff)
        Me.pnlDirectSende.Controls.Add(Me.btnTimerOn)
        Me.pnlDirectSende.Controls.Add(Me.Label25)
        Me.pnlDirectSende.Controls.Add(Me.Label28)
        Me.pnlDirectSende.Controls.Add(Me.cmdWriteRTU)
        Me.pnlDirectSende.Controls.Add(Me.dgvDataSend)
        Me.pnlDirectSende.Controls.Add(Me.Label14)
        Me.pnlDirectSende.Controls.Add(Me.txtCRC)
        Me.pnlDirectSende.Controls.Add(Me.lblDaten)
        Me.pnlDirectSende.Controls.Add(Me.Label13)
        Me.pnlDirectSende.Controls.Add(Me.lblHeader)
        Me.pnlDirectSende.Controls.Add(Me.Panel5)
        Me.pnlDirectSende.Controls.Add(Me.Label5)
        Me.pnlDirectSende.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDirectSende.Location = New System.Drawing.Point(8, 6)
        Me.pnlDirectSende.Name = "pnlDirectSende"
        Me.pnlDirectSende.Size = New System.Drawing.Size(452, 383)
        Me.pnlDirectSende.TabIndex = 1
        '
        'lblBytes
        '
        Me.lblBytes.BackColor = System.Drawing.Color.White
        Me.lblBytes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBytes.Location = New System.Drawing.Point(213, 144)
        Me.lblBytes.Name = "lblBytes"
        Me.lblBytes.Size = New System.Drawing.Size(36, 18)
        Me.lblBytes.TabIndex = 39
        Me.lblBytes.Text = "02"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(174, 145)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(36, 15)
        Me.Label54.TabIndex = 38
        Me.Label54.Text = "Bytes"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Teal
        Me.Label20.Location = New System.Drawing.Point(14, 234)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(231, 18)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Zeitgesteuert zyklisch senden"
        '
        'lblTimerDataRec
        '
        Me.lblTimerDataRec.AutoSize = True
        Me.lblTimerDataRec.Location = New System.Drawing.Point(62, 356)
        Me.lblTimerDataRec.Name = "lblTimerDataRec"
        Me.lblTimerDataRec.Size = New System.Drawing.Size(87, 15)
        Me.lblTimerDataRec.TabIndex = 36
        Me.lblTimerDataRec.Text = "TimerDataRec"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(14, 256)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(384, 15)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "Funktioniert, wie wenn alle x Sekunden der Sendebutton geklickt wird"
        '
        'udZyklus
        '
        Me.udZyklus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.udZyklus.Location = New System.Drawing.Point(106, 294)
        Me.udZyklus.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.udZyklus.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udZyklus.Name = "udZyklus"
        Me.udZyklus.Size = New System.Drawing.Size(61, 26)
        Me.udZyklus.TabIndex = 34
        Me.udZyklus.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'btnTimerOff
        '
        Me.btnTimerOff.BackColor = System.Drawing.Color.White
        Me.btnTimerOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimerOff.Image = CType(resources.GetObject("btnTimerOff.Image"), System.Drawing.Image)
        Me.btnTimerOff.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTimerOff.Location = New System.Drawing.Point(309, 276)
        Me.btnTimerOff.Name = "btnTimerOff"
        Me.btnTimerOff.Size = New System.Drawing.Size(120, 66)
        Me.btnTimerOff.TabIndex = 33
        Me.btnTimerOff.Text = "Aus"
        Me.btnTimerOff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTimerOff.UseVisualStyleBackColor = False
        '
        'btnTimerOn
        '
        Me.btnTimerOn.BackColor = System.Drawing.Color.White
        Me.btnTimerOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimerOn.Image = CType(resources.GetObject("btnTimerOn.Image"), System.Drawing.Image)
        Me.btnTimerOn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTimerOn.Location = New System.Drawing.Point(177, 276)
        Me.btnTimerOn.Name = "btnTimerOn"
        Me.btnTimerOn.Size = New System.Drawing.Size(119, 66)
        Me.btnTimerOn.TabIndex = 32
        Me.btnTimerOn.Text = "Ein"
        Me.btnTimerOn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTimerOn.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(41, 300)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 18)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "Zeit in s"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(14, 205)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(231, 17)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Zusammengesetzte Registerinhalte"
        '
        'cmdWriteRTU
        '
        Me.cmdWriteRTU.BackColor = System.Drawing.Color.White
        Me.cmdWriteRTU.Image = CType(resources.GetObject("cmdWriteRTU.Image"), System.Drawing.Image)
        Me.cmdWriteRTU.Location = New System.Drawing.Point(365, 145)
        Me.cmdWriteRTU.Name = "cmdWriteRTU"
        Me.cmdWriteRTU.Size = New System.Drawing.Size(65, 66)
        Me.cmdWriteRTU.TabIndex = 12
        Me.cmdWriteRTU.Text = "Senden"
        Me.cmdWriteRTU.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdWriteRTU.UseVisualStyleBackColor = False
        '
        'dgvDataSend
        '
        Me.dgvDataSend.AllowUserToAddRows = False
        Me.dgvDataSend.AllowUserToDeleteRows = False
        Me.dgvDataSend.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvDataSend.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.dgvDataSend.ColumnHeadersHeight = 18
        Me.dgvDataSend.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.dgvDataSend.Location = New System.Drawing.Point(14, 82)
        Me.dgvDataSend.Name = "dgvDataSend"
        Me.dgvDataSend.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvDataSend.Size = New System.Drawing.Size(415, 57)
        Me.dgvDataSend.TabIndex = 11
        '
        'Column1
        '
        Me.Column1.HeaderText = "1"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 41
        '
        'Column2
        '
        Me.Column2.HeaderText = "2"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 41
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(259, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 15)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "CRC16"
        '
        'txtCRC
        '
        Me.txtCRC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCRC.Location = New System.Drawing.Point(306, 142)
        Me.txtCRC.Name = "txtCRC"
        Me.txtCRC.Size = New System.Drawing.Size(53, 21)
        Me.txtCRC.TabIndex = 9
        '
        'lblDaten
        '
        Me.lblDaten.BackColor = System.Drawing.Color.OldLace
        Me.lblDaten.Location = New System.Drawing.Point(14, 165)
        Me.lblDaten.Name = "lblDaten"
        Me.lblDaten.Size = New System.Drawing.Size(345, 40)
        Me.lblDaten.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 145)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 15)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Header"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.White
        Me.lblHeader.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHeader.Location = New System.Drawing.Point(62, 142)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(106, 18)
        Me.lblHeader.TabIndex = 6
        Me.lblHeader.Text = "01 04 0000 0010"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.ntxtAnzahl)
        Me.Panel5.Controls.Add(Me.ntxtStart)
        Me.Panel5.Controls.Add(Me.cboFunc)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.ntxtAdr)
        Me.Panel5.Location = New System.Drawing.Point(14, 24)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(415, 52)
        Me.Panel5.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(278, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 15)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Anzahl Reg."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(213, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 15)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Startadr."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(88, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 15)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Funktion"
        '
        'ntxtAnzahl
        '
        Me.ntxtAnzahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ntxtAnzahl.Location = New System.Drawing.Point(281, 6)
        Me.ntxtAnzahl.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.ntxtAnzahl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ntxtAnzahl.Name = "ntxtAnzahl"
        Me.ntxtAnzahl.Size = New System.Drawing.Size(62, 22)
        Me.ntxtAnzahl.TabIndex = 8
        Me.ntxtAnzahl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ntxtStart
        '
        Me.ntxtStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ntxtStart.Location = New System.Drawing.Point(216, 5)
        Me.ntxtStart.Maximum = New Decimal(New Integer() {1400, 0, 0, 0})
        Me.ntxtStart.Name = "ntxtStart"
        Me.ntxtStart.Size = New System.Drawing.Size(52, 22)
        Me.ntxtStart.TabIndex = 7
        '
        'cboFunc
        '
        Me.cboFunc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFunc.FormattingEnabled = True
        Me.cboFunc.Items.AddRange(New Object() {"&H04 = Lese Register", "&H10 = Schreibe Registe"})
        Me.cboFunc.Location = New System.Drawing.Point(61, 5)
        Me.cboFunc.Name = "cboFunc"
        Me.cboFunc.Size = New System.Drawing.Size(149, 24)
        Me.cboFunc.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 15)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Slaveadr,"
        '
        'ntxtAdr
        '
        Me.ntxtAdr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ntxtAdr.Location = New System.Drawing.Point(15, 5)
        Me.ntxtAdr.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ntxtAdr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ntxtAdr.Name = "ntxtAdr"
        Me.ntxtAdr.Size = New System.Drawing.Size(40, 22)
        Me.ntxtAdr.TabIndex = 4
        Me.ntxtAdr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(11, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 18)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Sendedaten"
        '
        'tabMon
        '
        Me.tabMon.Controls.Add(Me.pnlMonitor)
        Me.tabMon.ImageIndex = 2
        Me.tabMon.Location = New System.Drawing.Point(4, 54)
        Me.tabMon.Name = "tabMon"
        Me.tabMon.Size = New System.Drawing.Size(1083, 422)
        Me.tabMon.TabIndex = 2
        Me.tabMon.Text = "Monitor"
        Me.tabMon.UseVisualStyleBackColor = True
        '
        'pnlMonitor
        '
        Me.pnlMonitor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMonitor.Controls.Add(Me.Panel7)
        Me.pnlMonitor.Controls.Add(Me.Panel6)
        Me.pnlMonitor.Controls.Add(Me.Panel4)
        Me.pnlMonitor.Controls.Add(Me.Panel2)
        Me.pnlMonitor.Controls.Add(Me.Panel1)
        Me.pnlMonitor.Controls.Add(Me.Label27)
        Me.pnlMonitor.Controls.Add(Me.progZyklus)
        Me.pnlMonitor.Controls.Add(Me.txtZykluszeit)
        Me.pnlMonitor.Controls.Add(Me.Label26)
        Me.pnlMonitor.Controls.Add(Me.btnZLesen)
        Me.pnlMonitor.Controls.Add(Me.Label37)
        Me.pnlMonitor.Controls.Add(Me.btn1Lesen)
        Me.pnlMonitor.Location = New System.Drawing.Point(30, 11)
        Me.pnlMonitor.Name = "pnlMonitor"
        Me.pnlMonitor.Size = New System.Drawing.Size(1025, 382)
        Me.pnlMonitor.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.picUnit4)
        Me.Panel7.Location = New System.Drawing.Point(913, 263)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(76, 80)
        Me.Panel7.TabIndex = 83
        Me.Panel7.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(-2, -2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 17)
        Me.Label23.TabIndex = 68
        Me.Label23.Tag = ""
        Me.Label23.Text = "Ext. Unit 4"
        '
        'picUnit4
        '
        Me.picUnit4.Image = CType(resources.GetObject("picUnit4.Image"), System.Drawing.Image)
        Me.picUnit4.Location = New System.Drawing.Point(0, 15)
        Me.picUnit4.Name = "picUnit4"
        Me.picUnit4.Size = New System.Drawing.Size(68, 63)
        Me.picUnit4.TabIndex = 67
        Me.picUnit4.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.picUnit3)
        Me.Panel6.Location = New System.Drawing.Point(836, 263)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(76, 80)
        Me.Panel6.TabIndex = 83
        Me.Panel6.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(-2, -2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 17)
        Me.Label16.TabIndex = 66
        Me.Label16.Tag = ""
        Me.Label16.Text = "Ext. Unit 3"
        '
        'picUnit3
        '
        Me.picUnit3.BackColor = System.Drawing.Color.OrangeRed
        Me.picUnit3.Image = CType(resources.GetObject("picUnit3.Image"), System.Drawing.Image)
        Me.picUnit3.Location = New System.Drawing.Point(0, 15)
        Me.picUnit3.Name = "picUnit3"
        Me.picUnit3.Size = New System.Drawing.Size(68, 63)
        Me.picUnit3.TabIndex = 65
        Me.picUnit3.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.picUnit2)
        Me.Panel4.Location = New System.Drawing.Point(760, 263)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(76, 80)
        Me.Panel4.TabIndex = 82
        Me.Panel4.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(-2, -2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 17)
        Me.Label15.TabIndex = 64
        Me.Label15.Tag = ""
        Me.Label15.Text = "Ext. Unit 2"
        '
        'picUnit2
        '
        Me.picUnit2.BackColor = System.Drawing.Color.PaleGreen
        Me.picUnit2.Image = CType(resources.GetObject("picUnit2.Image"), System.Drawing.Image)
        Me.picUnit2.Location = New System.Drawing.Point(0, 15)
        Me.picUnit2.Name = "picUnit2"
        Me.picUnit2.Size = New System.Drawing.Size(68, 63)
        Me.picUnit2.TabIndex = 63
        Me.picUnit2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.picUnit1)
        Me.Panel2.Location = New System.Drawing.Point(671, 263)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(76, 80)
        Me.Panel2.TabIndex = 81
        Me.Panel2.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-2, -2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 62
        Me.Label4.Tag = ""
        Me.Label4.Text = "Ext. Unit 1"
        '
        'picUnit1
        '
        Me.picUnit1.BackColor = System.Drawing.Color.LightSalmon
        Me.picUnit1.Image = CType(resources.GetObject("picUnit1.Image"), System.Drawing.Image)
        Me.picUnit1.Location = New System.Drawing.Point(0, 15)
        Me.picUnit1.Name = "picUnit1"
        Me.picUnit1.Size = New System.Drawing.Size(68, 63)
        Me.picUnit1.TabIndex = 61
        Me.picUnit1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnErrorTest)
        Me.Panel1.Controls.Add(Me.gbError)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.btnWriteNominal)
        Me.Panel1.Controls.Add(Me.gbDeviceStatus)
        Me.Panel1.Controls.Add(Me.gbInputs)
        Me.Panel1.Controls.Add(Me.gbOutputs)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.lblStatus)
        Me.Panel1.Controls.Add(Me.lblFehlercode)
        Me.Panel1.Controls.Add(Me.lblVentilIst)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.pnlLuft4)
        Me.Panel1.Controls.Add(Me.pnlLuft3)
        Me.Panel1.Controls.Add(Me.pnlLuft2)
        Me.Panel1.Controls.Add(Me.pnlLuft1)
        Me.Panel1.Controls.Add(Me.lblTemp2)
        Me.Panel1.Controls.Add(Me.lblTemp1)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(665, 378)
        Me.Panel1.TabIndex = 80
        '
        'btnErrorTest
        '
        Me.btnErrorTest.Location = New System.Drawing.Point(544, 227)
        Me.btnErrorTest.Name = "btnErrorTest"
        Me.btnErrorTest.Size = New System.Drawing.Size(95, 24)
        Me.btnErrorTest.TabIndex = 144
        Me.btnErrorTest.Text = "Read Fail"
        Me.btnErrorTest.UseVisualStyleBackColor = True
        '
        'gbError
        '
        Me.gbError.BackColor = System.Drawing.Color.LightGray
        Me.gbError.Controls.Add(Me.lblE9)
        Me.gbError.Controls.Add(Me.lblE8)
        Me.gbError.Controls.Add(Me.lblE7)
        Me.gbError.Controls.Add(Me.lblE6)
        Me.gbError.Controls.Add(Me.lblE5)
        Me.gbError.Controls.Add(Me.lblE4)
        Me.gbError.Controls.Add(Me.lblE3)
        Me.gbError.Controls.Add(Me.lblE2)
        Me.gbError.Controls.Add(Me.lblE1)
        Me.gbError.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbError.Location = New System.Drawing.Point(424, 44)
        Me.gbError.Name = "gbError"
        Me.gbError.Size = New System.Drawing.Size(127, 182)
        Me.gbError.TabIndex = 143
        Me.gbError.TabStop = False
        Me.gbError.Text = "  Error Status"
        '
        'lblE8
        '
        Me.lblE8.AutoSize = True
        Me.lblE8.Enabled = False
        Me.lblE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE8.Location = New System.Drawing.Point(0, 139)
        Me.lblE8.Name = "lblE8"
        Me.lblE8.Size = New System.Drawing.Size(45, 16)
        Me.lblE8.TabIndex = 129
        Me.lblE8.Text = "AC Off"
        Me.lblE8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE7
        '
        Me.lblE7.AutoSize = True
        Me.lblE7.Enabled = False
        Me.lblE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE7.Location = New System.Drawing.Point(0, 122)
        Me.lblE7.Name = "lblE7"
        Me.lblE7.Size = New System.Drawing.Size(68, 16)
        Me.lblE7.TabIndex = 128
        Me.lblE7.Text = "Eingang 1"
        Me.lblE7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE6
        '
        Me.lblE6.AutoSize = True
        Me.lblE6.Enabled = False
        Me.lblE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE6.Location = New System.Drawing.Point(0, 105)
        Me.lblE6.Name = "lblE6"
        Me.lblE6.Size = New System.Drawing.Size(41, 16)
        Me.lblE6.TabIndex = 127
        Me.lblE6.Text = "Gerät"
        Me.lblE6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE5
        '
        Me.lblE5.AutoSize = True
        Me.lblE5.BackColor = System.Drawing.Color.Pink
        Me.lblE5.Enabled = False
        Me.lblE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE5.Location = New System.Drawing.Point(0, 88)
        Me.lblE5.Name = "lblE5"
        Me.lblE5.Size = New System.Drawing.Size(117, 16)
        Me.lblE5.TabIndex = 126
        Me.lblE5.Text = "Stromanschluss"
        Me.lblE5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE4
        '
        Me.lblE4.AutoSize = True
        Me.lblE4.Enabled = False
        Me.lblE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE4.Location = New System.Drawing.Point(0, 72)
        Me.lblE4.Name = "lblE4"
        Me.lblE4.Size = New System.Drawing.Size(45, 16)
        Me.lblE4.TabIndex = 121
        Me.lblE4.Text = "Fühler"
        Me.lblE4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE3
        '
        Me.lblE3.AutoSize = True
        Me.lblE3.BackColor = System.Drawing.Color.Pink
        Me.lblE3.Enabled = False
        Me.lblE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE3.Location = New System.Drawing.Point(0, 55)
        Me.lblE3.Name = "lblE3"
        Me.lblE3.Size = New System.Drawing.Size(88, 16)
        Me.lblE3.TabIndex = 119
        Me.lblE3.Text = "Temperatur"
        Me.lblE3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE2
        '
        Me.lblE2.AutoSize = True
        Me.lblE2.Enabled = False
        Me.lblE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE2.Location = New System.Drawing.Point(0, 38)
        Me.lblE2.Name = "lblE2"
        Me.lblE2.Size = New System.Drawing.Size(26, 16)
        Me.lblE2.TabIndex = 117
        Me.lblE2.Text = "AC"
        Me.lblE2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE1
        '
        Me.lblE1.AutoSize = True
        Me.lblE1.Enabled = False
        Me.lblE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1.Location = New System.Drawing.Point(0, 21)
        Me.lblE1.Name = "lblE1"
        Me.lblE1.Size = New System.Drawing.Size(40, 16)
        Me.lblE1.TabIndex = 115
        Me.lblE1.Text = "Lüfter"
        Me.lblE1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.udSollValve)
        Me.Panel8.Controls.Add(Me.lblValvePos)
        Me.Panel8.Controls.Add(Me.Label71)
        Me.Panel8.Controls.Add(Me.Label72)
        Me.Panel8.Controls.Add(Me.PictureBox2)
        Me.Panel8.Controls.Add(Me.Label73)
        Me.Panel8.Location = New System.Drawing.Point(538, 264)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(127, 79)
        Me.Panel8.TabIndex = 142
        '
        'udSollValve
        '
        Me.udSollValve.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.udSollValve.Location = New System.Drawing.Point(73, 45)
        Me.udSollValve.Name = "udSollValve"
        Me.udSollValve.Size = New System.Drawing.Size(49, 21)
        Me.udSollValve.TabIndex = 142
        Me.udSollValve.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblValvePos
        '
        Me.lblValvePos.AutoSize = True
        Me.lblValvePos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValvePos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblValvePos.Location = New System.Drawing.Point(85, 30)
        Me.lblValvePos.Name = "lblValvePos"
        Me.lblValvePos.Size = New System.Drawing.Size(16, 16)
        Me.lblValvePos.TabIndex = 123
        Me.lblValvePos.Text = "0"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(43, 47)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(31, 17)
        Me.Label71.TabIndex = 122
        Me.Label71.Text = "Soll"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(48, 30)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 17)
        Me.Label72.TabIndex = 121
        Me.Label72.Text = "Ist"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(4, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 120
        Me.PictureBox2.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(30, 3)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(49, 17)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Ventil"
        '
        'btnWriteNominal
        '
        Me.btnWriteNominal.BackColor = System.Drawing.Color.LightYellow
        Me.btnWriteNominal.Location = New System.Drawing.Point(7, 350)
        Me.btnWriteNominal.Name = "btnWriteNominal"
        Me.btnWriteNominal.Size = New System.Drawing.Size(656, 26)
        Me.btnWriteNominal.TabIndex = 141
        Me.btnWriteNominal.Text = "Alle Sollwerte schreiben"
        Me.btnWriteNominal.UseVisualStyleBackColor = False
        Me.btnWriteNominal.Visible = True
        '
        'gbDeviceStatus
        '
        Me.gbDeviceStatus.Controls.Add(Me.lblDS8)
        Me.gbDeviceStatus.Controls.Add(Me.lblDS7)
        Me.gbDeviceStatus.Controls.Add(Me.lblDS6)
        Me.gbDeviceStatus.Controls.Add(Me.lblDS5)
        Me.gbDeviceStatus.Controls.Add(Me.lblDS4)
        Me.gbDeviceStatus.Controls.Add(Me.lblDS3)
        Me.gbDeviceStatus.Controls.Add(Me.lblDS2)
        Me.gbDeviceStatus.Controls.Add(Me.lblDS1)
        Me.gbDeviceStatus.Location = New System.Drawing.Point(281, 44)
        Me.gbDeviceStatus.Name = "gbDeviceStatus"
        Me.gbDeviceStatus.Size = New System.Drawing.Size(127, 168)
        Me.gbDeviceStatus.TabIndex = 139
        Me.gbDeviceStatus.TabStop = False
        Me.gbDeviceStatus.Text = "Device Status"
        '
        'lblDS8
        '
        Me.lblDS8.AutoSize = True
        Me.lblDS8.Enabled = False
        Me.lblDS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDS8.Location = New System.Drawing.Point(0, 139)
        Me.lblDS8.Name = "lblDS8"
        Me.lblDS8.Size = New System.Drawing.Size(72, 16)
        Me.lblDS8.TabIndex = 129
        Me.lblDS8.Text = "Klimaanl. 2"
        Me.lblDS8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDS7
        '
        Me.lblDS7.AutoSize = True
        Me.lblDS7.Enabled = False
        Me.lblDS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDS7.Location = New System.Drawing.Point(0, 122)
        Me.lblDS7.Name = "lblDS7"
        Me.lblDS7.Size = New System.Drawing.Size(72, 16)
        Me.lblDS7.TabIndex = 128
        Me.lblDS7.Text = "Klimaanl. 1"
        Me.lblDS7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDS6
        '
        Me.lblDS6.AutoSize = True
        Me.lblDS6.Enabled = False
        Me.lblDS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDS6.Location = New System.Drawing.Point(0, 105)
        Me.lblDS6.Name = "lblDS6"
        Me.lblDS6.Size = New System.Drawing.Size(86, 16)
        Me.lblDS6.TabIndex = 127
        Me.lblDS6.Text = "Spannung L2"
        Me.lblDS6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDS5
        '
        Me.lblDS5.AutoSize = True
        Me.lblDS5.BackColor = System.Drawing.Color.PaleGreen
        Me.lblDS5.Enabled = False
        Me.lblDS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDS5.Location = New System.Drawing.Point(0, 88)
        Me.lblDS5.Name = "lblDS5"
        Me.lblDS5.Size = New System.Drawing.Size(97, 16)
        Me.lblDS5.TabIndex = 126
        Me.lblDS5.Text = "Spannung L1"
        Me.lblDS5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDS4
        '
        Me.lblDS4.AutoSize = True
        Me.lblDS4.Enabled = False
        Me.lblDS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDS4.Location = New System.Drawing.Point(0, 72)
        Me.lblDS4.Name = "lblDS4"
        Me.lblDS4.Size = New System.Drawing.Size(50, 16)
        Me.lblDS4.TabIndex = 121
        Me.lblDS4.Text = "Lüfter 4"
        Me.lblDS4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDS3
        '
        Me.lblDS3.AutoSize = True
        Me.lblDS3.BackColor = System.Drawing.Color.PaleGreen
        Me.lblDS3.Enabled = False
        Me.lblDS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDS3.Location = New System.Drawing.Point(0, 55)
        Me.lblDS3.Name = "lblDS3"
        Me.lblDS3.Size = New System.Drawing.Size(58, 16)
        Me.lblDS3.TabIndex = 119
        Me.lblDS3.Text = "Lüfter 3"
        Me.lblDS3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDS2
        '
        Me.lblDS2.AutoSize = True
        Me.lblDS2.Enabled = False
        Me.lblDS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDS2.Location = New System.Drawing.Point(0, 38)
        Me.lblDS2.Name = "lblDS2"
        Me.lblDS2.Size = New System.Drawing.Size(50, 16)
        Me.lblDS2.TabIndex = 117
        Me.lblDS2.Text = "Lüfter 2"
        Me.lblDS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDS1
        '
        Me.lblDS1.AutoSize = True
        Me.lblDS1.Enabled = False
        Me.lblDS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDS1.Location = New System.Drawing.Point(0, 21)
        Me.lblDS1.Name = "lblDS1"
        Me.lblDS1.Size = New System.Drawing.Size(50, 16)
        Me.lblDS1.TabIndex = 115
        Me.lblDS1.Text = "Lüfter 1"
        Me.lblDS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbInputs
        '
        Me.gbInputs.Controls.Add(Me.pnlIn5)
        Me.gbInputs.Controls.Add(Me.pnlIn6)
        Me.gbInputs.Controls.Add(Me.pnlIn1)
        Me.gbInputs.Controls.Add(Me.pnlIn2)
        Me.gbInputs.Controls.Add(Me.pnlIn3)
        Me.gbInputs.Controls.Add(Me.pnlIn4)
        Me.gbInputs.Controls.Add(Me.MaskIn)
        Me.gbInputs.Controls.Add(Me.btnTestInput)
        Me.gbInputs.Controls.Add(Me.Label31)
        Me.gbInputs.Controls.Add(Me.Label32)
        Me.gbInputs.Controls.Add(Me.Label35)
        Me.gbInputs.Controls.Add(Me.Label47)
        Me.gbInputs.Controls.Add(Me.Label46)
        Me.gbInputs.Controls.Add(Me.Label41)
        Me.gbInputs.Location = New System.Drawing.Point(4, 44)
        Me.gbInputs.Name = "gbInputs"
        Me.gbInputs.Size = New System.Drawing.Size(130, 207)
        Me.gbInputs.TabIndex = 138
        Me.gbInputs.TabStop = False
        Me.gbInputs.Text = "Inputs"
        '
        'pnlIn5
        '
        Me.pnlIn5.BackColor = System.Drawing.Color.Transparent
        Me.pnlIn5.Location = New System.Drawing.Point(89, 121)
        Me.pnlIn5.Name = "pnlIn5"
        Me.pnlIn5.Size = New System.Drawing.Size(17, 19)
        Me.pnlIn5.TabIndex = 152
        '
        'pnlIn6
        '
        Me.pnlIn6.BackColor = System.Drawing.Color.Lime
        Me.pnlIn6.Location = New System.Drawing.Point(89, 146)
        Me.pnlIn6.Name = "pnlIn6"
        Me.pnlIn6.Size = New System.Drawing.Size(17, 19)
        Me.pnlIn6.TabIndex = 151
        '
        'pnlIn1
        '
        Me.pnlIn1.BackColor = System.Drawing.Color.Lime
        Me.pnlIn1.Location = New System.Drawing.Point(89, 21)
        Me.pnlIn1.Name = "pnlIn1"
        Me.pnlIn1.Size = New System.Drawing.Size(17, 19)
        Me.pnlIn1.TabIndex = 150
        '
        'pnlIn2
        '
        Me.pnlIn2.BackColor = System.Drawing.Color.Transparent
        Me.pnlIn2.Location = New System.Drawing.Point(89, 46)
        Me.pnlIn2.Name = "pnlIn2"
        Me.pnlIn2.Size = New System.Drawing.Size(17, 19)
        Me.pnlIn2.TabIndex = 149
        '
        'pnlIn3
        '
        Me.pnlIn3.BackColor = System.Drawing.Color.Lime
        Me.pnlIn3.Location = New System.Drawing.Point(89, 71)
        Me.pnlIn3.Name = "pnlIn3"
        Me.pnlIn3.Size = New System.Drawing.Size(17, 19)
        Me.pnlIn3.TabIndex = 148
        '
        'pnlIn4
        '
        Me.pnlIn4.BackColor = System.Drawing.Color.Transparent
        Me.pnlIn4.Location = New System.Drawing.Point(89, 96)
        Me.pnlIn4.Name = "pnlIn4"
        Me.pnlIn4.Size = New System.Drawing.Size(17, 19)
        Me.pnlIn4.TabIndex = 147
        '
        'MaskIn
        '
        Me.MaskIn.Location = New System.Drawing.Point(90, 183)
        Me.MaskIn.Name = "MaskIn"
        Me.MaskIn.Size = New System.Drawing.Size(37, 23)
        Me.MaskIn.TabIndex = 146
        '
        'btnTestInput
        '
        Me.btnTestInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestInput.Location = New System.Drawing.Point(-1, 183)
        Me.btnTestInput.Name = "btnTestInput"
        Me.btnTestInput.Size = New System.Drawing.Size(91, 25)
        Me.btnTestInput.TabIndex = 145
        Me.btnTestInput.Text = "Set Inputs"
        Me.btnTestInput.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Enabled = False
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(32, 150)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 16)
        Me.Label31.TabIndex = 112
        Me.Label31.Text = "Input 6"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Enabled = False
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(32, 122)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(46, 16)
        Me.Label32.TabIndex = 111
        Me.Label32.Text = "Input 5"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Enabled = False
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(32, 97)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 16)
        Me.Label35.TabIndex = 110
        Me.Label35.Text = "Input 4"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Enabled = False
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(32, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 16)
        Me.Label47.TabIndex = 106
        Me.Label47.Text = "Input 3"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Enabled = False
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(32, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 16)
        Me.Label46.TabIndex = 105
        Me.Label46.Text = "Input 2"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Enabled = False
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(32, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 16)
        Me.Label41.TabIndex = 104
        Me.Label41.Text = "Input 1"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbOutputs
        '
        Me.gbOutputs.Controls.Add(Me.pnlOut5)
        Me.gbOutputs.Controls.Add(Me.pnlOut6)
        Me.gbOutputs.Controls.Add(Me.pnlOut1)
        Me.gbOutputs.Controls.Add(Me.pnlOut2)
        Me.gbOutputs.Controls.Add(Me.pnlOut3)
        Me.gbOutputs.Controls.Add(Me.pnlOut4)
        Me.gbOutputs.Controls.Add(Me.MaskOut)
        Me.gbOutputs.Controls.Add(Me.btnTestOutput)
        Me.gbOutputs.Controls.Add(Me.Label49)
        Me.gbOutputs.Controls.Add(Me.Label45)
        Me.gbOutputs.Controls.Add(Me.Label42)
        Me.gbOutputs.Controls.Add(Me.Label40)
        Me.gbOutputs.Controls.Add(Me.Label39)
        Me.gbOutputs.Controls.Add(Me.Label36)
        Me.gbOutputs.Location = New System.Drawing.Point(145, 44)
        Me.gbOutputs.Name = "gbOutputs"
        Me.gbOutputs.Size = New System.Drawing.Size(127, 214)
        Me.gbOutputs.TabIndex = 136
        Me.gbOutputs.TabStop = False
        Me.gbOutputs.Text = "Outputs"
        '
        'pnlOut5
        '
        Me.pnlOut5.BackColor = System.Drawing.Color.Transparent
        Me.pnlOut5.Location = New System.Drawing.Point(89, 121)
        Me.pnlOut5.Name = "pnlOut5"
        Me.pnlOut5.Size = New System.Drawing.Size(17, 19)
        Me.pnlOut5.TabIndex = 158
        '
        'pnlOut6
        '
        Me.pnlOut6.BackColor = System.Drawing.Color.Transparent
        Me.pnlOut6.Location = New System.Drawing.Point(89, 146)
        Me.pnlOut6.Name = "pnlOut6"
        Me.pnlOut6.Size = New System.Drawing.Size(17, 19)
        Me.pnlOut6.TabIndex = 157
        '
        'pnlOut1
        '
        Me.pnlOut1.BackColor = System.Drawing.Color.Transparent
        Me.pnlOut1.Location = New System.Drawing.Point(89, 21)
        Me.pnlOut1.Name = "pnlOut1"
        Me.pnlOut1.Size = New System.Drawing.Size(17, 19)
        Me.pnlOut1.TabIndex = 156
        '
        'pnlOut2
        '
        Me.pnlOut2.BackColor = System.Drawing.Color.Transparent
        Me.pnlOut2.Location = New System.Drawing.Point(89, 46)
        Me.pnlOut2.Name = "pnlOut2"
        Me.pnlOut2.Size = New System.Drawing.Size(17, 19)
        Me.pnlOut2.TabIndex = 155
        '
        'pnlOut3
        '
        Me.pnlOut3.BackColor = System.Drawing.Color.Transparent
        Me.pnlOut3.Location = New System.Drawing.Point(89, 71)
        Me.pnlOut3.Name = "pnlOut3"
        Me.pnlOut3.Size = New System.Drawing.Size(17, 19)
        Me.pnlOut3.TabIndex = 154
        '
        'pnlOut4
        '
        Me.pnlOut4.BackColor = System.Drawing.Color.Transparent
        Me.pnlOut4.Location = New System.Drawing.Point(89, 96)
        Me.pnlOut4.Name = "pnlOut4"
        Me.pnlOut4.Size = New System.Drawing.Size(17, 19)
        Me.pnlOut4.TabIndex = 153
        '
        'MaskOut
        '
        Me.MaskOut.Location = New System.Drawing.Point(89, 185)
        Me.MaskOut.Name = "MaskOut"
        Me.MaskOut.Size = New System.Drawing.Size(36, 23)
        Me.MaskOut.TabIndex = 148
        '
        'btnTestOutput
        '
        Me.btnTestOutput.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestOutput.Location = New System.Drawing.Point(-2, 183)
        Me.btnTestOutput.Name = "btnTestOutput"
        Me.btnTestOutput.Size = New System.Drawing.Size(91, 25)
        Me.btnTestOutput.TabIndex = 147
        Me.btnTestOutput.Text = "Set Status"
        Me.btnTestOutput.UseVisualStyleBackColor = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Enabled = False
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(29, 148)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 16)
        Me.Label49.TabIndex = 125
        Me.Label49.Text = "Output 6"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Enabled = False
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(29, 123)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 16)
        Me.Label45.TabIndex = 123
        Me.Label45.Text = "Output 5"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Enabled = False
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(29, 98)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 16)
        Me.Label42.TabIndex = 121
        Me.Label42.Text = "Output 4"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Enabled = False
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(29, 73)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 16)
        Me.Label40.TabIndex = 119
        Me.Label40.Text = "Output 3"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Enabled = False
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(29, 48)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 16)
        Me.Label39.TabIndex = 117
        Me.Label39.Text = "Output 2"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Enabled = False
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(29, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 16)
        Me.Label36.TabIndex = 115
        Me.Label36.Text = "Output 1"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(283, 232)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(48, 17)
        Me.Label69.TabIndex = 135
        Me.Label69.Text = "Status"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(421, 233)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(48, 17)
        Me.Label68.TabIndex = 134
        Me.Label68.Text = "Fehler"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.White
        Me.lblStatus.Enabled = False
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(342, 231)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(36, 15)
        Me.lblStatus.TabIndex = 133
        Me.lblStatus.Text = "0"
        '
        'lblFehlercode
        '
        Me.lblFehlercode.BackColor = System.Drawing.Color.White
        Me.lblFehlercode.Enabled = False
        Me.lblFehlercode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFehlercode.Location = New System.Drawing.Point(479, 234)
        Me.lblFehlercode.Name = "lblFehlercode"
        Me.lblFehlercode.Size = New System.Drawing.Size(36, 15)
        Me.lblFehlercode.TabIndex = 131
        Me.lblFehlercode.Text = "0"
        '
        'lblVentilIst
        '
        Me.lblVentilIst.AutoSize = True
        Me.lblVentilIst.BackColor = System.Drawing.Color.Azure
        Me.lblVentilIst.Location = New System.Drawing.Point(535, 94)
        Me.lblVentilIst.Name = "lblVentilIst"
        Me.lblVentilIst.Size = New System.Drawing.Size(20, 17)
        Me.lblVentilIst.TabIndex = 129
        Me.lblVentilIst.Text = "..."
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(482, 94)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 17)
        Me.Label58.TabIndex = 128
        Me.Label58.Text = "..."
        '
        'pnlLuft4
        '
        Me.pnlLuft4.BackColor = System.Drawing.Color.White
        Me.pnlLuft4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlLuft4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLuft4.Controls.Add(Me.udSoll4)
        Me.pnlLuft4.Controls.Add(Me.lblLuft4Ist)
        Me.pnlLuft4.Controls.Add(Me.Label62)
        Me.pnlLuft4.Controls.Add(Me.Label63)
        Me.pnlLuft4.Controls.Add(Me.picLuefter4)
        Me.pnlLuft4.Controls.Add(Me.Label67)
        Me.pnlLuft4.Location = New System.Drawing.Point(405, 264)
        Me.pnlLuft4.Name = "pnlLuft4"
        Me.pnlLuft4.Size = New System.Drawing.Size(127, 79)
        Me.pnlLuft4.TabIndex = 123
        '
        'udSoll4
        '
        Me.udSoll4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.udSoll4.Location = New System.Drawing.Point(73, 45)
        Me.udSoll4.Name = "udSoll4"
        Me.udSoll4.Size = New System.Drawing.Size(49, 21)
        Me.udSoll4.TabIndex = 142
        Me.udSoll4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblLuft4Ist
        '
        Me.lblLuft4Ist.AutoSize = True
        Me.lblLuft4Ist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLuft4Ist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLuft4Ist.Location = New System.Drawing.Point(85, 30)
        Me.lblLuft4Ist.Name = "lblLuft4Ist"
        Me.lblLuft4Ist.Size = New System.Drawing.Size(16, 16)
        Me.lblLuft4Ist.TabIndex = 123
        Me.lblLuft4Ist.Text = "0"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(43, 47)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 17)
        Me.Label62.TabIndex = 122
        Me.Label62.Text = "Soll"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(48, 30)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 17)
        Me.Label63.TabIndex = 121
        Me.Label63.Text = "Ist"
        '
        'picLuefter4
        '
        Me.picLuefter4.Image = CType(resources.GetObject("picLuefter4.Image"), System.Drawing.Image)
        Me.picLuefter4.Location = New System.Drawing.Point(4, 30)
        Me.picLuefter4.Name = "picLuefter4"
        Me.picLuefter4.Size = New System.Drawing.Size(32, 32)
        Me.picLuefter4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLuefter4.TabIndex = 120
        Me.picLuefter4.TabStop = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(15, 3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(65, 17)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Lüfter 4"
        '
        'pnlLuft3
        '
        Me.pnlLuft3.BackColor = System.Drawing.Color.White
        Me.pnlLuft3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlLuft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLuft3.Controls.Add(Me.udSoll3)
        Me.pnlLuft3.Controls.Add(Me.lblLuft3Ist)
        Me.pnlLuft3.Controls.Add(Me.Label64)
        Me.pnlLuft3.Controls.Add(Me.Label65)
        Me.pnlLuft3.Controls.Add(Me.picLuefter3)
        Me.pnlLuft3.Controls.Add(Me.Label66)
        Me.pnlLuft3.Location = New System.Drawing.Point(272, 264)
        Me.pnlLuft3.Name = "pnlLuft3"
        Me.pnlLuft3.Size = New System.Drawing.Size(127, 79)
        Me.pnlLuft3.TabIndex = 122
        '
        'udSoll3
        '
        Me.udSoll3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.udSoll3.Location = New System.Drawing.Point(73, 45)
        Me.udSoll3.Name = "udSoll3"
        Me.udSoll3.Size = New System.Drawing.Size(49, 21)
        Me.udSoll3.TabIndex = 142
        Me.udSoll3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblLuft3Ist
        '
        Me.lblLuft3Ist.AutoSize = True
        Me.lblLuft3Ist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLuft3Ist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLuft3Ist.Location = New System.Drawing.Point(85, 30)
        Me.lblLuft3Ist.Name = "lblLuft3Ist"
        Me.lblLuft3Ist.Size = New System.Drawing.Size(16, 16)
        Me.lblLuft3Ist.TabIndex = 123
        Me.lblLuft3Ist.Text = "0"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(43, 47)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(31, 17)
        Me.Label64.TabIndex = 122
        Me.Label64.Text = "Soll"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(48, 30)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(22, 17)
        Me.Label65.TabIndex = 121
        Me.Label65.Text = "Ist"
        '
        'picLuefter3
        '
        Me.picLuefter3.Image = CType(resources.GetObject("picLuefter3.Image"), System.Drawing.Image)
        Me.picLuefter3.Location = New System.Drawing.Point(4, 30)
        Me.picLuefter3.Name = "picLuefter3"
        Me.picLuefter3.Size = New System.Drawing.Size(32, 32)
        Me.picLuefter3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLuefter3.TabIndex = 120
        Me.picLuefter3.TabStop = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(15, 3)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(65, 17)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "Lüfter 3"
        '
        'pnlLuft2
        '
        Me.pnlLuft2.BackColor = System.Drawing.Color.White
        Me.pnlLuft2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlLuft2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLuft2.Controls.Add(Me.udSoll2)
        Me.pnlLuft2.Controls.Add(Me.lblLuft2Ist)
        Me.pnlLuft2.Controls.Add(Me.Label59)
        Me.pnlLuft2.Controls.Add(Me.Label60)
        Me.pnlLuft2.Controls.Add(Me.picLuefter2)
        Me.pnlLuft2.Controls.Add(Me.Label61)
        Me.pnlLuft2.Location = New System.Drawing.Point(139, 264)
        Me.pnlLuft2.Name = "pnlLuft2"
        Me.pnlLuft2.Size = New System.Drawing.Size(127, 79)
        Me.pnlLuft2.TabIndex = 121
        '
        'udSoll2
        '
        Me.udSoll2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.udSoll2.Location = New System.Drawing.Point(73, 45)
        Me.udSoll2.Name = "udSoll2"
        Me.udSoll2.Size = New System.Drawing.Size(49, 21)
        Me.udSoll2.TabIndex = 142
        Me.udSoll2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblLuft2Ist
        '
        Me.lblLuft2Ist.AutoSize = True
        Me.lblLuft2Ist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLuft2Ist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLuft2Ist.Location = New System.Drawing.Point(85, 30)
        Me.lblLuft2Ist.Name = "lblLuft2Ist"
        Me.lblLuft2Ist.Size = New System.Drawing.Size(16, 16)
        Me.lblLuft2Ist.TabIndex = 123
        Me.lblLuft2Ist.Text = "0"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(43, 47)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(31, 17)
        Me.Label59.TabIndex = 122
        Me.Label59.Text = "Soll"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(48, 30)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(22, 17)
        Me.Label60.TabIndex = 121
        Me.Label60.Text = "Ist"
        '
        'picLuefter2
        '
        Me.picLuefter2.Image = CType(resources.GetObject("picLuefter2.Image"), System.Drawing.Image)
        Me.picLuefter2.Location = New System.Drawing.Point(4, 30)
        Me.picLuefter2.Name = "picLuefter2"
        Me.picLuefter2.Size = New System.Drawing.Size(32, 32)
        Me.picLuefter2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLuefter2.TabIndex = 120
        Me.picLuefter2.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(15, 3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 17)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "Lüfter 2"
        '
        'pnlLuft1
        '
        Me.pnlLuft1.BackColor = System.Drawing.Color.White
        Me.pnlLuft1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlLuft1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLuft1.Controls.Add(Me.udSoll1)
        Me.pnlLuft1.Controls.Add(Me.lblLuft1Ist)
        Me.pnlLuft1.Controls.Add(Me.Label56)
        Me.pnlLuft1.Controls.Add(Me.Label53)
        Me.pnlLuft1.Controls.Add(Me.picLuefter1)
        Me.pnlLuft1.Controls.Add(Me.Label52)
        Me.pnlLuft1.Location = New System.Drawing.Point(7, 264)
        Me.pnlLuft1.Name = "pnlLuft1"
        Me.pnlLuft1.Size = New System.Drawing.Size(127, 79)
        Me.pnlLuft1.TabIndex = 120
        '
        'udSoll1
        '
        Me.udSoll1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.udSoll1.Location = New System.Drawing.Point(73, 45)
        Me.udSoll1.Name = "udSoll1"
        Me.udSoll1.Size = New System.Drawing.Size(49, 21)
        Me.udSoll1.TabIndex = 141
        Me.udSoll1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblLuft1Ist
        '
        Me.lblLuft1Ist.AutoSize = True
        Me.lblLuft1Ist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLuft1Ist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLuft1Ist.Location = New System.Drawing.Point(85, 30)
        Me.lblLuft1Ist.Name = "lblLuft1Ist"
        Me.lblLuft1Ist.Size = New System.Drawing.Size(16, 16)
        Me.lblLuft1Ist.TabIndex = 123
        Me.lblLuft1Ist.Text = "0"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(43, 47)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(31, 17)
        Me.Label56.TabIndex = 122
        Me.Label56.Text = "Soll"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(48, 30)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(22, 17)
        Me.Label53.TabIndex = 121
        Me.Label53.Text = "Ist"
        '
        'picLuefter1
        '
        Me.picLuefter1.Image = CType(resources.GetObject("picLuefter1.Image"), System.Drawing.Image)
        Me.picLuefter1.Location = New System.Drawing.Point(4, 30)
        Me.picLuefter1.Name = "picLuefter1"
        Me.picLuefter1.Size = New System.Drawing.Size(32, 32)
        Me.picLuefter1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLuefter1.TabIndex = 120
        Me.picLuefter1.TabStop = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(15, 3)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 17)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "Lüfter 1"
        '
        'lblTemp2
        '
        Me.lblTemp2.AutoSize = True
        Me.lblTemp2.BackColor = System.Drawing.Color.Azure
        Me.lblTemp2.Location = New System.Drawing.Point(541, 17)
        Me.lblTemp2.Name = "lblTemp2"
        Me.lblTemp2.Size = New System.Drawing.Size(28, 17)
        Me.lblTemp2.TabIndex = 117
        Me.lblTemp2.Text = "0,0"
        '
        'lblTemp1
        '
        Me.lblTemp1.AutoSize = True
        Me.lblTemp1.BackColor = System.Drawing.Color.Azure
        Me.lblTemp1.Location = New System.Drawing.Point(382, 16)
        Me.lblTemp1.Name = "lblTemp1"
        Me.lblTemp1.Size = New System.Drawing.Size(28, 17)
        Me.lblTemp1.TabIndex = 116
        Me.lblTemp1.Text = "0,0"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(421, 17)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(112, 16)
        Me.Label51.TabIndex = 115
        Me.Label51.Text = "Temperatur 2 [°C]"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(262, 17)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(112, 16)
        Me.Label50.TabIndex = 114
        Me.Label50.Text = "Temperatur 1 [°C]"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Teal
        Me.Label38.Location = New System.Drawing.Point(14, 17)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(198, 18)
        Me.Label38.TabIndex = 103
        Me.Label38.Text = "Zentrale Controllereinheit"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Teal
        Me.Label27.Location = New System.Drawing.Point(681, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(190, 18)
        Me.Label27.TabIndex = 77
        Me.Label27.Text = "Abfrage der Anlagedaten"
        '
        'progZyklus
        '
        Me.progZyklus.ForeColor = System.Drawing.Color.Teal
        Me.progZyklus.Location = New System.Drawing.Point(735, 148)
        Me.progZyklus.MarqueeAnimationSpeed = 1000
        Me.progZyklus.Name = "progZyklus"
        Me.progZyklus.Size = New System.Drawing.Size(65, 6)
        Me.progZyklus.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.progZyklus.TabIndex = 70
        Me.progZyklus.Value = 9
        '
        'txtZykluszeit
        '
        Me.txtZykluszeit.Location = New System.Drawing.Point(902, 139)
        Me.txtZykluszeit.Name = "txtZykluszeit"
        Me.txtZykluszeit.Size = New System.Drawing.Size(26, 23)
        Me.txtZykluszeit.TabIndex = 69
        Me.txtZykluszeit.Text = "10"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(803, 142)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(93, 16)
        Me.Label26.TabIndex = 68
        Me.Label26.Text = "Lesezyklus (s)"
        '
        'btnZLesen
        '
        Me.btnZLesen.BackColor = System.Drawing.SystemColors.Control
        Me.btnZLesen.Image = CType(resources.GetObject("btnZLesen.Image"), System.Drawing.Image)
        Me.btnZLesen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnZLesen.Location = New System.Drawing.Point(806, 46)
        Me.btnZLesen.Name = "btnZLesen"
        Me.btnZLesen.Size = New System.Drawing.Size(142, 72)
        Me.btnZLesen.TabIndex = 58
        Me.btnZLesen.Text = "Cyclic reading"
        Me.btnZLesen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnZLesen.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Enabled = False
        Me.Label37.Location = New System.Drawing.Point(813, 187)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(59, 17)
        Me.Label37.TabIndex = 46
        Me.Label37.Text = "Label37"
        '
        'btn1Lesen
        '
        Me.btn1Lesen.Image = CType(resources.GetObject("btn1Lesen.Image"), System.Drawing.Image)
        Me.btn1Lesen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn1Lesen.Location = New System.Drawing.Point(684, 46)
        Me.btn1Lesen.Name = "btn1Lesen"
        Me.btn1Lesen.Size = New System.Drawing.Size(116, 72)
        Me.btn1Lesen.TabIndex = 32
        Me.btn1Lesen.Text = "1 x Lesem"
        Me.btn1Lesen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn1Lesen.UseVisualStyleBackColor = True
        '
        'tabConfig
        '
        Me.tabConfig.Controls.Add(Me.dgvParameter)
        Me.tabConfig.Controls.Add(Me.btnParamdateiSpeichern)
        Me.tabConfig.Controls.Add(Me.btnParamdateiLesen)
        Me.tabConfig.Controls.Add(Me.btnParamWrite)
        Me.tabConfig.Controls.Add(Me.btnParamRead)
        Me.tabConfig.Controls.Add(Me.btnWerkseinstellung)
        Me.tabConfig.Controls.Add(Me.pnlConfig1)
        Me.tabConfig.ImageIndex = 3
        Me.tabConfig.Location = New System.Drawing.Point(4, 54)
        Me.tabConfig.Name = "tabConfig"
        Me.tabConfig.Size = New System.Drawing.Size(1083, 422)
        Me.tabConfig.TabIndex = 3
        Me.tabConfig.Text = "Configuration"
        Me.tabConfig.UseVisualStyleBackColor = True
        '
        'dgvParameter
        '
        Me.dgvParameter.AllowUserToAddRows = False
        Me.dgvParameter.AllowUserToDeleteRows = False
        Me.dgvParameter.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.dgvParameter.BackgroundColor = System.Drawing.Color.White
        Me.dgvParameter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvParameter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvParameter.Location = New System.Drawing.Point(641, 13)
        Me.dgvParameter.Name = "dgvParameter"
        Me.dgvParameter.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToFirstHeader
        Me.dgvParameter.Size = New System.Drawing.Size(436, 372)
        Me.dgvParameter.TabIndex = 13
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column3.HeaderText = "Bezeichnung"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.ToolTipText = "Beschreibung in Werksdaten.in festgelegt"
        Me.Column3.Width = 172
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Wert"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Einstellbare Werte"
        Me.DataGridViewTextBoxColumn5.Width = 48
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Werkseinstellung"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Daten in Werksdaten.ini"
        Me.DataGridViewTextBoxColumn6.Width = 124
        '
        'btnParamdateiSpeichern
        '
        Me.btnParamdateiSpeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParamdateiSpeichern.Image = CType(resources.GetObject("btnParamdateiSpeichern.Image"), System.Drawing.Image)
        Me.btnParamdateiSpeichern.Location = New System.Drawing.Point(498, 315)
        Me.btnParamdateiSpeichern.Name = "btnParamdateiSpeichern"
        Me.btnParamdateiSpeichern.Size = New System.Drawing.Size(137, 70)
        Me.btnParamdateiSpeichern.TabIndex = 7
        Me.btnParamdateiSpeichern.Text = "Parameterdatei speichern"
        Me.btnParamdateiSpeichern.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnParamdateiSpeichern.UseVisualStyleBackColor = True
        '
        'btnParamdateiLesen
        '
        Me.btnParamdateiLesen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParamdateiLesen.Image = CType(resources.GetObject("btnParamdateiLesen.Image"), System.Drawing.Image)
        Me.btnParamdateiLesen.Location = New System.Drawing.Point(498, 239)
        Me.btnParamdateiLesen.Name = "btnParamdateiLesen"
        Me.btnParamdateiLesen.Size = New System.Drawing.Size(137, 70)
        Me.btnParamdateiLesen.TabIndex = 6
        Me.btnParamdateiLesen.Text = "Parameterdatei einlesen"
        Me.btnParamdateiLesen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnParamdateiLesen.UseVisualStyleBackColor = True
        '
        'btnParamWrite
        '
        Me.btnParamWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParamWrite.Image = CType(resources.GetObject("btnParamWrite.Image"), System.Drawing.Image)
        Me.btnParamWrite.Location = New System.Drawing.Point(498, 163)
        Me.btnParamWrite.Name = "btnParamWrite"
        Me.btnParamWrite.Size = New System.Drawing.Size(137, 70)
        Me.btnParamWrite.TabIndex = 5
        Me.btnParamWrite.Text = "Param. an Controller"
        Me.btnParamWrite.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnParamWrite.UseVisualStyleBackColor = True
        '
        'btnParamRead
        '
        Me.btnParamRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParamRead.Image = CType(resources.GetObject("btnParamRead.Image"), System.Drawing.Image)
        Me.btnParamRead.Location = New System.Drawing.Point(498, 87)
        Me.btnParamRead.Name = "btnParamRead"
        Me.btnParamRead.Size = New System.Drawing.Size(137, 70)
        Me.btnParamRead.TabIndex = 4
        Me.btnParamRead.Text = "Param. aus Controller"
        Me.btnParamRead.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnParamRead.UseVisualStyleBackColor = True
        '
        'btnWerkseinstellung
        '
        Me.btnWerkseinstellung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWerkseinstellung.Image = CType(resources.GetObject("btnWerkseinstellung.Image"), System.Drawing.Image)
        Me.btnWerkseinstellung.Location = New System.Drawing.Point(498, 11)
        Me.btnWerkseinstellung.Name = "btnWerkseinstellung"
        Me.btnWerkseinstellung.Size = New System.Drawing.Size(137, 70)
        Me.btnWerkseinstellung.TabIndex = 3
        Me.btnWerkseinstellung.Text = "Werkseinstellung"
        Me.btnWerkseinstellung.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWerkseinstellung.UseVisualStyleBackColor = True
        '
        'pnlConfig1
        '
        Me.pnlConfig1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlConfig1.Controls.Add(Me.gbUnixTime)
        Me.pnlConfig1.Controls.Add(Me.Label34)
        Me.pnlConfig1.Location = New System.Drawing.Point(20, 13)
        Me.pnlConfig1.Name = "pnlConfig1"
        Me.pnlConfig1.Size = New System.Drawing.Size(472, 372)
        Me.pnlConfig1.TabIndex = 2
        '
        'gbUnixTime
        '
        Me.gbUnixTime.Controls.Add(Me.Label70)
        Me.gbUnixTime.Controls.Add(Me.lblUnixDateTime)
        Me.gbUnixTime.Controls.Add(Me.btnTimeRead)
        Me.gbUnixTime.Controls.Add(Me.lblTimeLow)
        Me.gbUnixTime.Controls.Add(Me.lblTimeHigh)
        Me.gbUnixTime.Controls.Add(Me.btnTimeSet)
        Me.gbUnixTime.Controls.Add(Me.Label57)
        Me.gbUnixTime.Controls.Add(Me.lblAnzahlSek)
        Me.gbUnixTime.Controls.Add(Me.Label24)
        Me.gbUnixTime.Controls.Add(Me.lblHexSec)
        Me.gbUnixTime.Controls.Add(Me.Label48)
        Me.gbUnixTime.Controls.Add(Me.lblPcTime)
        Me.gbUnixTime.Controls.Add(Me.Label44)
        Me.gbUnixTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbUnixTime.Location = New System.Drawing.Point(21, 45)
        Me.gbUnixTime.Name = "gbUnixTime"
        Me.gbUnixTime.Size = New System.Drawing.Size(412, 158)
        Me.gbUnixTime.TabIndex = 128
        Me.gbUnixTime.TabStop = False
        Me.gbUnixTime.Text = " Unix-Time "
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(11, 106)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(108, 16)
        Me.Label70.TabIndex = 140
        Me.Label70.Text = "Zurückgerechnet"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUnixDateTime
        '
        Me.lblUnixDateTime.AutoSize = True
        Me.lblUnixDateTime.Location = New System.Drawing.Point(124, 106)
        Me.lblUnixDateTime.Name = "lblUnixDateTime"
        Me.lblUnixDateTime.Size = New System.Drawing.Size(91, 17)
        Me.lblUnixDateTime.TabIndex = 139
        Me.lblUnixDateTime.Text = "Controllerzeit"
        '
        'btnTimeRead
        '
        Me.btnTimeRead.BackColor = System.Drawing.Color.White
        Me.btnTimeRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimeRead.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTimeRead.ImageIndex = 6
        Me.btnTimeRead.ImageList = Me.ImageList1
        Me.btnTimeRead.Location = New System.Drawing.Point(282, 12)
        Me.btnTimeRead.Name = "btnTimeRead"
        Me.btnTimeRead.Size = New System.Drawing.Size(110, 65)
        Me.btnTimeRead.TabIndex = 138
        Me.btnTimeRead.Text = "Zeit lesen"
        Me.btnTimeRead.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTimeRead.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Upload48.ico")
        Me.ImageList1.Images.SetKeyName(1, "ModCabel.gif")
        Me.ImageList1.Images.SetKeyName(2, "Mess48.ico")
        Me.ImageList1.Images.SetKeyName(3, "Settings.gif")
        Me.ImageList1.Images.SetKeyName(4, "Down.ico")
        Me.ImageList1.Images.SetKeyName(5, "Forward.ico")
        Me.ImageList1.Images.SetKeyName(6, "Backward.ico")
        '
        'lblTimeLow
        '
        Me.lblTimeLow.AutoSize = True
        Me.lblTimeLow.Location = New System.Drawing.Point(200, 83)
        Me.lblTimeLow.Name = "lblTimeLow"
        Me.lblTimeLow.Size = New System.Drawing.Size(40, 17)
        Me.lblTimeLow.TabIndex = 137
        Me.lblTimeLow.Tag = " "
        Me.lblTimeLow.Text = "0000"
        '
        'lblTimeHigh
        '
        Me.lblTimeHigh.AutoSize = True
        Me.lblTimeHigh.Location = New System.Drawing.Point(158, 83)
        Me.lblTimeHigh.Name = "lblTimeHigh"
        Me.lblTimeHigh.Size = New System.Drawing.Size(40, 17)
        Me.lblTimeHigh.TabIndex = 136
        Me.lblTimeHigh.Tag = " "
        Me.lblTimeHigh.Text = "0000"
        '
        'btnTimeSet
        '
        Me.btnTimeSet.BackColor = System.Drawing.Color.White
        Me.btnTimeSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimeSet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTimeSet.ImageIndex = 5
        Me.btnTimeSet.ImageList = Me.ImageList1
        Me.btnTimeSet.Location = New System.Drawing.Point(282, 87)
        Me.btnTimeSet.Name = "btnTimeSet"
        Me.btnTimeSet.Size = New System.Drawing.Size(110, 65)
        Me.btnTimeSet.TabIndex = 135
        Me.btnTimeSet.Text = "Zeit stellen"
        Me.btnTimeSet.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTimeSet.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(74, 35)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(78, 16)
        Me.Label57.TabIndex = 134
        Me.Label57.Text = "Anzahl Sek."
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAnzahlSek
        '
        Me.lblAnzahlSek.AutoSize = True
        Me.lblAnzahlSek.Location = New System.Drawing.Point(156, 35)
        Me.lblAnzahlSek.Name = "lblAnzahlSek"
        Me.lblAnzahlSek.Size = New System.Drawing.Size(40, 17)
        Me.lblAnzahlSek.TabIndex = 133
        Me.lblAnzahlSek.Tag = " "
        Me.lblAnzahlSek.Text = "0000"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(103, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 16)
        Me.Label24.TabIndex = 132
        Me.Label24.Text = "in Hex"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHexSec
        '
        Me.lblHexSec.AutoSize = True
        Me.lblHexSec.Location = New System.Drawing.Point(156, 57)
        Me.lblHexSec.Name = "lblHexSec"
        Me.lblHexSec.Size = New System.Drawing.Size(84, 17)
        Me.lblHexSec.TabIndex = 131
        Me.lblHexSec.Text = "PC-Hex-Zeit"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(103, 11)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(52, 16)
        Me.Label48.TabIndex = 130
        Me.Label48.Text = "PC-Zeit"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPcTime
        '
        Me.lblPcTime.AutoSize = True
        Me.lblPcTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPcTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPcTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPcTime.Location = New System.Drawing.Point(159, 11)
        Me.lblPcTime.Name = "lblPcTime"
        Me.lblPcTime.Size = New System.Drawing.Size(32, 18)
        Me.lblPcTime.TabIndex = 129
        Me.lblPcTime.Text = "Zeit"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Enabled = False
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 82)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(147, 16)
        Me.Label44.TabIndex = 127
        Me.Label44.Text = "Gelesene Controllerzeit"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Teal
        Me.Label34.Location = New System.Drawing.Point(18, 11)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(108, 18)
        Me.Label34.TabIndex = 104
        Me.Label34.Text = "Einstellungen"
        '
        'timMonitor
        '
        Me.timMonitor.Interval = 1000
        '
        'ofdParamFile
        '
        Me.ofdParamFile.FileName = "*.*"
        Me.ofdParamFile.Filter = "Param-Datei|*.par|Alle Dateien|*.*"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 999
        '
        'sblMeldung
        '
        Me.sblMeldung.AutoSize = False
        Me.sblMeldung.Name = "sblMeldung"
        Me.sblMeldung.Size = New System.Drawing.Size(920, 17)
        Me.sblMeldung.Spring = True
        Me.sblMeldung.Text = "Meldung"
        Me.sblMeldung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sbrStatus
        '
        Me.sbrStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sblMeldung, Me.sblConn, Me.sblDauer, Me.ToolStripStatusLabel1, Me.sblZeit})
        Me.sbrStatus.Location = New System.Drawing.Point(0, 726)
        Me.sbrStatus.Name = "sbrStatus"
        Me.sbrStatus.Size = New System.Drawing.Size(1105, 22)
        Me.sbrStatus.TabIndex = 16
        Me.sbrStatus.Text = "StatusStrip1"
        '
        'sblConn
        '
        Me.sblConn.Name = "sblConn"
        Me.sblConn.Size = New System.Drawing.Size(65, 17)
        Me.sblConn.Text = "Connected"
        '
        'sblDauer
        '
        Me.sblDauer.AutoSize = False
        Me.sblDauer.BackColor = System.Drawing.Color.PeachPuff
        Me.sblDauer.Name = "sblDauer"
        Me.sblDauer.Size = New System.Drawing.Size(42, 17)
        Me.sblDauer.Text = "Dauer"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(63, 17)
        Me.ToolStripStatusLabel1.Text = "          Time"
        '
        'sblZeit
        '
        Me.sblZeit.AutoSize = False
        Me.sblZeit.BackColor = System.Drawing.Color.White
        Me.sblZeit.Name = "sblZeit"
        Me.sblZeit.Size = New System.Drawing.Size(60, 17)
        Me.sblZeit.Text = "Zeit"
        '
        'timLogbuch
        '
        Me.timLogbuch.Interval = 1000
        '
        'lblE9
        '
        Me.lblE9.AutoSize = True
        Me.lblE9.Enabled = False
        Me.lblE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE9.Location = New System.Drawing.Point(0, 155)
        Me.lblE9.Name = "lblE9"
        Me.lblE9.Size = New System.Drawing.Size(35, 16)
        Me.lblE9.TabIndex = 130
        Me.lblE9.Text = "EEP"
        Me.lblE9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1105, 748)
        Me.Controls.Add(Me.Tab)
        Me.Controls.Add(Me.pnlTerm)
        Me.Controls.Add(Me.pnlComm)
        Me.Controls.Add(Me.sbrStatus)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStart"
        Me.Text = "IT-Cooling V0.1"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlComm.ResumeLayout(False)
        Me.pnlComm.PerformLayout()
        CType(Me.picOpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTerm.ResumeLayout(False)
        Me.pnlTerm.PerformLayout()
        Me.Tab.ResumeLayout(False)
        Me.tabStart.ResumeLayout(False)
        Me.tabStart.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDirect.ResumeLayout(False)
        Me.pnlDirectRelais.ResumeLayout(False)
        Me.pnlDirectRelais.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgvDataDezimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDataRec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDirectSende.ResumeLayout(False)
        Me.pnlDirectSende.PerformLayout()
        CType(Me.udZyklus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDataSend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.ntxtAnzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ntxtStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ntxtAdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMon.ResumeLayout(False)
        Me.pnlMonitor.ResumeLayout(False)
        Me.pnlMonitor.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.picUnit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.picUnit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.picUnit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.picUnit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gbError.ResumeLayout(False)
        Me.gbError.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.udSollValve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDeviceStatus.ResumeLayout(False)
        Me.gbDeviceStatus.PerformLayout()
        Me.gbInputs.ResumeLayout(False)
        Me.gbInputs.PerformLayout()
        Me.gbOutputs.ResumeLayout(False)
        Me.gbOutputs.PerformLayout()
        Me.pnlLuft4.ResumeLayout(False)
        Me.pnlLuft4.PerformLayout()
        CType(Me.udSoll4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLuefter4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLuft3.ResumeLayout(False)
        Me.pnlLuft3.PerformLayout()
        CType(Me.udSoll3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLuefter3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLuft2.ResumeLayout(False)
        Me.pnlLuft2.PerformLayout()
        CType(Me.udSoll2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLuefter2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLuft1.ResumeLayout(False)
        Me.pnlLuft1.PerformLayout()
        CType(Me.udSoll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLuefter1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabConfig.ResumeLayout(False)
        CType(Me.dgvParameter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlConfig1.ResumeLayout(False)
        Me.pnlConfig1.PerformLayout()
        Me.gbUnixTime.ResumeLayout(False)
        Me.gbUnixTime.PerformLayout()
        Me.sbrStatus.ResumeLayout(False)
        Me.sbrStatus.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
