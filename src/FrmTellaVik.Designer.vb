Partial Class FrmTellaVik
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NumeroLabel As System.Windows.Forms.Label
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim StampanteLabel As System.Windows.Forms.Label
        Dim ColonneLabel As System.Windows.Forms.Label
        Dim CaratteriLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTellaVik))
        Me.BtuTuttiFile = New System.Windows.Forms.Button()
        Me.PrtDocumento = New System.Drawing.Printing.PrintDocument()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RipristinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtuChiudi = New System.Windows.Forms.Button()
        Me.TimerVal = New System.Windows.Forms.NumericUpDown()
        Me.ConfiguraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TellavikdbDataSet = New TellaVik.tellavikdbDataSet()
        Me.BtuTimer = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtuRearmServer = New System.Windows.Forms.Button()
        Me.BtuSetUp = New System.Windows.Forms.Button()
        Me.LstFile = New System.Windows.Forms.ListBox()
        Me.TxtFile = New System.Windows.Forms.TextBox()
        Me.TxtScontrino = New System.Windows.Forms.TextBox()
        Me.BtuInviaFile = New System.Windows.Forms.Button()
        Me.LblPercorso = New System.Windows.Forms.Label()
        Me.TxtRisposta = New System.Windows.Forms.TextBox()
        Me.PnlResponse = New System.Windows.Forms.Panel()
        Me.GrpInfo = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtuStampa = New System.Windows.Forms.Button()
        Me.BtuCancellaFile = New System.Windows.Forms.Button()
        Me.LblNomeFile = New System.Windows.Forms.Label()
        Me.Lbltotale = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lbldata = New System.Windows.Forms.Label()
        Me.Lblprogressivo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtuResponseChiudi = New System.Windows.Forms.Button()
        Me.GrpBoxInfo = New System.Windows.Forms.GroupBox()
        Me.Lblindirizzo = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LblidFiscale = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LblContratto = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblVersioneCanale = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LblDocumentiXml = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LblDataScadenza = New System.Windows.Forms.Label()
        Me.LblDataOraServer = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtCodiceIva = New System.Windows.Forms.TextBox()
        Me.CodiciIvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrpBox = New System.Windows.Forms.GroupBox()
        Me.BtuVediInvio = New System.Windows.Forms.Button()
        Me.BtuInfo = New System.Windows.Forms.Button()
        Me.NumeratoreVal = New System.Windows.Forms.NumericUpDown()
        Me.BtuNumeratore = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblPartitaIva = New System.Windows.Forms.Label()
        Me.LblDenominazione = New System.Windows.Forms.Label()
        Me.LblApiKey = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LblRigheScontrino = New System.Windows.Forms.TextBox()
        Me.LblPrefisso = New System.Windows.Forms.Label()
        Me.LblServices = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.NotifyIcon2 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.StampanteTextBox = New System.Windows.Forms.TextBox()
        Me.ColonneTextBox = New System.Windows.Forms.TextBox()
        Me.CaratteriTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtuPreStampa = New System.Windows.Forms.Button()
        Me.PrtPreview = New System.Windows.Forms.PrintPreviewDialog()
        Me.LblDescrizione = New System.Windows.Forms.Label()
        Me.Lblcap = New System.Windows.Forms.Label()
        Me.LblLocalita = New System.Windows.Forms.Label()
        Me.LblProvincia = New System.Windows.Forms.Label()
        Me.LblCortesia = New System.Windows.Forms.Label()
        Me.LblCortesia1 = New System.Windows.Forms.Label()
        Me.LblColonne = New System.Windows.Forms.Label()
        Me.LblCaratteri = New System.Windows.Forms.Label()
        Me.LblVia = New System.Windows.Forms.Label()
        Me.LblNumeratore = New System.Windows.Forms.Label()
        Me.DbGridRigheScontrino = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDScontrinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NScontrinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IvaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrezzoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantitaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RigheScontrinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbGridTestaScontrino = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProgressivoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDScontrinoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NScontrinoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiCuiIvaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContanteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RestoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LotteriaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NonRiscossoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MessaggiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElettronicoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestaScontrinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LblTotaleIva = New System.Windows.Forms.Label()
        Me.PrtErrore = New System.Drawing.Printing.PrintDocument()
        Me.PrtOpen = New System.Drawing.Printing.PrintDocument()
        Me.PrtRicevuta = New System.Drawing.Printing.PrintDocument()
        Me.GrpBoxStampa = New System.Windows.Forms.GroupBox()
        Me.GrpBoxIntestazione = New System.Windows.Forms.GroupBox()
        Me.GrpboxScontrino = New System.Windows.Forms.GroupBox()
        Me.GrpBoxAzienda = New System.Windows.Forms.GroupBox()
        Me.ConfiguraTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.configuraTableAdapter()
        Me.TableAdapterManager = New TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager()
        Me.CodiciIvaTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.CodiciIvaTableAdapter()
        Me.RigheScontrinoTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.RigheScontrinoTableAdapter()
        Me.ScontrinoTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.scontrinoTableAdapter()
        Me.TestaScontrinoTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.TestaScontrinoTableAdapter()
        Me.ScontrinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblVersione = New System.Windows.Forms.Label()
        NumeroLabel = New System.Windows.Forms.Label()
        CodiceLabel = New System.Windows.Forms.Label()
        StampanteLabel = New System.Windows.Forms.Label()
        ColonneLabel = New System.Windows.Forms.Label()
        CaratteriLabel = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.TimerVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellavikdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlResponse.SuspendLayout()
        Me.GrpInfo.SuspendLayout()
        Me.GrpBoxInfo.SuspendLayout()
        CType(Me.CodiciIvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBox.SuspendLayout()
        CType(Me.NumeratoreVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DbGridRigheScontrino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RigheScontrinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbGridTestaScontrino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TestaScontrinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBoxStampa.SuspendLayout()
        Me.GrpBoxIntestazione.SuspendLayout()
        Me.GrpboxScontrino.SuspendLayout()
        Me.GrpBoxAzienda.SuspendLayout()
        CType(Me.ScontrinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumeroLabel
        '
        NumeroLabel.AutoSize = True
        NumeroLabel.Location = New System.Drawing.Point(32, 239)
        NumeroLabel.Name = "NumeroLabel"
        NumeroLabel.Size = New System.Drawing.Size(62, 13)
        NumeroLabel.TabIndex = 23
        NumeroLabel.Text = "Numeratore"
        '
        'CodiceLabel
        '
        CodiceLabel.AutoSize = True
        CodiceLabel.Location = New System.Drawing.Point(20, 78)
        CodiceLabel.Name = "CodiceLabel"
        CodiceLabel.Size = New System.Drawing.Size(61, 13)
        CodiceLabel.TabIndex = 37
        CodiceLabel.Text = "Codice Iva:"
        CodiceLabel.Visible = False
        '
        'StampanteLabel
        '
        StampanteLabel.AutoSize = True
        StampanteLabel.Location = New System.Drawing.Point(16, 31)
        StampanteLabel.Name = "StampanteLabel"
        StampanteLabel.Size = New System.Drawing.Size(61, 13)
        StampanteLabel.TabIndex = 38
        StampanteLabel.Text = "Stampante:"
        '
        'ColonneLabel
        '
        ColonneLabel.AutoSize = True
        ColonneLabel.Location = New System.Drawing.Point(247, 31)
        ColonneLabel.Name = "ColonneLabel"
        ColonneLabel.Size = New System.Drawing.Size(49, 13)
        ColonneLabel.TabIndex = 39
        ColonneLabel.Text = "Colonne:"
        '
        'CaratteriLabel
        '
        CaratteriLabel.AutoSize = True
        CaratteriLabel.Location = New System.Drawing.Point(358, 31)
        CaratteriLabel.Name = "CaratteriLabel"
        CaratteriLabel.Size = New System.Drawing.Size(49, 13)
        CaratteriLabel.TabIndex = 40
        CaratteriLabel.Text = "Caratteri:"
        '
        'BtuTuttiFile
        '
        Me.BtuTuttiFile.Location = New System.Drawing.Point(32, 12)
        Me.BtuTuttiFile.Name = "BtuTuttiFile"
        Me.BtuTuttiFile.Size = New System.Drawing.Size(72, 26)
        Me.BtuTuttiFile.TabIndex = 0
        Me.BtuTuttiFile.Text = "Tutti i file"
        Me.BtuTuttiFile.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(131, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "File da elaborare"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem, Me.RipristinaToolStripMenuItem, Me.StopToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(134, 70)
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'RipristinaToolStripMenuItem
        '
        Me.RipristinaToolStripMenuItem.Name = "RipristinaToolStripMenuItem"
        Me.RipristinaToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.RipristinaToolStripMenuItem.Text = "Ripristina"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.StopToolStripMenuItem.Text = "Stop Server"
        '
        'BtuChiudi
        '
        Me.BtuChiudi.Location = New System.Drawing.Point(170, 269)
        Me.BtuChiudi.Name = "BtuChiudi"
        Me.BtuChiudi.Size = New System.Drawing.Size(63, 23)
        Me.BtuChiudi.TabIndex = 7
        Me.BtuChiudi.Text = "Chiudi"
        Me.BtuChiudi.UseVisualStyleBackColor = True
        '
        'TimerVal
        '
        Me.TimerVal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguraBindingSource, "tempo", True))
        Me.TimerVal.Location = New System.Drawing.Point(94, 206)
        Me.TimerVal.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.TimerVal.Name = "TimerVal"
        Me.TimerVal.Size = New System.Drawing.Size(54, 20)
        Me.TimerVal.TabIndex = 8
        Me.TimerVal.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ConfiguraBindingSource
        '
        Me.ConfiguraBindingSource.DataMember = "configura"
        Me.ConfiguraBindingSource.DataSource = Me.TellavikdbDataSet
        '
        'TellavikdbDataSet
        '
        Me.TellavikdbDataSet.DataSetName = "tellavikdbDataSet"
        Me.TellavikdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtuTimer
        '
        Me.BtuTimer.Location = New System.Drawing.Point(171, 206)
        Me.BtuTimer.Name = "BtuTimer"
        Me.BtuTimer.Size = New System.Drawing.Size(64, 24)
        Me.BtuTimer.TabIndex = 9
        Me.BtuTimer.Text = "Conferma"
        Me.BtuTimer.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Secondi"
        '
        'BtuRearmServer
        '
        Me.BtuRearmServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtuRearmServer.Location = New System.Drawing.Point(32, 132)
        Me.BtuRearmServer.Name = "BtuRearmServer"
        Me.BtuRearmServer.Size = New System.Drawing.Size(202, 59)
        Me.BtuRearmServer.TabIndex = 11
        Me.BtuRearmServer.Text = "Attiva Server "
        Me.BtuRearmServer.UseVisualStyleBackColor = True
        '
        'BtuSetUp
        '
        Me.BtuSetUp.Location = New System.Drawing.Point(35, 269)
        Me.BtuSetUp.Name = "BtuSetUp"
        Me.BtuSetUp.Size = New System.Drawing.Size(75, 23)
        Me.BtuSetUp.TabIndex = 12
        Me.BtuSetUp.Text = "SetUp"
        Me.BtuSetUp.UseVisualStyleBackColor = True
        '
        'LstFile
        '
        Me.LstFile.FormattingEnabled = True
        Me.LstFile.Location = New System.Drawing.Point(33, 44)
        Me.LstFile.Name = "LstFile"
        Me.LstFile.Size = New System.Drawing.Size(201, 82)
        Me.LstFile.TabIndex = 13
        '
        'TxtFile
        '
        Me.TxtFile.Location = New System.Drawing.Point(264, 44)
        Me.TxtFile.Multiline = True
        Me.TxtFile.Name = "TxtFile"
        Me.TxtFile.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtFile.Size = New System.Drawing.Size(285, 221)
        Me.TxtFile.TabIndex = 14
        '
        'TxtScontrino
        '
        Me.TxtScontrino.Location = New System.Drawing.Point(572, 44)
        Me.TxtScontrino.Multiline = True
        Me.TxtScontrino.Name = "TxtScontrino"
        Me.TxtScontrino.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtScontrino.Size = New System.Drawing.Size(299, 221)
        Me.TxtScontrino.TabIndex = 15
        '
        'BtuInviaFile
        '
        Me.BtuInviaFile.Location = New System.Drawing.Point(308, 271)
        Me.BtuInviaFile.Name = "BtuInviaFile"
        Me.BtuInviaFile.Size = New System.Drawing.Size(126, 33)
        Me.BtuInviaFile.TabIndex = 16
        Me.BtuInviaFile.Text = "Invia File"
        Me.BtuInviaFile.UseVisualStyleBackColor = True
        '
        'LblPercorso
        '
        Me.LblPercorso.AutoSize = True
        Me.LblPercorso.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "percorso", True))
        Me.LblPercorso.Location = New System.Drawing.Point(222, 19)
        Me.LblPercorso.Name = "LblPercorso"
        Me.LblPercorso.Size = New System.Drawing.Size(126, 13)
        Me.LblPercorso.TabIndex = 17
        Me.LblPercorso.Text = "Percorso non configurato"
        '
        'TxtRisposta
        '
        Me.TxtRisposta.Location = New System.Drawing.Point(524, 278)
        Me.TxtRisposta.Multiline = True
        Me.TxtRisposta.Name = "TxtRisposta"
        Me.TxtRisposta.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtRisposta.Size = New System.Drawing.Size(347, 73)
        Me.TxtRisposta.TabIndex = 18
        '
        'PnlResponse
        '
        Me.PnlResponse.Controls.Add(Me.GrpInfo)
        Me.PnlResponse.Controls.Add(Me.BtuResponseChiudi)
        Me.PnlResponse.Controls.Add(Me.GrpBoxInfo)
        Me.PnlResponse.Location = New System.Drawing.Point(253, 44)
        Me.PnlResponse.Name = "PnlResponse"
        Me.PnlResponse.Size = New System.Drawing.Size(648, 347)
        Me.PnlResponse.TabIndex = 22
        Me.PnlResponse.Visible = False
        '
        'GrpInfo
        '
        Me.GrpInfo.Controls.Add(Me.Label9)
        Me.GrpInfo.Controls.Add(Me.BtuStampa)
        Me.GrpInfo.Controls.Add(Me.BtuCancellaFile)
        Me.GrpInfo.Controls.Add(Me.LblNomeFile)
        Me.GrpInfo.Controls.Add(Me.Lbltotale)
        Me.GrpInfo.Controls.Add(Me.Label5)
        Me.GrpInfo.Controls.Add(Me.Lbldata)
        Me.GrpInfo.Controls.Add(Me.Lblprogressivo)
        Me.GrpInfo.Controls.Add(Me.Label8)
        Me.GrpInfo.Location = New System.Drawing.Point(12, 29)
        Me.GrpInfo.Name = "GrpInfo"
        Me.GrpInfo.Size = New System.Drawing.Size(616, 274)
        Me.GrpInfo.TabIndex = 17
        Me.GrpInfo.TabStop = False
        Me.GrpInfo.Text = "Esito Invio"
        Me.GrpInfo.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(57, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "progressivo"
        '
        'BtuStampa
        '
        Me.BtuStampa.Location = New System.Drawing.Point(482, 219)
        Me.BtuStampa.Name = "BtuStampa"
        Me.BtuStampa.Size = New System.Drawing.Size(83, 23)
        Me.BtuStampa.TabIndex = 40
        Me.BtuStampa.Text = "Stampa"
        Me.BtuStampa.UseVisualStyleBackColor = True
        '
        'BtuCancellaFile
        '
        Me.BtuCancellaFile.Enabled = False
        Me.BtuCancellaFile.Location = New System.Drawing.Point(360, 136)
        Me.BtuCancellaFile.Name = "BtuCancellaFile"
        Me.BtuCancellaFile.Size = New System.Drawing.Size(75, 23)
        Me.BtuCancellaFile.TabIndex = 39
        Me.BtuCancellaFile.Text = "Cancella File"
        Me.BtuCancellaFile.UseVisualStyleBackColor = True
        '
        'LblNomeFile
        '
        Me.LblNomeFile.AutoSize = True
        Me.LblNomeFile.Location = New System.Drawing.Point(61, 133)
        Me.LblNomeFile.Name = "LblNomeFile"
        Me.LblNomeFile.Size = New System.Drawing.Size(39, 13)
        Me.LblNomeFile.TabIndex = 7
        Me.LblNomeFile.Text = "Label3"
        '
        'Lbltotale
        '
        Me.Lbltotale.AutoSize = True
        Me.Lbltotale.Location = New System.Drawing.Point(168, 91)
        Me.Lbltotale.Name = "Lbltotale"
        Me.Lbltotale.Size = New System.Drawing.Size(39, 13)
        Me.Lbltotale.TabIndex = 6
        Me.Lbltotale.Text = "Label7"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(57, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "totale"
        '
        'Lbldata
        '
        Me.Lbldata.AutoSize = True
        Me.Lbldata.Location = New System.Drawing.Point(168, 64)
        Me.Lbldata.Name = "Lbldata"
        Me.Lbldata.Size = New System.Drawing.Size(41, 13)
        Me.Lbldata.TabIndex = 4
        Me.Lbldata.Text = "label24"
        '
        'Lblprogressivo
        '
        Me.Lblprogressivo.AutoSize = True
        Me.Lblprogressivo.Location = New System.Drawing.Point(168, 38)
        Me.Lblprogressivo.Name = "Lblprogressivo"
        Me.Lblprogressivo.Size = New System.Drawing.Size(45, 13)
        Me.Lblprogressivo.TabIndex = 3
        Me.Lblprogressivo.Text = "Label25"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(57, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "data"
        '
        'BtuResponseChiudi
        '
        Me.BtuResponseChiudi.Location = New System.Drawing.Point(504, 309)
        Me.BtuResponseChiudi.Name = "BtuResponseChiudi"
        Me.BtuResponseChiudi.Size = New System.Drawing.Size(75, 23)
        Me.BtuResponseChiudi.TabIndex = 1
        Me.BtuResponseChiudi.Text = "Chiudi"
        Me.BtuResponseChiudi.UseVisualStyleBackColor = True
        '
        'GrpBoxInfo
        '
        Me.GrpBoxInfo.Controls.Add(Me.Lblindirizzo)
        Me.GrpBoxInfo.Controls.Add(Me.Label12)
        Me.GrpBoxInfo.Controls.Add(Me.LblidFiscale)
        Me.GrpBoxInfo.Controls.Add(Me.Label11)
        Me.GrpBoxInfo.Controls.Add(Me.Label10)
        Me.GrpBoxInfo.Controls.Add(Me.LblContratto)
        Me.GrpBoxInfo.Controls.Add(Me.Label13)
        Me.GrpBoxInfo.Controls.Add(Me.LblVersioneCanale)
        Me.GrpBoxInfo.Controls.Add(Me.Label14)
        Me.GrpBoxInfo.Controls.Add(Me.LblDocumentiXml)
        Me.GrpBoxInfo.Controls.Add(Me.Label15)
        Me.GrpBoxInfo.Controls.Add(Me.LblDataScadenza)
        Me.GrpBoxInfo.Controls.Add(Me.LblDataOraServer)
        Me.GrpBoxInfo.Controls.Add(Me.Label16)
        Me.GrpBoxInfo.Controls.Add(Me.Label17)
        Me.GrpBoxInfo.Location = New System.Drawing.Point(13, 19)
        Me.GrpBoxInfo.Name = "GrpBoxInfo"
        Me.GrpBoxInfo.Size = New System.Drawing.Size(616, 283)
        Me.GrpBoxInfo.TabIndex = 0
        Me.GrpBoxInfo.TabStop = False
        Me.GrpBoxInfo.Text = "Info"
        Me.GrpBoxInfo.Visible = False
        '
        'Lblindirizzo
        '
        Me.Lblindirizzo.AutoSize = True
        Me.Lblindirizzo.Location = New System.Drawing.Point(168, 233)
        Me.Lblindirizzo.Name = "Lblindirizzo"
        Me.Lblindirizzo.Size = New System.Drawing.Size(39, 13)
        Me.Lblindirizzo.TabIndex = 16
        Me.Lblindirizzo.Text = "Label7"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(57, 233)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "indirizzo "
        '
        'LblidFiscale
        '
        Me.LblidFiscale.AutoSize = True
        Me.LblidFiscale.Location = New System.Drawing.Point(168, 212)
        Me.LblidFiscale.Name = "LblidFiscale"
        Me.LblidFiscale.Size = New System.Drawing.Size(39, 13)
        Me.LblidFiscale.TabIndex = 14
        Me.LblidFiscale.Text = "Label7"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(57, 212)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "idFiscale "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(57, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Denominazione"
        '
        'LblContratto
        '
        Me.LblContratto.AutoSize = True
        Me.LblContratto.Location = New System.Drawing.Point(168, 152)
        Me.LblContratto.Name = "LblContratto"
        Me.LblContratto.Size = New System.Drawing.Size(39, 13)
        Me.LblContratto.TabIndex = 10
        Me.LblContratto.Text = "Label7"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(58, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Contratto"
        '
        'LblVersioneCanale
        '
        Me.LblVersioneCanale.AutoSize = True
        Me.LblVersioneCanale.Location = New System.Drawing.Point(168, 121)
        Me.LblVersioneCanale.Name = "LblVersioneCanale"
        Me.LblVersioneCanale.Size = New System.Drawing.Size(39, 13)
        Me.LblVersioneCanale.TabIndex = 8
        Me.LblVersioneCanale.Text = "Label7"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(58, 121)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Versione Canale"
        '
        'LblDocumentiXml
        '
        Me.LblDocumentiXml.AutoSize = True
        Me.LblDocumentiXml.Location = New System.Drawing.Point(168, 91)
        Me.LblDocumentiXml.Name = "LblDocumentiXml"
        Me.LblDocumentiXml.Size = New System.Drawing.Size(39, 13)
        Me.LblDocumentiXml.TabIndex = 6
        Me.LblDocumentiXml.Text = "Label7"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(57, 91)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "DocumentiXml "
        '
        'LblDataScadenza
        '
        Me.LblDataScadenza.AutoSize = True
        Me.LblDataScadenza.Location = New System.Drawing.Point(168, 64)
        Me.LblDataScadenza.Name = "LblDataScadenza"
        Me.LblDataScadenza.Size = New System.Drawing.Size(0, 13)
        Me.LblDataScadenza.TabIndex = 4
        '
        'LblDataOraServer
        '
        Me.LblDataOraServer.AutoSize = True
        Me.LblDataOraServer.Location = New System.Drawing.Point(168, 38)
        Me.LblDataOraServer.Name = "LblDataOraServer"
        Me.LblDataOraServer.Size = New System.Drawing.Size(0, 13)
        Me.LblDataOraServer.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(57, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "DataScadenza "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(57, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "DataOraServer"
        '
        'TxtCodiceIva
        '
        Me.TxtCodiceIva.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CodiciIvaBindingSource, "Iva", True))
        Me.TxtCodiceIva.Location = New System.Drawing.Point(88, 71)
        Me.TxtCodiceIva.Name = "TxtCodiceIva"
        Me.TxtCodiceIva.Size = New System.Drawing.Size(68, 20)
        Me.TxtCodiceIva.TabIndex = 38
        '
        'CodiciIvaBindingSource
        '
        Me.CodiciIvaBindingSource.DataMember = "CodiciIva"
        Me.CodiciIvaBindingSource.DataSource = Me.TellavikdbDataSet
        '
        'GrpBox
        '
        Me.GrpBox.Controls.Add(Me.BtuVediInvio)
        Me.GrpBox.Controls.Add(Me.BtuInfo)
        Me.GrpBox.Location = New System.Drawing.Point(35, 298)
        Me.GrpBox.Name = "GrpBox"
        Me.GrpBox.Size = New System.Drawing.Size(198, 99)
        Me.GrpBox.TabIndex = 23
        Me.GrpBox.TabStop = False
        Me.GrpBox.Text = "Dettagli"
        '
        'BtuVediInvio
        '
        Me.BtuVediInvio.Location = New System.Drawing.Point(22, 52)
        Me.BtuVediInvio.Name = "BtuVediInvio"
        Me.BtuVediInvio.Size = New System.Drawing.Size(158, 36)
        Me.BtuVediInvio.TabIndex = 1
        Me.BtuVediInvio.Text = "Vedi Invio"
        Me.BtuVediInvio.UseVisualStyleBackColor = True
        '
        'BtuInfo
        '
        Me.BtuInfo.Location = New System.Drawing.Point(48, 19)
        Me.BtuInfo.Name = "BtuInfo"
        Me.BtuInfo.Size = New System.Drawing.Size(97, 20)
        Me.BtuInfo.TabIndex = 0
        Me.BtuInfo.Text = "Info"
        Me.BtuInfo.UseVisualStyleBackColor = True
        '
        'NumeratoreVal
        '
        Me.NumeratoreVal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguraBindingSource, "numero", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.NumeratoreVal.Enabled = False
        Me.NumeratoreVal.Location = New System.Drawing.Point(94, 232)
        Me.NumeratoreVal.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumeratoreVal.Name = "NumeratoreVal"
        Me.NumeratoreVal.Size = New System.Drawing.Size(71, 20)
        Me.NumeratoreVal.TabIndex = 25
        Me.NumeratoreVal.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'BtuNumeratore
        '
        Me.BtuNumeratore.Enabled = False
        Me.BtuNumeratore.Location = New System.Drawing.Point(171, 233)
        Me.BtuNumeratore.Name = "BtuNumeratore"
        Me.BtuNumeratore.Size = New System.Drawing.Size(64, 24)
        Me.BtuNumeratore.TabIndex = 26
        Me.BtuNumeratore.Text = "Conferma"
        Me.BtuNumeratore.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(37, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Partita Iva"
        '
        'LblPartitaIva
        '
        Me.LblPartitaIva.AutoSize = True
        Me.LblPartitaIva.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "PartitaIva", True))
        Me.LblPartitaIva.Location = New System.Drawing.Point(98, 14)
        Me.LblPartitaIva.Name = "LblPartitaIva"
        Me.LblPartitaIva.Size = New System.Drawing.Size(39, 13)
        Me.LblPartitaIva.TabIndex = 28
        Me.LblPartitaIva.Text = "Label6"
        '
        'LblDenominazione
        '
        Me.LblDenominazione.AutoSize = True
        Me.LblDenominazione.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Descrizione", True))
        Me.LblDenominazione.Location = New System.Drawing.Point(194, 12)
        Me.LblDenominazione.Name = "LblDenominazione"
        Me.LblDenominazione.Size = New System.Drawing.Size(39, 13)
        Me.LblDenominazione.TabIndex = 29
        Me.LblDenominazione.Text = "Label6"
        '
        'LblApiKey
        '
        Me.LblApiKey.AutoSize = True
        Me.LblApiKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "apiKey", True))
        Me.LblApiKey.Location = New System.Drawing.Point(80, 464)
        Me.LblApiKey.Name = "LblApiKey"
        Me.LblApiKey.Size = New System.Drawing.Size(40, 13)
        Me.LblApiKey.TabIndex = 30
        Me.LblApiKey.Text = "ApiKey"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(24, 464)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "ApiKey"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(207, 466)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 13)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "Password"
        '
        'LblRigheScontrino
        '
        Me.LblRigheScontrino.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Password", True))
        Me.LblRigheScontrino.Location = New System.Drawing.Point(279, 461)
        Me.LblRigheScontrino.Name = "LblRigheScontrino"
        Me.LblRigheScontrino.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.LblRigheScontrino.ReadOnly = True
        Me.LblRigheScontrino.Size = New System.Drawing.Size(140, 20)
        Me.LblRigheScontrino.TabIndex = 33
        '
        'LblPrefisso
        '
        Me.LblPrefisso.AutoSize = True
        Me.LblPrefisso.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "prefisso", True))
        Me.LblPrefisso.Location = New System.Drawing.Point(533, 19)
        Me.LblPrefisso.Name = "LblPrefisso"
        Me.LblPrefisso.Size = New System.Drawing.Size(39, 13)
        Me.LblPrefisso.TabIndex = 36
        Me.LblPrefisso.Text = "Label3"
        Me.LblPrefisso.Visible = False
        '
        'LblServices
        '
        Me.LblServices.AutoSize = True
        Me.LblServices.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "services", True))
        Me.LblServices.Location = New System.Drawing.Point(578, 19)
        Me.LblServices.Name = "LblServices"
        Me.LblServices.Size = New System.Drawing.Size(39, 13)
        Me.LblServices.TabIndex = 37
        Me.LblServices.Text = "Label3"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'NotifyIcon2
        '
        Me.NotifyIcon2.Text = "NotifyIcon2"
        Me.NotifyIcon2.Visible = True
        '
        'StampanteTextBox
        '
        Me.StampanteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Stampante", True))
        Me.StampanteTextBox.Enabled = False
        Me.StampanteTextBox.Location = New System.Drawing.Point(83, 28)
        Me.StampanteTextBox.Name = "StampanteTextBox"
        Me.StampanteTextBox.Size = New System.Drawing.Size(146, 20)
        Me.StampanteTextBox.TabIndex = 39
        '
        'ColonneTextBox
        '
        Me.ColonneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Colonne", True))
        Me.ColonneTextBox.Enabled = False
        Me.ColonneTextBox.Location = New System.Drawing.Point(302, 28)
        Me.ColonneTextBox.Name = "ColonneTextBox"
        Me.ColonneTextBox.Size = New System.Drawing.Size(40, 20)
        Me.ColonneTextBox.TabIndex = 40
        '
        'CaratteriTextBox
        '
        Me.CaratteriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Caratteri", True))
        Me.CaratteriTextBox.Enabled = False
        Me.CaratteriTextBox.Location = New System.Drawing.Point(413, 28)
        Me.CaratteriTextBox.Name = "CaratteriTextBox"
        Me.CaratteriTextBox.Size = New System.Drawing.Size(36, 20)
        Me.CaratteriTextBox.TabIndex = 41
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(CaratteriLabel)
        Me.GroupBox1.Controls.Add(Me.CaratteriTextBox)
        Me.GroupBox1.Controls.Add(ColonneLabel)
        Me.GroupBox1.Controls.Add(Me.ColonneTextBox)
        Me.GroupBox1.Controls.Add(StampanteLabel)
        Me.GroupBox1.Controls.Add(Me.StampanteTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(425, 413)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(465, 54)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stampante Attiva"
        '
        'BtuPreStampa
        '
        Me.BtuPreStampa.Location = New System.Drawing.Point(282, 330)
        Me.BtuPreStampa.Name = "BtuPreStampa"
        Me.BtuPreStampa.Size = New System.Drawing.Size(66, 36)
        Me.BtuPreStampa.TabIndex = 43
        Me.BtuPreStampa.Text = "Pre Stampa"
        Me.BtuPreStampa.UseVisualStyleBackColor = True
        '
        'PrtPreview
        '
        Me.PrtPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrtPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrtPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrtPreview.Enabled = True
        Me.PrtPreview.Icon = CType(resources.GetObject("PrtPreview.Icon"), System.Drawing.Icon)
        Me.PrtPreview.Name = "PrtPreview"
        Me.PrtPreview.Visible = False
        '
        'LblDescrizione
        '
        Me.LblDescrizione.AutoSize = True
        Me.LblDescrizione.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Descrizione2", True))
        Me.LblDescrizione.Location = New System.Drawing.Point(32, 16)
        Me.LblDescrizione.Name = "LblDescrizione"
        Me.LblDescrizione.Size = New System.Drawing.Size(60, 13)
        Me.LblDescrizione.TabIndex = 44
        Me.LblDescrizione.Text = "descrizione"
        '
        'Lblcap
        '
        Me.Lblcap.AutoSize = True
        Me.Lblcap.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "cap", True))
        Me.Lblcap.Location = New System.Drawing.Point(35, 50)
        Me.Lblcap.Name = "Lblcap"
        Me.Lblcap.Size = New System.Drawing.Size(28, 13)
        Me.Lblcap.TabIndex = 46
        Me.Lblcap.Text = "CAP"
        '
        'LblLocalita
        '
        Me.LblLocalita.AutoSize = True
        Me.LblLocalita.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Localita", True))
        Me.LblLocalita.Location = New System.Drawing.Point(38, 67)
        Me.LblLocalita.Name = "LblLocalita"
        Me.LblLocalita.Size = New System.Drawing.Size(44, 13)
        Me.LblLocalita.TabIndex = 47
        Me.LblLocalita.Text = "Localita"
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Provincia", True))
        Me.LblProvincia.Location = New System.Drawing.Point(40, 84)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(51, 13)
        Me.LblProvincia.TabIndex = 48
        Me.LblProvincia.Text = "Provincia"
        '
        'LblCortesia
        '
        Me.LblCortesia.AutoSize = True
        Me.LblCortesia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Cortesia", True))
        Me.LblCortesia.Location = New System.Drawing.Point(38, 17)
        Me.LblCortesia.Name = "LblCortesia"
        Me.LblCortesia.Size = New System.Drawing.Size(45, 13)
        Me.LblCortesia.TabIndex = 49
        Me.LblCortesia.Text = "Cortesia"
        '
        'LblCortesia1
        '
        Me.LblCortesia1.AutoSize = True
        Me.LblCortesia1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Cortesia1", True))
        Me.LblCortesia1.Location = New System.Drawing.Point(42, 34)
        Me.LblCortesia1.Name = "LblCortesia1"
        Me.LblCortesia1.Size = New System.Drawing.Size(51, 13)
        Me.LblCortesia1.TabIndex = 50
        Me.LblCortesia1.Text = "Cortesia1"
        '
        'LblColonne
        '
        Me.LblColonne.AutoSize = True
        Me.LblColonne.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Colonne", True))
        Me.LblColonne.Location = New System.Drawing.Point(33, 22)
        Me.LblColonne.Name = "LblColonne"
        Me.LblColonne.Size = New System.Drawing.Size(19, 13)
        Me.LblColonne.TabIndex = 51
        Me.LblColonne.Text = "58"
        '
        'LblCaratteri
        '
        Me.LblCaratteri.AutoSize = True
        Me.LblCaratteri.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Caratteri", True))
        Me.LblCaratteri.Location = New System.Drawing.Point(33, 39)
        Me.LblCaratteri.Name = "LblCaratteri"
        Me.LblCaratteri.Size = New System.Drawing.Size(46, 13)
        Me.LblCaratteri.TabIndex = 52
        Me.LblCaratteri.Text = "Caratteri"
        '
        'LblVia
        '
        Me.LblVia.AutoSize = True
        Me.LblVia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Indirizzo", True))
        Me.LblVia.Location = New System.Drawing.Point(35, 32)
        Me.LblVia.Name = "LblVia"
        Me.LblVia.Size = New System.Drawing.Size(45, 13)
        Me.LblVia.TabIndex = 53
        Me.LblVia.Text = "Indirizzo"
        '
        'LblNumeratore
        '
        Me.LblNumeratore.AutoSize = True
        Me.LblNumeratore.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Numeratore", True))
        Me.LblNumeratore.Location = New System.Drawing.Point(36, 56)
        Me.LblNumeratore.Name = "LblNumeratore"
        Me.LblNumeratore.Size = New System.Drawing.Size(62, 13)
        Me.LblNumeratore.TabIndex = 54
        Me.LblNumeratore.Text = "Numeratore"
        '
        'DbGridRigheScontrino
        '
        Me.DbGridRigheScontrino.AllowUserToAddRows = False
        Me.DbGridRigheScontrino.AllowUserToDeleteRows = False
        Me.DbGridRigheScontrino.AutoGenerateColumns = False
        Me.DbGridRigheScontrino.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DbGridRigheScontrino.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.DescrizioneDataGridViewTextBoxColumn, Me.IDScontrinoDataGridViewTextBoxColumn, Me.NScontrinoDataGridViewTextBoxColumn, Me.IvaDataGridViewTextBoxColumn, Me.PrezzoDataGridViewTextBoxColumn, Me.ImportoDataGridViewTextBoxColumn, Me.QuantitaDataGridViewTextBoxColumn})
        Me.DbGridRigheScontrino.DataSource = Me.RigheScontrinoBindingSource
        Me.DbGridRigheScontrino.Location = New System.Drawing.Point(601, 506)
        Me.DbGridRigheScontrino.Name = "DbGridRigheScontrino"
        Me.DbGridRigheScontrino.ReadOnly = True
        Me.DbGridRigheScontrino.Size = New System.Drawing.Size(362, 102)
        Me.DbGridRigheScontrino.TabIndex = 55
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescrizioneDataGridViewTextBoxColumn
        '
        Me.DescrizioneDataGridViewTextBoxColumn.DataPropertyName = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.Name = "DescrizioneDataGridViewTextBoxColumn"
        Me.DescrizioneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDScontrinoDataGridViewTextBoxColumn
        '
        Me.IDScontrinoDataGridViewTextBoxColumn.DataPropertyName = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn.HeaderText = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn.Name = "IDScontrinoDataGridViewTextBoxColumn"
        Me.IDScontrinoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NScontrinoDataGridViewTextBoxColumn
        '
        Me.NScontrinoDataGridViewTextBoxColumn.DataPropertyName = "NScontrino"
        Me.NScontrinoDataGridViewTextBoxColumn.HeaderText = "NScontrino"
        Me.NScontrinoDataGridViewTextBoxColumn.Name = "NScontrinoDataGridViewTextBoxColumn"
        Me.NScontrinoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IvaDataGridViewTextBoxColumn
        '
        Me.IvaDataGridViewTextBoxColumn.DataPropertyName = "iva"
        Me.IvaDataGridViewTextBoxColumn.HeaderText = "iva"
        Me.IvaDataGridViewTextBoxColumn.Name = "IvaDataGridViewTextBoxColumn"
        Me.IvaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrezzoDataGridViewTextBoxColumn
        '
        Me.PrezzoDataGridViewTextBoxColumn.DataPropertyName = "Prezzo"
        Me.PrezzoDataGridViewTextBoxColumn.HeaderText = "Prezzo"
        Me.PrezzoDataGridViewTextBoxColumn.Name = "PrezzoDataGridViewTextBoxColumn"
        Me.PrezzoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ImportoDataGridViewTextBoxColumn
        '
        Me.ImportoDataGridViewTextBoxColumn.DataPropertyName = "Importo"
        Me.ImportoDataGridViewTextBoxColumn.HeaderText = "Importo"
        Me.ImportoDataGridViewTextBoxColumn.Name = "ImportoDataGridViewTextBoxColumn"
        Me.ImportoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantitaDataGridViewTextBoxColumn
        '
        Me.QuantitaDataGridViewTextBoxColumn.DataPropertyName = "Quantita"
        Me.QuantitaDataGridViewTextBoxColumn.HeaderText = "Quantita"
        Me.QuantitaDataGridViewTextBoxColumn.Name = "QuantitaDataGridViewTextBoxColumn"
        Me.QuantitaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RigheScontrinoBindingSource
        '
        Me.RigheScontrinoBindingSource.DataMember = "RigheScontrino"
        Me.RigheScontrinoBindingSource.DataSource = Me.TellavikdbDataSet
        '
        'DbGridTestaScontrino
        '
        Me.DbGridTestaScontrino.AllowUserToAddRows = False
        Me.DbGridTestaScontrino.AllowUserToDeleteRows = False
        Me.DbGridTestaScontrino.AutoGenerateColumns = False
        Me.DbGridTestaScontrino.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DbGridTestaScontrino.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.ProgressivoDataGridViewTextBoxColumn, Me.IDScontrinoDataGridViewTextBoxColumn1, Me.NScontrinoDataGridViewTextBoxColumn1, Me.SubTotaleDataGridViewTextBoxColumn, Me.TotaleDataGridViewTextBoxColumn, Me.DiCuiIvaDataGridViewTextBoxColumn, Me.ContanteDataGridViewTextBoxColumn, Me.RestoDataGridViewTextBoxColumn, Me.LotteriaDataGridViewTextBoxColumn, Me.DataDataGridViewTextBoxColumn, Me.NonRiscossoDataGridViewTextBoxColumn, Me.MessaggiDataGridViewTextBoxColumn, Me.ElettronicoDataGridViewTextBoxColumn})
        Me.DbGridTestaScontrino.DataSource = Me.TestaScontrinoBindingSource
        Me.DbGridTestaScontrino.Location = New System.Drawing.Point(342, 506)
        Me.DbGridTestaScontrino.Name = "DbGridTestaScontrino"
        Me.DbGridTestaScontrino.ReadOnly = True
        Me.DbGridTestaScontrino.Size = New System.Drawing.Size(240, 65)
        Me.DbGridTestaScontrino.TabIndex = 56
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ProgressivoDataGridViewTextBoxColumn
        '
        Me.ProgressivoDataGridViewTextBoxColumn.DataPropertyName = "Progressivo"
        Me.ProgressivoDataGridViewTextBoxColumn.HeaderText = "Progressivo"
        Me.ProgressivoDataGridViewTextBoxColumn.Name = "ProgressivoDataGridViewTextBoxColumn"
        Me.ProgressivoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDScontrinoDataGridViewTextBoxColumn1
        '
        Me.IDScontrinoDataGridViewTextBoxColumn1.DataPropertyName = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn1.HeaderText = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn1.Name = "IDScontrinoDataGridViewTextBoxColumn1"
        Me.IDScontrinoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NScontrinoDataGridViewTextBoxColumn1
        '
        Me.NScontrinoDataGridViewTextBoxColumn1.DataPropertyName = "NScontrino"
        Me.NScontrinoDataGridViewTextBoxColumn1.HeaderText = "NScontrino"
        Me.NScontrinoDataGridViewTextBoxColumn1.Name = "NScontrinoDataGridViewTextBoxColumn1"
        Me.NScontrinoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SubTotaleDataGridViewTextBoxColumn
        '
        Me.SubTotaleDataGridViewTextBoxColumn.DataPropertyName = "SubTotale"
        Me.SubTotaleDataGridViewTextBoxColumn.HeaderText = "SubTotale"
        Me.SubTotaleDataGridViewTextBoxColumn.Name = "SubTotaleDataGridViewTextBoxColumn"
        Me.SubTotaleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotaleDataGridViewTextBoxColumn
        '
        Me.TotaleDataGridViewTextBoxColumn.DataPropertyName = "Totale"
        Me.TotaleDataGridViewTextBoxColumn.HeaderText = "Totale"
        Me.TotaleDataGridViewTextBoxColumn.Name = "TotaleDataGridViewTextBoxColumn"
        Me.TotaleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DiCuiIvaDataGridViewTextBoxColumn
        '
        Me.DiCuiIvaDataGridViewTextBoxColumn.DataPropertyName = "DiCuiIva"
        Me.DiCuiIvaDataGridViewTextBoxColumn.HeaderText = "DiCuiIva"
        Me.DiCuiIvaDataGridViewTextBoxColumn.Name = "DiCuiIvaDataGridViewTextBoxColumn"
        Me.DiCuiIvaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContanteDataGridViewTextBoxColumn
        '
        Me.ContanteDataGridViewTextBoxColumn.DataPropertyName = "Contante"
        Me.ContanteDataGridViewTextBoxColumn.HeaderText = "Contante"
        Me.ContanteDataGridViewTextBoxColumn.Name = "ContanteDataGridViewTextBoxColumn"
        Me.ContanteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RestoDataGridViewTextBoxColumn
        '
        Me.RestoDataGridViewTextBoxColumn.DataPropertyName = "Resto"
        Me.RestoDataGridViewTextBoxColumn.HeaderText = "Resto"
        Me.RestoDataGridViewTextBoxColumn.Name = "RestoDataGridViewTextBoxColumn"
        Me.RestoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LotteriaDataGridViewTextBoxColumn
        '
        Me.LotteriaDataGridViewTextBoxColumn.DataPropertyName = "Lotteria"
        Me.LotteriaDataGridViewTextBoxColumn.HeaderText = "Lotteria"
        Me.LotteriaDataGridViewTextBoxColumn.Name = "LotteriaDataGridViewTextBoxColumn"
        Me.LotteriaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataDataGridViewTextBoxColumn
        '
        Me.DataDataGridViewTextBoxColumn.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn.Name = "DataDataGridViewTextBoxColumn"
        Me.DataDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NonRiscossoDataGridViewTextBoxColumn
        '
        Me.NonRiscossoDataGridViewTextBoxColumn.DataPropertyName = "NonRiscosso"
        Me.NonRiscossoDataGridViewTextBoxColumn.HeaderText = "NonRiscosso"
        Me.NonRiscossoDataGridViewTextBoxColumn.Name = "NonRiscossoDataGridViewTextBoxColumn"
        Me.NonRiscossoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MessaggiDataGridViewTextBoxColumn
        '
        Me.MessaggiDataGridViewTextBoxColumn.DataPropertyName = "messaggi"
        Me.MessaggiDataGridViewTextBoxColumn.HeaderText = "messaggi"
        Me.MessaggiDataGridViewTextBoxColumn.Name = "MessaggiDataGridViewTextBoxColumn"
        Me.MessaggiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ElettronicoDataGridViewTextBoxColumn
        '
        Me.ElettronicoDataGridViewTextBoxColumn.DataPropertyName = "Elettronico"
        Me.ElettronicoDataGridViewTextBoxColumn.HeaderText = "Elettronico"
        Me.ElettronicoDataGridViewTextBoxColumn.Name = "ElettronicoDataGridViewTextBoxColumn"
        Me.ElettronicoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TestaScontrinoBindingSource
        '
        Me.TestaScontrinoBindingSource.DataMember = "TestaScontrino"
        Me.TestaScontrinoBindingSource.DataSource = Me.TellavikdbDataSet
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(1143, 25)
        Me.FillByToolStrip.TabIndex = 57
        Me.FillByToolStrip.Text = "FillByToolStrip"
        '
        'LblTotaleIva
        '
        Me.LblTotaleIva.AutoSize = True
        Me.LblTotaleIva.Location = New System.Drawing.Point(46, 55)
        Me.LblTotaleIva.Name = "LblTotaleIva"
        Me.LblTotaleIva.Size = New System.Drawing.Size(52, 13)
        Me.LblTotaleIva.TabIndex = 58
        Me.LblTotaleIva.Text = "TotaleIva"
        '
        'GrpBoxStampa
        '
        Me.GrpBoxStampa.Controls.Add(Me.LblCaratteri)
        Me.GrpBoxStampa.Controls.Add(Me.LblNumeratore)
        Me.GrpBoxStampa.Controls.Add(Me.LblColonne)
        Me.GrpBoxStampa.Location = New System.Drawing.Point(367, 80)
        Me.GrpBoxStampa.Name = "GrpBoxStampa"
        Me.GrpBoxStampa.Size = New System.Drawing.Size(114, 104)
        Me.GrpBoxStampa.TabIndex = 59
        Me.GrpBoxStampa.TabStop = False
        Me.GrpBoxStampa.Text = "Variabili Stampe"
        '
        'GrpBoxIntestazione
        '
        Me.GrpBoxIntestazione.Controls.Add(Me.LblDescrizione)
        Me.GrpBoxIntestazione.Controls.Add(Me.LblVia)
        Me.GrpBoxIntestazione.Controls.Add(Me.Lblcap)
        Me.GrpBoxIntestazione.Controls.Add(Me.LblLocalita)
        Me.GrpBoxIntestazione.Controls.Add(Me.LblProvincia)
        Me.GrpBoxIntestazione.Location = New System.Drawing.Point(601, 119)
        Me.GrpBoxIntestazione.Name = "GrpBoxIntestazione"
        Me.GrpBoxIntestazione.Size = New System.Drawing.Size(91, 38)
        Me.GrpBoxIntestazione.TabIndex = 60
        Me.GrpBoxIntestazione.TabStop = False
        Me.GrpBoxIntestazione.Text = "Intestazione"
        '
        'GrpboxScontrino
        '
        Me.GrpboxScontrino.Controls.Add(Me.LblTotaleIva)
        Me.GrpboxScontrino.Controls.Add(Me.LblCortesia1)
        Me.GrpboxScontrino.Controls.Add(Me.TxtCodiceIva)
        Me.GrpboxScontrino.Controls.Add(Me.LblCortesia)
        Me.GrpboxScontrino.Controls.Add(CodiceLabel)
        Me.GrpboxScontrino.Location = New System.Drawing.Point(393, 185)
        Me.GrpboxScontrino.Name = "GrpboxScontrino"
        Me.GrpboxScontrino.Size = New System.Drawing.Size(66, 45)
        Me.GrpboxScontrino.TabIndex = 61
        Me.GrpboxScontrino.TabStop = False
        Me.GrpboxScontrino.Text = "Scontrino"
        '
        'GrpBoxAzienda
        '
        Me.GrpBoxAzienda.Controls.Add(Me.LblDenominazione)
        Me.GrpBoxAzienda.Controls.Add(Me.Label4)
        Me.GrpBoxAzienda.Controls.Add(Me.LblPartitaIva)
        Me.GrpBoxAzienda.Location = New System.Drawing.Point(27, 401)
        Me.GrpBoxAzienda.Name = "GrpBoxAzienda"
        Me.GrpBoxAzienda.Size = New System.Drawing.Size(392, 40)
        Me.GrpBoxAzienda.TabIndex = 62
        Me.GrpBoxAzienda.TabStop = False
        '
        'ConfiguraTableAdapter
        '
        Me.ConfiguraTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CodiceErroreTableAdapter = Nothing
        Me.TableAdapterManager.CodiciIvaTableAdapter = Me.CodiciIvaTableAdapter
        Me.TableAdapterManager.configuraTableAdapter = Me.ConfiguraTableAdapter
        Me.TableAdapterManager.RigheScontrinoTableAdapter = Me.RigheScontrinoTableAdapter
        Me.TableAdapterManager.scontrinoTableAdapter = Me.ScontrinoTableAdapter
        Me.TableAdapterManager.TestaScontrinoTableAdapter = Me.TestaScontrinoTableAdapter
        Me.TableAdapterManager.UpdateOrder = TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CodiciIvaTableAdapter
        '
        Me.CodiciIvaTableAdapter.ClearBeforeFill = True
        '
        'RigheScontrinoTableAdapter
        '
        Me.RigheScontrinoTableAdapter.ClearBeforeFill = True
        '
        'ScontrinoTableAdapter
        '
        Me.ScontrinoTableAdapter.ClearBeforeFill = True
        '
        'TestaScontrinoTableAdapter
        '
        Me.TestaScontrinoTableAdapter.ClearBeforeFill = True
        '
        'ScontrinoBindingSource
        '
        Me.ScontrinoBindingSource.DataMember = "scontrino"
        Me.ScontrinoBindingSource.DataSource = Me.TellavikdbDataSet
        '
        'LblVersione
        '
        Me.LblVersione.AutoSize = True
        Me.LblVersione.Location = New System.Drawing.Point(832, 19)
        Me.LblVersione.Name = "LblVersione"
        Me.LblVersione.Size = New System.Drawing.Size(39, 13)
        Me.LblVersione.TabIndex = 63
        Me.LblVersione.Text = "Label3"
        '
        'FrmTellaVik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1143, 491)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlResponse)
        Me.Controls.Add(Me.LblVersione)
        Me.Controls.Add(Me.GrpBoxAzienda)
        Me.Controls.Add(Me.DbGridTestaScontrino)
        Me.Controls.Add(Me.LblServices)
        Me.Controls.Add(Me.LblPrefisso)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DbGridRigheScontrino)
        Me.Controls.Add(Me.LblRigheScontrino)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.BtuNumeratore)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.LblApiKey)
        Me.Controls.Add(Me.NumeratoreVal)
        Me.Controls.Add(NumeroLabel)
        Me.Controls.Add(Me.GrpBox)
        Me.Controls.Add(Me.LblPercorso)
        Me.Controls.Add(Me.LstFile)
        Me.Controls.Add(Me.TxtRisposta)
        Me.Controls.Add(Me.BtuInviaFile)
        Me.Controls.Add(Me.BtuTuttiFile)
        Me.Controls.Add(Me.BtuRearmServer)
        Me.Controls.Add(Me.BtuSetUp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtScontrino)
        Me.Controls.Add(Me.BtuTimer)
        Me.Controls.Add(Me.TimerVal)
        Me.Controls.Add(Me.BtuChiudi)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.GrpBoxIntestazione)
        Me.Controls.Add(Me.BtuPreStampa)
        Me.Controls.Add(Me.TxtFile)
        Me.Controls.Add(Me.GrpBoxStampa)
        Me.Controls.Add(Me.GrpboxScontrino)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmTellaVik"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tellavik"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.TimerVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellavikdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlResponse.ResumeLayout(False)
        Me.GrpInfo.ResumeLayout(False)
        Me.GrpInfo.PerformLayout()
        Me.GrpBoxInfo.ResumeLayout(False)
        Me.GrpBoxInfo.PerformLayout()
        CType(Me.CodiciIvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBox.ResumeLayout(False)
        CType(Me.NumeratoreVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DbGridRigheScontrino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RigheScontrinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbGridTestaScontrino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TestaScontrinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBoxStampa.ResumeLayout(False)
        Me.GrpBoxStampa.PerformLayout()
        Me.GrpBoxIntestazione.ResumeLayout(False)
        Me.GrpBoxIntestazione.PerformLayout()
        Me.GrpboxScontrino.ResumeLayout(False)
        Me.GrpboxScontrino.PerformLayout()
        Me.GrpBoxAzienda.ResumeLayout(False)
        Me.GrpBoxAzienda.PerformLayout()
        CType(Me.ScontrinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtuTuttiFile As System.Windows.Forms.Button
    Friend WithEvents PrtDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RipristinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtuChiudi As System.Windows.Forms.Button
    Friend WithEvents TimerVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtuTimer As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtuRearmServer As System.Windows.Forms.Button
    Friend WithEvents BtuSetUp As System.Windows.Forms.Button
    Friend WithEvents LstFile As System.Windows.Forms.ListBox
    Friend WithEvents TxtFile As System.Windows.Forms.TextBox
    Friend WithEvents TxtScontrino As System.Windows.Forms.TextBox
    Friend WithEvents BtuInviaFile As System.Windows.Forms.Button
    Friend WithEvents LblPercorso As System.Windows.Forms.Label
    Friend WithEvents TellavikdbDataSet As TellaVik.tellavikdbDataSet
    Friend WithEvents ConfiguraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfiguraTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.configuraTableAdapter
    Friend WithEvents TableAdapterManager As TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TxtRisposta As System.Windows.Forms.TextBox
    Friend WithEvents PnlResponse As System.Windows.Forms.Panel
    Friend WithEvents BtuResponseChiudi As System.Windows.Forms.Button
    Friend WithEvents GrpBoxInfo As System.Windows.Forms.GroupBox
    Friend WithEvents GrpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Lbltotale As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lbldata As System.Windows.Forms.Label
    Friend WithEvents Lblprogressivo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Lblindirizzo As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LblidFiscale As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LblContratto As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LblVersioneCanale As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LblDocumentiXml As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LblDataScadenza As System.Windows.Forms.Label
    Friend WithEvents LblDataOraServer As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GrpBox As System.Windows.Forms.GroupBox
    Friend WithEvents BtuVediInvio As System.Windows.Forms.Button
    Friend WithEvents BtuInfo As System.Windows.Forms.Button
    Friend WithEvents ScontrinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScontrinoTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.scontrinoTableAdapter
    Friend WithEvents NumeratoreVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtuNumeratore As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblPartitaIva As System.Windows.Forms.Label
    Friend WithEvents LblDenominazione As System.Windows.Forms.Label
    Friend WithEvents LblApiKey As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LblRigheScontrino As System.Windows.Forms.TextBox
    Friend WithEvents LblPrefisso As System.Windows.Forms.Label
    Friend WithEvents LblServices As System.Windows.Forms.Label
    Friend WithEvents CodiciIvaTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.CodiciIvaTableAdapter
    Friend WithEvents CodiciIvaBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents TxtCodiceIva As System.Windows.Forms.TextBox
    Friend WithEvents LblNomeFile As System.Windows.Forms.Label
    Friend WithEvents BtuCancellaFile As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents NotifyIcon2 As System.Windows.Forms.NotifyIcon
    Friend WithEvents StampanteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ColonneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CaratteriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtuStampa As System.Windows.Forms.Button
    Friend WithEvents BtuPreStampa As System.Windows.Forms.Button
    Friend WithEvents PrtPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents LblDescrizione As System.Windows.Forms.Label
    Friend WithEvents Lblcap As System.Windows.Forms.Label
    Friend WithEvents LblLocalita As System.Windows.Forms.Label
    Friend WithEvents LblProvincia As System.Windows.Forms.Label
    Friend WithEvents LblCortesia As System.Windows.Forms.Label
    Friend WithEvents LblCortesia1 As System.Windows.Forms.Label
    Friend WithEvents LblColonne As System.Windows.Forms.Label
    Friend WithEvents LblCaratteri As System.Windows.Forms.Label
    Friend WithEvents LblVia As System.Windows.Forms.Label
    Friend WithEvents TestaScontrinoTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.TestaScontrinoTableAdapter
    Friend WithEvents TestaScontrinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RigheScontrinoTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.RigheScontrinoTableAdapter
    Friend WithEvents RigheScontrinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LblNumeratore As System.Windows.Forms.Label
    Friend WithEvents DbGridRigheScontrino As System.Windows.Forms.DataGridView
    Friend WithEvents DbGridTestaScontrino As System.Windows.Forms.DataGridView
    Friend WithEvents FillByToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgressivoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDScontrinoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NScontrinoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubTotaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiCuiIvaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContanteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RestoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LotteriaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NonRiscossoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessaggiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElettronicoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDScontrinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NScontrinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IvaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrezzoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantitaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblTotaleIva As System.Windows.Forms.Label
    Friend WithEvents PrtErrore As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrtOpen As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrtRicevuta As System.Drawing.Printing.PrintDocument
    Friend WithEvents GrpBoxStampa As System.Windows.Forms.GroupBox
    Friend WithEvents GrpBoxIntestazione As System.Windows.Forms.GroupBox
    Friend WithEvents GrpboxScontrino As System.Windows.Forms.GroupBox
    Friend WithEvents GrpBoxAzienda As System.Windows.Forms.GroupBox
    Friend WithEvents LblVersione As System.Windows.Forms.Label
End Class
