<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVediInvii
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DescrizioneLabel As System.Windows.Forms.Label
        Dim DataLabel As System.Windows.Forms.Label
        Dim OraLabel As System.Windows.Forms.Label
        Dim ProgressivoLabel As System.Windows.Forms.Label
        Dim ErroreLabel As System.Windows.Forms.Label
        Dim ErroreLabel1 As System.Windows.Forms.Label
        Dim DatainvioLabel As System.Windows.Forms.Label
        Dim NumeroLabel As System.Windows.Forms.Label
        Dim TotaleLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVediInvii))
        Me.DtGridScontrini = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescrizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProgressivoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumeroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdinvioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RighescontrinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RigheinvioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RispostaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ErroreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatainvioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotaleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnnullatoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ProgressivoannDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataannDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDScontrinoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ScontrinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TellavikdbDataSet = New TellaVik.tellavikdbDataSet
        Me.BtuAnnullaInvio = New System.Windows.Forms.Button
        Me.BtuChiudi = New System.Windows.Forms.Button
        Me.PnlDettagli = New System.Windows.Forms.Panel
        Me.PnlTraciati = New System.Windows.Forms.Panel
        Me.BtuSalvaJson = New System.Windows.Forms.Button
        Me.BtuHideJson = New System.Windows.Forms.Button
        Me.TxtTracciatoJson = New System.Windows.Forms.TextBox
        Me.TxtTracciatoScontrino = New System.Windows.Forms.TextBox
        Me.GrpAdE = New System.Windows.Forms.GroupBox
        Me.LblAnn = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TxtProgressivoAnn = New System.Windows.Forms.TextBox
        Me.TxtDataInvio = New System.Windows.Forms.DateTimePicker
        Me.LblAdE = New System.Windows.Forms.Label
        Me.TxtErrore = New System.Windows.Forms.TextBox
        Me.ErroreTextBox = New System.Windows.Forms.TextBox
        Me.TxtProgressivo = New System.Windows.Forms.TextBox
        Me.BtuHide = New System.Windows.Forms.Button
        Me.TxtTotaleScontrino = New System.Windows.Forms.TextBox
        Me.BtuTraciato = New System.Windows.Forms.Button
        Me.BtuReInvia = New System.Windows.Forms.Button
        Me.BtuStampa = New System.Windows.Forms.Button
        Me.TxtNumeroScontrino = New System.Windows.Forms.TextBox
        Me.TxtOra = New System.Windows.Forms.DateTimePicker
        Me.TxtData = New System.Windows.Forms.DateTimePicker
        Me.TxtDescrizioneScontrino = New System.Windows.Forms.TextBox
        Me.BtuRipristinarecord = New System.Windows.Forms.Button
        Me.PrtDocumento = New System.Drawing.Printing.PrintDocument
        Me.PrtPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.GrpBoxAzienda = New System.Windows.Forms.GroupBox
        Me.LblDenominazione = New System.Windows.Forms.Label
        Me.ConfiguraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.LblPartitaIva = New System.Windows.Forms.Label
        Me.DbGridRigheScontrino = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescrizioneDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDScontrinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NScontrinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IvaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrezzoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImportoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantitaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IvaRigaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RigheScontrinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbGridTestaScontrino = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDScontrinoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProgressivoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NScontrinoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SubTotaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DiCuiIvaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContanteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RestoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LotteriaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NonRiscossoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MessaggiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ElettronicoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TestaScontrinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScontrinoTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.scontrinoTableAdapter
        Me.TableAdapterManager = New TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager
        Me.ConfiguraTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.configuraTableAdapter
        Me.RigheScontrinoTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.RigheScontrinoTableAdapter
        Me.TestaScontrinoTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.TestaScontrinoTableAdapter
        Me.LblId = New System.Windows.Forms.Label
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrpBoxStampa = New System.Windows.Forms.GroupBox
        Me.LblCaratteri = New System.Windows.Forms.Label
        Me.LblNumeratore = New System.Windows.Forms.Label
        Me.LblColonne = New System.Windows.Forms.Label
        Me.GrpboxScontrino = New System.Windows.Forms.GroupBox
        Me.LblTotaleIva = New System.Windows.Forms.Label
        Me.LblCortesia1 = New System.Windows.Forms.Label
        Me.TxtCodiceIva = New System.Windows.Forms.TextBox
        Me.LblCortesia = New System.Windows.Forms.Label
        Me.GrpBoxIntestazione = New System.Windows.Forms.GroupBox
        Me.LblDescrizione = New System.Windows.Forms.Label
        Me.LblVia = New System.Windows.Forms.Label
        Me.Lblcap = New System.Windows.Forms.Label
        Me.LblLocalita = New System.Windows.Forms.Label
        Me.LblProvincia = New System.Windows.Forms.Label
        Me.ChkBoxPrezzoInvisibile = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        DescrizioneLabel = New System.Windows.Forms.Label
        DataLabel = New System.Windows.Forms.Label
        OraLabel = New System.Windows.Forms.Label
        ProgressivoLabel = New System.Windows.Forms.Label
        ErroreLabel = New System.Windows.Forms.Label
        ErroreLabel1 = New System.Windows.Forms.Label
        DatainvioLabel = New System.Windows.Forms.Label
        NumeroLabel = New System.Windows.Forms.Label
        TotaleLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CodiceLabel = New System.Windows.Forms.Label
        CType(Me.DtGridScontrini, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScontrinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellavikdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDettagli.SuspendLayout()
        Me.PnlTraciati.SuspendLayout()
        Me.GrpAdE.SuspendLayout()
        Me.GrpBoxAzienda.SuspendLayout()
        CType(Me.ConfiguraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbGridRigheScontrino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RigheScontrinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbGridTestaScontrino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TestaScontrinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBoxStampa.SuspendLayout()
        Me.GrpboxScontrino.SuspendLayout()
        Me.GrpBoxIntestazione.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DescrizioneLabel
        '
        DescrizioneLabel.AutoSize = True
        DescrizioneLabel.Location = New System.Drawing.Point(55, 41)
        DescrizioneLabel.Name = "DescrizioneLabel"
        DescrizioneLabel.Size = New System.Drawing.Size(63, 13)
        DescrizioneLabel.TabIndex = 0
        DescrizioneLabel.Text = "descrizione:"
        '
        'DataLabel
        '
        DataLabel.AutoSize = True
        DataLabel.Location = New System.Drawing.Point(472, 24)
        DataLabel.Name = "DataLabel"
        DataLabel.Size = New System.Drawing.Size(31, 13)
        DataLabel.TabIndex = 2
        DataLabel.Text = "data:"
        '
        'OraLabel
        '
        OraLabel.AutoSize = True
        OraLabel.Location = New System.Drawing.Point(478, 61)
        OraLabel.Name = "OraLabel"
        OraLabel.Size = New System.Drawing.Size(25, 13)
        OraLabel.TabIndex = 4
        OraLabel.Text = "ora:"
        '
        'ProgressivoLabel
        '
        ProgressivoLabel.AutoSize = True
        ProgressivoLabel.Location = New System.Drawing.Point(13, 21)
        ProgressivoLabel.Name = "ProgressivoLabel"
        ProgressivoLabel.Size = New System.Drawing.Size(65, 13)
        ProgressivoLabel.TabIndex = 6
        ProgressivoLabel.Text = "Progressivo:"
        '
        'ErroreLabel
        '
        ErroreLabel.AutoSize = True
        ErroreLabel.Location = New System.Drawing.Point(15, 73)
        ErroreLabel.Name = "ErroreLabel"
        ErroreLabel.Size = New System.Drawing.Size(95, 13)
        ErroreLabel.TabIndex = 8
        ErroreLabel.Text = "Descrizione errore:"
        '
        'ErroreLabel1
        '
        ErroreLabel1.AutoSize = True
        ErroreLabel1.Location = New System.Drawing.Point(425, 90)
        ErroreLabel1.Name = "ErroreLabel1"
        ErroreLabel1.Size = New System.Drawing.Size(37, 13)
        ErroreLabel1.TabIndex = 10
        ErroreLabel1.Text = "errore:"
        AddHandler ErroreLabel1.Click, AddressOf Me.ErroreLabel1_Click
        '
        'DatainvioLabel
        '
        DatainvioLabel.AutoSize = True
        DatainvioLabel.Location = New System.Drawing.Point(410, 22)
        DatainvioLabel.Name = "DatainvioLabel"
        DatainvioLabel.Size = New System.Drawing.Size(59, 13)
        DatainvioLabel.TabIndex = 12
        DatainvioLabel.Text = "Data Invio:"
        '
        'NumeroLabel
        '
        NumeroLabel.AutoSize = True
        NumeroLabel.Location = New System.Drawing.Point(73, 81)
        NumeroLabel.Name = "NumeroLabel"
        NumeroLabel.Size = New System.Drawing.Size(45, 13)
        NumeroLabel.TabIndex = 12
        NumeroLabel.Text = "numero:"
        '
        'TotaleLabel
        '
        TotaleLabel.AutoSize = True
        TotaleLabel.Location = New System.Drawing.Point(82, 116)
        TotaleLabel.Name = "TotaleLabel"
        TotaleLabel.Size = New System.Drawing.Size(36, 13)
        TotaleLabel.TabIndex = 16
        TotaleLabel.Text = "totale:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(15, 46)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(87, 13)
        Label1.TabIndex = 14
        Label1.Text = "Progressivo Ann:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(410, 50)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(55, 13)
        Label2.TabIndex = 16
        Label2.Text = "Data Ann:"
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
        'DtGridScontrini
        '
        Me.DtGridScontrini.AllowUserToAddRows = False
        Me.DtGridScontrini.AllowUserToDeleteRows = False
        Me.DtGridScontrini.AllowUserToOrderColumns = True
        Me.DtGridScontrini.AutoGenerateColumns = False
        Me.DtGridScontrini.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DtGridScontrini.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn3, Me.DescrizioneDataGridViewTextBoxColumn, Me.DataDataGridViewTextBoxColumn, Me.OraDataGridViewTextBoxColumn, Me.ProgressivoDataGridViewTextBoxColumn, Me.NumeroDataGridViewTextBoxColumn, Me.IdinvioDataGridViewTextBoxColumn, Me.RighescontrinoDataGridViewTextBoxColumn, Me.RigheinvioDataGridViewTextBoxColumn, Me.RispostaDataGridViewTextBoxColumn, Me.ErroreDataGridViewTextBoxColumn, Me.DatainvioDataGridViewTextBoxColumn, Me.TotaleDataGridViewTextBoxColumn1, Me.AnnullatoDataGridViewCheckBoxColumn, Me.ProgressivoannDataGridViewTextBoxColumn, Me.DataannDataGridViewTextBoxColumn, Me.NoteDataGridViewTextBoxColumn, Me.IDScontrinoDataGridViewTextBoxColumn2})
        Me.DtGridScontrini.DataSource = Me.ScontrinoBindingSource
        Me.DtGridScontrini.Location = New System.Drawing.Point(12, 14)
        Me.DtGridScontrini.Name = "DtGridScontrini"
        Me.DtGridScontrini.ReadOnly = True
        Me.DtGridScontrini.Size = New System.Drawing.Size(850, 308)
        Me.DtGridScontrini.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn3
        '
        Me.IDDataGridViewTextBoxColumn3.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn3.Name = "IDDataGridViewTextBoxColumn3"
        Me.IDDataGridViewTextBoxColumn3.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn3.Visible = False
        '
        'DescrizioneDataGridViewTextBoxColumn
        '
        Me.DescrizioneDataGridViewTextBoxColumn.DataPropertyName = "descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.HeaderText = "descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.Name = "DescrizioneDataGridViewTextBoxColumn"
        Me.DescrizioneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataDataGridViewTextBoxColumn
        '
        Me.DataDataGridViewTextBoxColumn.DataPropertyName = "data"
        Me.DataDataGridViewTextBoxColumn.HeaderText = "data"
        Me.DataDataGridViewTextBoxColumn.Name = "DataDataGridViewTextBoxColumn"
        Me.DataDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OraDataGridViewTextBoxColumn
        '
        Me.OraDataGridViewTextBoxColumn.DataPropertyName = "ora"
        Me.OraDataGridViewTextBoxColumn.HeaderText = "ora"
        Me.OraDataGridViewTextBoxColumn.Name = "OraDataGridViewTextBoxColumn"
        Me.OraDataGridViewTextBoxColumn.ReadOnly = True
        Me.OraDataGridViewTextBoxColumn.Visible = False
        '
        'ProgressivoDataGridViewTextBoxColumn
        '
        Me.ProgressivoDataGridViewTextBoxColumn.DataPropertyName = "progressivo"
        Me.ProgressivoDataGridViewTextBoxColumn.HeaderText = "progressivo"
        Me.ProgressivoDataGridViewTextBoxColumn.Name = "ProgressivoDataGridViewTextBoxColumn"
        Me.ProgressivoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NumeroDataGridViewTextBoxColumn
        '
        Me.NumeroDataGridViewTextBoxColumn.DataPropertyName = "numero"
        Me.NumeroDataGridViewTextBoxColumn.HeaderText = "numero"
        Me.NumeroDataGridViewTextBoxColumn.Name = "NumeroDataGridViewTextBoxColumn"
        Me.NumeroDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdinvioDataGridViewTextBoxColumn
        '
        Me.IdinvioDataGridViewTextBoxColumn.DataPropertyName = "idinvio"
        Me.IdinvioDataGridViewTextBoxColumn.HeaderText = "idinvio"
        Me.IdinvioDataGridViewTextBoxColumn.Name = "IdinvioDataGridViewTextBoxColumn"
        Me.IdinvioDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdinvioDataGridViewTextBoxColumn.Visible = False
        '
        'RighescontrinoDataGridViewTextBoxColumn
        '
        Me.RighescontrinoDataGridViewTextBoxColumn.DataPropertyName = "righescontrino"
        Me.RighescontrinoDataGridViewTextBoxColumn.HeaderText = "righescontrino"
        Me.RighescontrinoDataGridViewTextBoxColumn.Name = "RighescontrinoDataGridViewTextBoxColumn"
        Me.RighescontrinoDataGridViewTextBoxColumn.ReadOnly = True
        Me.RighescontrinoDataGridViewTextBoxColumn.Visible = False
        '
        'RigheinvioDataGridViewTextBoxColumn
        '
        Me.RigheinvioDataGridViewTextBoxColumn.DataPropertyName = "righeinvio"
        Me.RigheinvioDataGridViewTextBoxColumn.HeaderText = "righeinvio"
        Me.RigheinvioDataGridViewTextBoxColumn.Name = "RigheinvioDataGridViewTextBoxColumn"
        Me.RigheinvioDataGridViewTextBoxColumn.ReadOnly = True
        Me.RigheinvioDataGridViewTextBoxColumn.Visible = False
        '
        'RispostaDataGridViewTextBoxColumn
        '
        Me.RispostaDataGridViewTextBoxColumn.DataPropertyName = "risposta"
        Me.RispostaDataGridViewTextBoxColumn.HeaderText = "risposta"
        Me.RispostaDataGridViewTextBoxColumn.Name = "RispostaDataGridViewTextBoxColumn"
        Me.RispostaDataGridViewTextBoxColumn.ReadOnly = True
        Me.RispostaDataGridViewTextBoxColumn.Visible = False
        '
        'ErroreDataGridViewTextBoxColumn
        '
        Me.ErroreDataGridViewTextBoxColumn.DataPropertyName = "errore"
        Me.ErroreDataGridViewTextBoxColumn.HeaderText = "errore"
        Me.ErroreDataGridViewTextBoxColumn.Name = "ErroreDataGridViewTextBoxColumn"
        Me.ErroreDataGridViewTextBoxColumn.ReadOnly = True
        Me.ErroreDataGridViewTextBoxColumn.Visible = False
        '
        'DatainvioDataGridViewTextBoxColumn
        '
        Me.DatainvioDataGridViewTextBoxColumn.DataPropertyName = "datainvio"
        Me.DatainvioDataGridViewTextBoxColumn.HeaderText = "datainvio"
        Me.DatainvioDataGridViewTextBoxColumn.Name = "DatainvioDataGridViewTextBoxColumn"
        Me.DatainvioDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotaleDataGridViewTextBoxColumn1
        '
        Me.TotaleDataGridViewTextBoxColumn1.DataPropertyName = "totale"
        Me.TotaleDataGridViewTextBoxColumn1.HeaderText = "totale"
        Me.TotaleDataGridViewTextBoxColumn1.Name = "TotaleDataGridViewTextBoxColumn1"
        Me.TotaleDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'AnnullatoDataGridViewCheckBoxColumn
        '
        Me.AnnullatoDataGridViewCheckBoxColumn.DataPropertyName = "annullato"
        Me.AnnullatoDataGridViewCheckBoxColumn.HeaderText = "annullato"
        Me.AnnullatoDataGridViewCheckBoxColumn.Name = "AnnullatoDataGridViewCheckBoxColumn"
        Me.AnnullatoDataGridViewCheckBoxColumn.ReadOnly = True
        Me.AnnullatoDataGridViewCheckBoxColumn.Visible = False
        '
        'ProgressivoannDataGridViewTextBoxColumn
        '
        Me.ProgressivoannDataGridViewTextBoxColumn.DataPropertyName = "progressivoann"
        Me.ProgressivoannDataGridViewTextBoxColumn.HeaderText = "progressivoann"
        Me.ProgressivoannDataGridViewTextBoxColumn.Name = "ProgressivoannDataGridViewTextBoxColumn"
        Me.ProgressivoannDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProgressivoannDataGridViewTextBoxColumn.Visible = False
        '
        'DataannDataGridViewTextBoxColumn
        '
        Me.DataannDataGridViewTextBoxColumn.DataPropertyName = "dataann"
        Me.DataannDataGridViewTextBoxColumn.HeaderText = "dataann"
        Me.DataannDataGridViewTextBoxColumn.Name = "DataannDataGridViewTextBoxColumn"
        Me.DataannDataGridViewTextBoxColumn.ReadOnly = True
        Me.DataannDataGridViewTextBoxColumn.Visible = False
        '
        'NoteDataGridViewTextBoxColumn
        '
        Me.NoteDataGridViewTextBoxColumn.DataPropertyName = "note"
        Me.NoteDataGridViewTextBoxColumn.HeaderText = "note"
        Me.NoteDataGridViewTextBoxColumn.Name = "NoteDataGridViewTextBoxColumn"
        Me.NoteDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoteDataGridViewTextBoxColumn.Visible = False
        '
        'IDScontrinoDataGridViewTextBoxColumn2
        '
        Me.IDScontrinoDataGridViewTextBoxColumn2.DataPropertyName = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn2.HeaderText = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn2.Name = "IDScontrinoDataGridViewTextBoxColumn2"
        Me.IDScontrinoDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IDScontrinoDataGridViewTextBoxColumn2.Visible = False
        '
        'ScontrinoBindingSource
        '
        Me.ScontrinoBindingSource.DataMember = "scontrino"
        Me.ScontrinoBindingSource.DataSource = Me.TellavikdbDataSet
        '
        'TellavikdbDataSet
        '
        Me.TellavikdbDataSet.DataSetName = "tellavikdbDataSet"
        Me.TellavikdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtuAnnullaInvio
        '
        Me.BtuAnnullaInvio.Location = New System.Drawing.Point(491, 133)
        Me.BtuAnnullaInvio.Name = "BtuAnnullaInvio"
        Me.BtuAnnullaInvio.Size = New System.Drawing.Size(111, 33)
        Me.BtuAnnullaInvio.TabIndex = 1
        Me.BtuAnnullaInvio.Text = "Annulla Invio"
        Me.BtuAnnullaInvio.UseVisualStyleBackColor = True
        '
        'BtuChiudi
        '
        Me.BtuChiudi.Location = New System.Drawing.Point(735, 436)
        Me.BtuChiudi.Name = "BtuChiudi"
        Me.BtuChiudi.Size = New System.Drawing.Size(77, 26)
        Me.BtuChiudi.TabIndex = 2
        Me.BtuChiudi.Text = "Chiudi"
        Me.BtuChiudi.UseVisualStyleBackColor = True
        '
        'PnlDettagli
        '
        Me.PnlDettagli.Controls.Add(Me.PnlTraciati)
        Me.PnlDettagli.Controls.Add(Me.GrpAdE)
        Me.PnlDettagli.Controls.Add(Me.BtuHide)
        Me.PnlDettagli.Controls.Add(TotaleLabel)
        Me.PnlDettagli.Controls.Add(Me.TxtTotaleScontrino)
        Me.PnlDettagli.Controls.Add(Me.BtuTraciato)
        Me.PnlDettagli.Controls.Add(Me.BtuReInvia)
        Me.PnlDettagli.Controls.Add(Me.BtuAnnullaInvio)
        Me.PnlDettagli.Controls.Add(NumeroLabel)
        Me.PnlDettagli.Controls.Add(Me.TxtNumeroScontrino)
        Me.PnlDettagli.Controls.Add(OraLabel)
        Me.PnlDettagli.Controls.Add(Me.TxtOra)
        Me.PnlDettagli.Controls.Add(DataLabel)
        Me.PnlDettagli.Controls.Add(Me.TxtData)
        Me.PnlDettagli.Controls.Add(DescrizioneLabel)
        Me.PnlDettagli.Controls.Add(Me.TxtDescrizioneScontrino)
        Me.PnlDettagli.Controls.Add(Me.GroupBox1)
        Me.PnlDettagli.Location = New System.Drawing.Point(30, 65)
        Me.PnlDettagli.Name = "PnlDettagli"
        Me.PnlDettagli.Size = New System.Drawing.Size(791, 397)
        Me.PnlDettagli.TabIndex = 3
        Me.PnlDettagli.Visible = False
        '
        'PnlTraciati
        '
        Me.PnlTraciati.Controls.Add(Me.BtuSalvaJson)
        Me.PnlTraciati.Controls.Add(Me.BtuHideJson)
        Me.PnlTraciati.Controls.Add(Me.TxtTracciatoJson)
        Me.PnlTraciati.Controls.Add(Me.TxtTracciatoScontrino)
        Me.PnlTraciati.Location = New System.Drawing.Point(22, 78)
        Me.PnlTraciati.Name = "PnlTraciati"
        Me.PnlTraciati.Size = New System.Drawing.Size(749, 273)
        Me.PnlTraciati.TabIndex = 4
        Me.PnlTraciati.Visible = False
        '
        'BtuSalvaJson
        '
        Me.BtuSalvaJson.Enabled = False
        Me.BtuSalvaJson.Location = New System.Drawing.Point(502, 213)
        Me.BtuSalvaJson.Name = "BtuSalvaJson"
        Me.BtuSalvaJson.Size = New System.Drawing.Size(77, 26)
        Me.BtuSalvaJson.TabIndex = 4
        Me.BtuSalvaJson.Text = "Salva Json"
        Me.BtuSalvaJson.UseVisualStyleBackColor = True
        '
        'BtuHideJson
        '
        Me.BtuHideJson.Location = New System.Drawing.Point(634, 213)
        Me.BtuHideJson.Name = "BtuHideJson"
        Me.BtuHideJson.Size = New System.Drawing.Size(77, 26)
        Me.BtuHideJson.TabIndex = 3
        Me.BtuHideJson.Text = "Chiudi"
        Me.BtuHideJson.UseVisualStyleBackColor = True
        '
        'TxtTracciatoJson
        '
        Me.TxtTracciatoJson.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "righeinvio", True))
        Me.TxtTracciatoJson.Location = New System.Drawing.Point(364, 18)
        Me.TxtTracciatoJson.Multiline = True
        Me.TxtTracciatoJson.Name = "TxtTracciatoJson"
        Me.TxtTracciatoJson.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtTracciatoJson.Size = New System.Drawing.Size(326, 182)
        Me.TxtTracciatoJson.TabIndex = 1
        '
        'TxtTracciatoScontrino
        '
        Me.TxtTracciatoScontrino.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "righescontrino", True))
        Me.TxtTracciatoScontrino.Location = New System.Drawing.Point(16, 18)
        Me.TxtTracciatoScontrino.Multiline = True
        Me.TxtTracciatoScontrino.Name = "TxtTracciatoScontrino"
        Me.TxtTracciatoScontrino.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtTracciatoScontrino.Size = New System.Drawing.Size(326, 182)
        Me.TxtTracciatoScontrino.TabIndex = 0
        '
        'GrpAdE
        '
        Me.GrpAdE.Controls.Add(Me.LblAnn)
        Me.GrpAdE.Controls.Add(Label2)
        Me.GrpAdE.Controls.Add(Me.DateTimePicker1)
        Me.GrpAdE.Controls.Add(Label1)
        Me.GrpAdE.Controls.Add(Me.TxtProgressivoAnn)
        Me.GrpAdE.Controls.Add(DatainvioLabel)
        Me.GrpAdE.Controls.Add(Me.TxtDataInvio)
        Me.GrpAdE.Controls.Add(Me.LblAdE)
        Me.GrpAdE.Controls.Add(ErroreLabel1)
        Me.GrpAdE.Controls.Add(Me.TxtErrore)
        Me.GrpAdE.Controls.Add(ErroreLabel)
        Me.GrpAdE.Controls.Add(Me.ErroreTextBox)
        Me.GrpAdE.Controls.Add(ProgressivoLabel)
        Me.GrpAdE.Controls.Add(Me.TxtProgressivo)
        Me.GrpAdE.Location = New System.Drawing.Point(22, 205)
        Me.GrpAdE.Name = "GrpAdE"
        Me.GrpAdE.Size = New System.Drawing.Size(717, 146)
        Me.GrpAdE.TabIndex = 12
        Me.GrpAdE.TabStop = False
        Me.GrpAdE.Text = "Risposta Agenzia delel Entrate"
        '
        'LblAnn
        '
        Me.LblAnn.AutoSize = True
        Me.LblAnn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "annullato", True))
        Me.LblAnn.Location = New System.Drawing.Point(649, 50)
        Me.LblAnn.Name = "LblAnn"
        Me.LblAnn.Size = New System.Drawing.Size(39, 13)
        Me.LblAnn.TabIndex = 19
        Me.LblAnn.Text = "Label4"
        Me.LblAnn.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScontrinoBindingSource, "dataann", True))
        Me.DateTimePicker1.Location = New System.Drawing.Point(469, 46)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(156, 20)
        Me.DateTimePicker1.TabIndex = 17
        '
        'TxtProgressivoAnn
        '
        Me.TxtProgressivoAnn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "progressivoann", True))
        Me.TxtProgressivoAnn.Location = New System.Drawing.Point(127, 44)
        Me.TxtProgressivoAnn.Name = "TxtProgressivoAnn"
        Me.TxtProgressivoAnn.Size = New System.Drawing.Size(258, 20)
        Me.TxtProgressivoAnn.TabIndex = 15
        '
        'TxtDataInvio
        '
        Me.TxtDataInvio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScontrinoBindingSource, "datainvio", True))
        Me.TxtDataInvio.Location = New System.Drawing.Point(469, 18)
        Me.TxtDataInvio.Name = "TxtDataInvio"
        Me.TxtDataInvio.Size = New System.Drawing.Size(156, 20)
        Me.TxtDataInvio.TabIndex = 13
        '
        'LblAdE
        '
        Me.LblAdE.AutoSize = True
        Me.LblAdE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblAdE.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAdE.Location = New System.Drawing.Point(606, 87)
        Me.LblAdE.Name = "LblAdE"
        Me.LblAdE.Size = New System.Drawing.Size(72, 42)
        Me.LblAdE.TabIndex = 12
        Me.LblAdE.Text = "OK"
        '
        'TxtErrore
        '
        Me.TxtErrore.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "errore", True))
        Me.TxtErrore.Location = New System.Drawing.Point(468, 87)
        Me.TxtErrore.Name = "TxtErrore"
        Me.TxtErrore.Size = New System.Drawing.Size(74, 20)
        Me.TxtErrore.TabIndex = 11
        '
        'ErroreTextBox
        '
        Me.ErroreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "risposta", True))
        Me.ErroreTextBox.Location = New System.Drawing.Point(116, 70)
        Me.ErroreTextBox.Multiline = True
        Me.ErroreTextBox.Name = "ErroreTextBox"
        Me.ErroreTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.ErroreTextBox.Size = New System.Drawing.Size(269, 70)
        Me.ErroreTextBox.TabIndex = 9
        '
        'TxtProgressivo
        '
        Me.TxtProgressivo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "progressivo", True))
        Me.TxtProgressivo.Location = New System.Drawing.Point(83, 18)
        Me.TxtProgressivo.Name = "TxtProgressivo"
        Me.TxtProgressivo.Size = New System.Drawing.Size(302, 20)
        Me.TxtProgressivo.TabIndex = 7
        '
        'BtuHide
        '
        Me.BtuHide.Location = New System.Drawing.Point(509, 169)
        Me.BtuHide.Name = "BtuHide"
        Me.BtuHide.Size = New System.Drawing.Size(77, 26)
        Me.BtuHide.TabIndex = 4
        Me.BtuHide.Text = "Chiudi"
        Me.BtuHide.UseVisualStyleBackColor = True
        '
        'TxtTotaleScontrino
        '
        Me.TxtTotaleScontrino.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "totale", True))
        Me.TxtTotaleScontrino.Location = New System.Drawing.Point(124, 113)
        Me.TxtTotaleScontrino.Name = "TxtTotaleScontrino"
        Me.TxtTotaleScontrino.Size = New System.Drawing.Size(100, 20)
        Me.TxtTotaleScontrino.TabIndex = 17
        '
        'BtuTraciato
        '
        Me.BtuTraciato.Location = New System.Drawing.Point(628, 172)
        Me.BtuTraciato.Name = "BtuTraciato"
        Me.BtuTraciato.Size = New System.Drawing.Size(70, 21)
        Me.BtuTraciato.TabIndex = 16
        Me.BtuTraciato.Text = "Tracciato"
        Me.BtuTraciato.UseVisualStyleBackColor = True
        '
        'BtuReInvia
        '
        Me.BtuReInvia.Enabled = False
        Me.BtuReInvia.Location = New System.Drawing.Point(626, 137)
        Me.BtuReInvia.Name = "BtuReInvia"
        Me.BtuReInvia.Size = New System.Drawing.Size(72, 24)
        Me.BtuReInvia.TabIndex = 15
        Me.BtuReInvia.Text = "ReInvia"
        Me.BtuReInvia.UseVisualStyleBackColor = True
        '
        'BtuStampa
        '
        Me.BtuStampa.Location = New System.Drawing.Point(23, 15)
        Me.BtuStampa.Name = "BtuStampa"
        Me.BtuStampa.Size = New System.Drawing.Size(75, 23)
        Me.BtuStampa.TabIndex = 14
        Me.BtuStampa.Text = "Stampa"
        Me.BtuStampa.UseVisualStyleBackColor = True
        '
        'TxtNumeroScontrino
        '
        Me.TxtNumeroScontrino.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "numero", True))
        Me.TxtNumeroScontrino.Location = New System.Drawing.Point(124, 78)
        Me.TxtNumeroScontrino.Name = "TxtNumeroScontrino"
        Me.TxtNumeroScontrino.Size = New System.Drawing.Size(100, 20)
        Me.TxtNumeroScontrino.TabIndex = 13
        '
        'TxtOra
        '
        Me.TxtOra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScontrinoBindingSource, "ora", True))
        Me.TxtOra.Location = New System.Drawing.Point(509, 57)
        Me.TxtOra.Name = "TxtOra"
        Me.TxtOra.Size = New System.Drawing.Size(200, 20)
        Me.TxtOra.TabIndex = 5
        '
        'TxtData
        '
        Me.TxtData.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ScontrinoBindingSource, "data", True))
        Me.TxtData.Location = New System.Drawing.Point(509, 20)
        Me.TxtData.Name = "TxtData"
        Me.TxtData.Size = New System.Drawing.Size(200, 20)
        Me.TxtData.TabIndex = 3
        '
        'TxtDescrizioneScontrino
        '
        Me.TxtDescrizioneScontrino.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScontrinoBindingSource, "descrizione", True))
        Me.TxtDescrizioneScontrino.Location = New System.Drawing.Point(124, 38)
        Me.TxtDescrizioneScontrino.Name = "TxtDescrizioneScontrino"
        Me.TxtDescrizioneScontrino.Size = New System.Drawing.Size(338, 20)
        Me.TxtDescrizioneScontrino.TabIndex = 1
        '
        'BtuRipristinarecord
        '
        Me.BtuRipristinarecord.Location = New System.Drawing.Point(30, 336)
        Me.BtuRipristinarecord.Name = "BtuRipristinarecord"
        Me.BtuRipristinarecord.Size = New System.Drawing.Size(97, 20)
        Me.BtuRipristinarecord.TabIndex = 4
        Me.BtuRipristinarecord.Text = "Vedi Tutto"
        Me.BtuRipristinarecord.UseVisualStyleBackColor = True
        '
        'PrtDocumento
        '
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
        'GrpBoxAzienda
        '
        Me.GrpBoxAzienda.Controls.Add(Me.LblDenominazione)
        Me.GrpBoxAzienda.Controls.Add(Me.Label4)
        Me.GrpBoxAzienda.Controls.Add(Me.LblPartitaIva)
        Me.GrpBoxAzienda.Location = New System.Drawing.Point(12, 422)
        Me.GrpBoxAzienda.Name = "GrpBoxAzienda"
        Me.GrpBoxAzienda.Size = New System.Drawing.Size(407, 40)
        Me.GrpBoxAzienda.TabIndex = 63
        Me.GrpBoxAzienda.TabStop = False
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
        'ConfiguraBindingSource
        '
        Me.ConfiguraBindingSource.DataMember = "configura"
        Me.ConfiguraBindingSource.DataSource = Me.TellavikdbDataSet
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
        'DbGridRigheScontrino
        '
        Me.DbGridRigheScontrino.AllowUserToAddRows = False
        Me.DbGridRigheScontrino.AutoGenerateColumns = False
        Me.DbGridRigheScontrino.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DbGridRigheScontrino.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.DescrizioneDataGridViewTextBoxColumn1, Me.IDScontrinoDataGridViewTextBoxColumn, Me.NScontrinoDataGridViewTextBoxColumn, Me.IvaDataGridViewTextBoxColumn, Me.PrezzoDataGridViewTextBoxColumn, Me.ImportoDataGridViewTextBoxColumn, Me.QuantitaDataGridViewTextBoxColumn, Me.IvaRigaDataGridViewTextBoxColumn})
        Me.DbGridRigheScontrino.DataSource = Me.RigheScontrinoBindingSource
        Me.DbGridRigheScontrino.Location = New System.Drawing.Point(562, 510)
        Me.DbGridRigheScontrino.Name = "DbGridRigheScontrino"
        Me.DbGridRigheScontrino.Size = New System.Drawing.Size(240, 150)
        Me.DbGridRigheScontrino.TabIndex = 64
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        '
        'DescrizioneDataGridViewTextBoxColumn1
        '
        Me.DescrizioneDataGridViewTextBoxColumn1.DataPropertyName = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn1.HeaderText = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn1.Name = "DescrizioneDataGridViewTextBoxColumn1"
        '
        'IDScontrinoDataGridViewTextBoxColumn
        '
        Me.IDScontrinoDataGridViewTextBoxColumn.DataPropertyName = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn.HeaderText = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn.Name = "IDScontrinoDataGridViewTextBoxColumn"
        '
        'NScontrinoDataGridViewTextBoxColumn
        '
        Me.NScontrinoDataGridViewTextBoxColumn.DataPropertyName = "NScontrino"
        Me.NScontrinoDataGridViewTextBoxColumn.HeaderText = "NScontrino"
        Me.NScontrinoDataGridViewTextBoxColumn.Name = "NScontrinoDataGridViewTextBoxColumn"
        '
        'IvaDataGridViewTextBoxColumn
        '
        Me.IvaDataGridViewTextBoxColumn.DataPropertyName = "iva"
        Me.IvaDataGridViewTextBoxColumn.HeaderText = "iva"
        Me.IvaDataGridViewTextBoxColumn.Name = "IvaDataGridViewTextBoxColumn"
        '
        'PrezzoDataGridViewTextBoxColumn
        '
        Me.PrezzoDataGridViewTextBoxColumn.DataPropertyName = "Prezzo"
        Me.PrezzoDataGridViewTextBoxColumn.HeaderText = "Prezzo"
        Me.PrezzoDataGridViewTextBoxColumn.Name = "PrezzoDataGridViewTextBoxColumn"
        '
        'ImportoDataGridViewTextBoxColumn
        '
        Me.ImportoDataGridViewTextBoxColumn.DataPropertyName = "Importo"
        Me.ImportoDataGridViewTextBoxColumn.HeaderText = "Importo"
        Me.ImportoDataGridViewTextBoxColumn.Name = "ImportoDataGridViewTextBoxColumn"
        '
        'QuantitaDataGridViewTextBoxColumn
        '
        Me.QuantitaDataGridViewTextBoxColumn.DataPropertyName = "Quantita"
        Me.QuantitaDataGridViewTextBoxColumn.HeaderText = "Quantita"
        Me.QuantitaDataGridViewTextBoxColumn.Name = "QuantitaDataGridViewTextBoxColumn"
        '
        'IvaRigaDataGridViewTextBoxColumn
        '
        Me.IvaRigaDataGridViewTextBoxColumn.DataPropertyName = "IvaRiga"
        Me.IvaRigaDataGridViewTextBoxColumn.HeaderText = "IvaRiga"
        Me.IvaRigaDataGridViewTextBoxColumn.Name = "IvaRigaDataGridViewTextBoxColumn"
        '
        'RigheScontrinoBindingSource
        '
        Me.RigheScontrinoBindingSource.DataMember = "RigheScontrino"
        Me.RigheScontrinoBindingSource.DataSource = Me.TellavikdbDataSet
        '
        'DbGridTestaScontrino
        '
        Me.DbGridTestaScontrino.AllowUserToAddRows = False
        Me.DbGridTestaScontrino.AutoGenerateColumns = False
        Me.DbGridTestaScontrino.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DbGridTestaScontrino.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.IDScontrinoDataGridViewTextBoxColumn1, Me.ProgressivoDataGridViewTextBoxColumn1, Me.NScontrinoDataGridViewTextBoxColumn1, Me.SubTotaleDataGridViewTextBoxColumn, Me.TotaleDataGridViewTextBoxColumn, Me.DiCuiIvaDataGridViewTextBoxColumn, Me.ContanteDataGridViewTextBoxColumn, Me.RestoDataGridViewTextBoxColumn, Me.LotteriaDataGridViewTextBoxColumn, Me.DataDataGridViewTextBoxColumn1, Me.NonRiscossoDataGridViewTextBoxColumn, Me.MessaggiDataGridViewTextBoxColumn, Me.ElettronicoDataGridViewTextBoxColumn})
        Me.DbGridTestaScontrino.DataSource = Me.TestaScontrinoBindingSource
        Me.DbGridTestaScontrino.Location = New System.Drawing.Point(282, 510)
        Me.DbGridTestaScontrino.Name = "DbGridTestaScontrino"
        Me.DbGridTestaScontrino.Size = New System.Drawing.Size(240, 150)
        Me.DbGridTestaScontrino.TabIndex = 65
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        '
        'IDScontrinoDataGridViewTextBoxColumn1
        '
        Me.IDScontrinoDataGridViewTextBoxColumn1.DataPropertyName = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn1.HeaderText = "IDScontrino"
        Me.IDScontrinoDataGridViewTextBoxColumn1.Name = "IDScontrinoDataGridViewTextBoxColumn1"
        '
        'ProgressivoDataGridViewTextBoxColumn1
        '
        Me.ProgressivoDataGridViewTextBoxColumn1.DataPropertyName = "Progressivo"
        Me.ProgressivoDataGridViewTextBoxColumn1.HeaderText = "Progressivo"
        Me.ProgressivoDataGridViewTextBoxColumn1.Name = "ProgressivoDataGridViewTextBoxColumn1"
        '
        'NScontrinoDataGridViewTextBoxColumn1
        '
        Me.NScontrinoDataGridViewTextBoxColumn1.DataPropertyName = "NScontrino"
        Me.NScontrinoDataGridViewTextBoxColumn1.HeaderText = "NScontrino"
        Me.NScontrinoDataGridViewTextBoxColumn1.Name = "NScontrinoDataGridViewTextBoxColumn1"
        '
        'SubTotaleDataGridViewTextBoxColumn
        '
        Me.SubTotaleDataGridViewTextBoxColumn.DataPropertyName = "SubTotale"
        Me.SubTotaleDataGridViewTextBoxColumn.HeaderText = "SubTotale"
        Me.SubTotaleDataGridViewTextBoxColumn.Name = "SubTotaleDataGridViewTextBoxColumn"
        '
        'TotaleDataGridViewTextBoxColumn
        '
        Me.TotaleDataGridViewTextBoxColumn.DataPropertyName = "Totale"
        Me.TotaleDataGridViewTextBoxColumn.HeaderText = "Totale"
        Me.TotaleDataGridViewTextBoxColumn.Name = "TotaleDataGridViewTextBoxColumn"
        '
        'DiCuiIvaDataGridViewTextBoxColumn
        '
        Me.DiCuiIvaDataGridViewTextBoxColumn.DataPropertyName = "DiCuiIva"
        Me.DiCuiIvaDataGridViewTextBoxColumn.HeaderText = "DiCuiIva"
        Me.DiCuiIvaDataGridViewTextBoxColumn.Name = "DiCuiIvaDataGridViewTextBoxColumn"
        '
        'ContanteDataGridViewTextBoxColumn
        '
        Me.ContanteDataGridViewTextBoxColumn.DataPropertyName = "Contante"
        Me.ContanteDataGridViewTextBoxColumn.HeaderText = "Contante"
        Me.ContanteDataGridViewTextBoxColumn.Name = "ContanteDataGridViewTextBoxColumn"
        '
        'RestoDataGridViewTextBoxColumn
        '
        Me.RestoDataGridViewTextBoxColumn.DataPropertyName = "Resto"
        Me.RestoDataGridViewTextBoxColumn.HeaderText = "Resto"
        Me.RestoDataGridViewTextBoxColumn.Name = "RestoDataGridViewTextBoxColumn"
        '
        'LotteriaDataGridViewTextBoxColumn
        '
        Me.LotteriaDataGridViewTextBoxColumn.DataPropertyName = "Lotteria"
        Me.LotteriaDataGridViewTextBoxColumn.HeaderText = "Lotteria"
        Me.LotteriaDataGridViewTextBoxColumn.Name = "LotteriaDataGridViewTextBoxColumn"
        '
        'DataDataGridViewTextBoxColumn1
        '
        Me.DataDataGridViewTextBoxColumn1.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn1.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn1.Name = "DataDataGridViewTextBoxColumn1"
        '
        'NonRiscossoDataGridViewTextBoxColumn
        '
        Me.NonRiscossoDataGridViewTextBoxColumn.DataPropertyName = "NonRiscosso"
        Me.NonRiscossoDataGridViewTextBoxColumn.HeaderText = "NonRiscosso"
        Me.NonRiscossoDataGridViewTextBoxColumn.Name = "NonRiscossoDataGridViewTextBoxColumn"
        '
        'MessaggiDataGridViewTextBoxColumn
        '
        Me.MessaggiDataGridViewTextBoxColumn.DataPropertyName = "messaggi"
        Me.MessaggiDataGridViewTextBoxColumn.HeaderText = "messaggi"
        Me.MessaggiDataGridViewTextBoxColumn.Name = "MessaggiDataGridViewTextBoxColumn"
        '
        'ElettronicoDataGridViewTextBoxColumn
        '
        Me.ElettronicoDataGridViewTextBoxColumn.DataPropertyName = "Elettronico"
        Me.ElettronicoDataGridViewTextBoxColumn.HeaderText = "Elettronico"
        Me.ElettronicoDataGridViewTextBoxColumn.Name = "ElettronicoDataGridViewTextBoxColumn"
        '
        'TestaScontrinoBindingSource
        '
        Me.TestaScontrinoBindingSource.DataMember = "TestaScontrino"
        Me.TestaScontrinoBindingSource.DataSource = Me.TellavikdbDataSet
        '
        'ScontrinoTableAdapter
        '
        Me.ScontrinoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CodiceErroreTableAdapter = Nothing
        Me.TableAdapterManager.CodiciIvaTableAdapter = Nothing
        Me.TableAdapterManager.configuraTableAdapter = Me.ConfiguraTableAdapter
        Me.TableAdapterManager.RigheScontrinoTableAdapter = Me.RigheScontrinoTableAdapter
        Me.TableAdapterManager.scontrinoTableAdapter = Me.ScontrinoTableAdapter
        Me.TableAdapterManager.TestaScontrinoTableAdapter = Me.TestaScontrinoTableAdapter
        Me.TableAdapterManager.UpdateOrder = TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ConfiguraTableAdapter
        '
        Me.ConfiguraTableAdapter.ClearBeforeFill = True
        '
        'RigheScontrinoTableAdapter
        '
        Me.RigheScontrinoTableAdapter.ClearBeforeFill = True
        '
        'TestaScontrinoTableAdapter
        '
        Me.TestaScontrinoTableAdapter.ClearBeforeFill = True
        '
        'LblId
        '
        Me.LblId.AutoSize = True
        Me.LblId.Location = New System.Drawing.Point(47, 519)
        Me.LblId.Name = "LblId"
        Me.LblId.Size = New System.Drawing.Size(18, 13)
        Me.LblId.TabIndex = 66
        Me.LblId.Text = "ID"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'GrpBoxStampa
        '
        Me.GrpBoxStampa.Controls.Add(Me.LblCaratteri)
        Me.GrpBoxStampa.Controls.Add(Me.LblNumeratore)
        Me.GrpBoxStampa.Controls.Add(Me.LblColonne)
        Me.GrpBoxStampa.Location = New System.Drawing.Point(66, 496)
        Me.GrpBoxStampa.Name = "GrpBoxStampa"
        Me.GrpBoxStampa.Size = New System.Drawing.Size(121, 80)
        Me.GrpBoxStampa.TabIndex = 67
        Me.GrpBoxStampa.TabStop = False
        Me.GrpBoxStampa.Text = "Variabili Stampe"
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
        'GrpboxScontrino
        '
        Me.GrpboxScontrino.Controls.Add(Me.LblTotaleIva)
        Me.GrpboxScontrino.Controls.Add(Me.LblCortesia1)
        Me.GrpboxScontrino.Controls.Add(Me.TxtCodiceIva)
        Me.GrpboxScontrino.Controls.Add(Me.LblCortesia)
        Me.GrpboxScontrino.Controls.Add(CodiceLabel)
        Me.GrpboxScontrino.Location = New System.Drawing.Point(209, 518)
        Me.GrpboxScontrino.Name = "GrpboxScontrino"
        Me.GrpboxScontrino.Size = New System.Drawing.Size(66, 45)
        Me.GrpboxScontrino.TabIndex = 68
        Me.GrpboxScontrino.TabStop = False
        Me.GrpboxScontrino.Text = "Scontrino"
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
        'TxtCodiceIva
        '
        Me.TxtCodiceIva.Location = New System.Drawing.Point(88, 71)
        Me.TxtCodiceIva.Name = "TxtCodiceIva"
        Me.TxtCodiceIva.Size = New System.Drawing.Size(68, 20)
        Me.TxtCodiceIva.TabIndex = 38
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
        'GrpBoxIntestazione
        '
        Me.GrpBoxIntestazione.Controls.Add(Me.LblDescrizione)
        Me.GrpBoxIntestazione.Controls.Add(Me.LblVia)
        Me.GrpBoxIntestazione.Controls.Add(Me.Lblcap)
        Me.GrpBoxIntestazione.Controls.Add(Me.LblLocalita)
        Me.GrpBoxIntestazione.Controls.Add(Me.LblProvincia)
        Me.GrpBoxIntestazione.Location = New System.Drawing.Point(132, 582)
        Me.GrpBoxIntestazione.Name = "GrpBoxIntestazione"
        Me.GrpBoxIntestazione.Size = New System.Drawing.Size(91, 38)
        Me.GrpBoxIntestazione.TabIndex = 69
        Me.GrpBoxIntestazione.TabStop = False
        Me.GrpBoxIntestazione.Text = "Intestazione"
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
        'ChkBoxPrezzoInvisibile
        '
        Me.ChkBoxPrezzoInvisibile.AutoSize = True
        Me.ChkBoxPrezzoInvisibile.Location = New System.Drawing.Point(113, 19)
        Me.ChkBoxPrezzoInvisibile.Name = "ChkBoxPrezzoInvisibile"
        Me.ChkBoxPrezzoInvisibile.Size = New System.Drawing.Size(101, 17)
        Me.ChkBoxPrezzoInvisibile.TabIndex = 18
        Me.ChkBoxPrezzoInvisibile.Text = "Prezzo Invisibile"
        Me.ChkBoxPrezzoInvisibile.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkBoxPrezzoInvisibile)
        Me.GroupBox1.Controls.Add(Me.BtuStampa)
        Me.GroupBox1.Location = New System.Drawing.Point(486, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 44)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ristampa"
        '
        'FrmVediInvii
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 478)
        Me.Controls.Add(Me.GrpBoxIntestazione)
        Me.Controls.Add(Me.GrpboxScontrino)
        Me.Controls.Add(Me.GrpBoxStampa)
        Me.Controls.Add(Me.LblId)
        Me.Controls.Add(Me.DbGridTestaScontrino)
        Me.Controls.Add(Me.DbGridRigheScontrino)
        Me.Controls.Add(Me.GrpBoxAzienda)
        Me.Controls.Add(Me.PnlDettagli)
        Me.Controls.Add(Me.BtuChiudi)
        Me.Controls.Add(Me.DtGridScontrini)
        Me.Controls.Add(Me.BtuRipristinarecord)
        Me.Name = "FrmVediInvii"
        Me.Text = "FrmVediInvii"
        CType(Me.DtGridScontrini, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScontrinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellavikdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDettagli.ResumeLayout(False)
        Me.PnlDettagli.PerformLayout()
        Me.PnlTraciati.ResumeLayout(False)
        Me.PnlTraciati.PerformLayout()
        Me.GrpAdE.ResumeLayout(False)
        Me.GrpAdE.PerformLayout()
        Me.GrpBoxAzienda.ResumeLayout(False)
        Me.GrpBoxAzienda.PerformLayout()
        CType(Me.ConfiguraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbGridRigheScontrino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RigheScontrinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbGridTestaScontrino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TestaScontrinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBoxStampa.ResumeLayout(False)
        Me.GrpBoxStampa.PerformLayout()
        Me.GrpboxScontrino.ResumeLayout(False)
        Me.GrpboxScontrino.PerformLayout()
        Me.GrpBoxIntestazione.ResumeLayout(False)
        Me.GrpBoxIntestazione.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DtGridScontrini As System.Windows.Forms.DataGridView
    Friend WithEvents TellavikdbDataSet As TellaVik.tellavikdbDataSet
    Friend WithEvents ScontrinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScontrinoTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.scontrinoTableAdapter
    Friend WithEvents BtuAnnullaInvio As System.Windows.Forms.Button
    Friend WithEvents BtuChiudi As System.Windows.Forms.Button
    Friend WithEvents PnlDettagli As System.Windows.Forms.Panel
    Friend WithEvents GrpAdE As System.Windows.Forms.GroupBox
    Friend WithEvents LblAdE As System.Windows.Forms.Label
    Friend WithEvents TxtErrore As System.Windows.Forms.TextBox
    Friend WithEvents ErroreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxtProgressivo As System.Windows.Forms.TextBox
    Friend WithEvents TxtOra As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtData As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtDescrizioneScontrino As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BtuStampa As System.Windows.Forms.Button
    Friend WithEvents TxtNumeroScontrino As System.Windows.Forms.TextBox
    Friend WithEvents TxtDataInvio As System.Windows.Forms.DateTimePicker
    Friend WithEvents BtuTraciato As System.Windows.Forms.Button
    Friend WithEvents BtuReInvia As System.Windows.Forms.Button
    Friend WithEvents TxtTotaleScontrino As System.Windows.Forms.TextBox
    Friend WithEvents BtuHide As System.Windows.Forms.Button
    Friend WithEvents PnlTraciati As System.Windows.Forms.Panel
    Friend WithEvents TxtTracciatoJson As System.Windows.Forms.TextBox
    Friend WithEvents TxtTracciatoScontrino As System.Windows.Forms.TextBox
    Friend WithEvents BtuSalvaJson As System.Windows.Forms.Button
    Friend WithEvents BtuHideJson As System.Windows.Forms.Button
    Friend WithEvents TxtProgressivoAnn As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblAnn As System.Windows.Forms.Label
    Friend WithEvents BtuRipristinarecord As System.Windows.Forms.Button
    Friend WithEvents PrtDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrtPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ConfiguraTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.configuraTableAdapter
    Friend WithEvents GrpBoxAzienda As System.Windows.Forms.GroupBox
    Friend WithEvents LblDenominazione As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblPartitaIva As System.Windows.Forms.Label
    Friend WithEvents ConfiguraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TestaScontrinoTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.TestaScontrinoTableAdapter
    Friend WithEvents TestaScontrinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RigheScontrinoTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.RigheScontrinoTableAdapter
    Friend WithEvents RigheScontrinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DbGridRigheScontrino As System.Windows.Forms.DataGridView
    Friend WithEvents DbGridTestaScontrino As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDScontrinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NScontrinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IvaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrezzoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantitaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IvaRigaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDScontrinoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgressivoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NScontrinoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubTotaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiCuiIvaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContanteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RestoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LotteriaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NonRiscossoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessaggiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElettronicoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblId As System.Windows.Forms.Label
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrpBoxStampa As System.Windows.Forms.GroupBox
    Friend WithEvents LblCaratteri As System.Windows.Forms.Label
    Friend WithEvents LblNumeratore As System.Windows.Forms.Label
    Friend WithEvents LblColonne As System.Windows.Forms.Label
    Friend WithEvents GrpboxScontrino As System.Windows.Forms.GroupBox
    Friend WithEvents LblTotaleIva As System.Windows.Forms.Label
    Friend WithEvents LblCortesia1 As System.Windows.Forms.Label
    Friend WithEvents TxtCodiceIva As System.Windows.Forms.TextBox
    Friend WithEvents LblCortesia As System.Windows.Forms.Label
    Friend WithEvents GrpBoxIntestazione As System.Windows.Forms.GroupBox
    Friend WithEvents LblDescrizione As System.Windows.Forms.Label
    Friend WithEvents LblVia As System.Windows.Forms.Label
    Friend WithEvents Lblcap As System.Windows.Forms.Label
    Friend WithEvents LblLocalita As System.Windows.Forms.Label
    Friend WithEvents LblProvincia As System.Windows.Forms.Label
    Friend WithEvents IDDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OraDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgressivoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdinvioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RighescontrinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RigheinvioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RispostaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErroreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatainvioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnnullatoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ProgressivoannDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataannDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDScontrinoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkBoxPrezzoInvisibile As System.Windows.Forms.CheckBox
End Class
