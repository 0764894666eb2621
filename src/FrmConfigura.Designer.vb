<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfigura
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TipoStampanteLabel As System.Windows.Forms.Label
        Dim ColonneLabel As System.Windows.Forms.Label
        Dim TxtNumeroCaratteri As System.Windows.Forms.Label
        Dim NomeStampanteLabel As System.Windows.Forms.Label
        Dim CortesiaLabel As System.Windows.Forms.Label
        Dim Cortesia1Label As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TbpAzienda = New System.Windows.Forms.TabPage()
        Me.TxtCap = New System.Windows.Forms.TextBox()
        Me.ConfiguraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TellavikdbDataSet = New TellaVik.tellavikdbDataSet()
        Me.TxtProvincia = New System.Windows.Forms.TextBox()
        Me.TxtLocalita = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtIndirizzo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtDenominazione = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtScadenza = New System.Windows.Forms.TextBox()
        Me.TxtContatto = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtReferente = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtPartitaIva = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtRagioneSociale = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbpAccount = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtuTest = New System.Windows.Forms.Button()
        Me.TxtServices = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtApiKey = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TbpAvanzate = New System.Windows.Forms.TabPage()
        Me.LblPercorso = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtPrefisso = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtuPercorso = New System.Windows.Forms.Button()
        Me.TxtPercorso = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TbpMessaggi = New System.Windows.Forms.TabPage()
        Me.TxtMsgCortesia1 = New System.Windows.Forms.TextBox()
        Me.TxtMsgCortesia = New System.Windows.Forms.TextBox()
        Me.TbpStampante = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RdbColonne80 = New System.Windows.Forms.RadioButton()
        Me.RdbColonne58 = New System.Windows.Forms.RadioButton()
        Me.TxtCaratteri = New System.Windows.Forms.TextBox()
        Me.TxtColonne = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CmbSysPrint = New System.Windows.Forms.ComboBox()
        Me.BtuSelezionaStampante = New System.Windows.Forms.Button()
        Me.TxtNomeStampante = New System.Windows.Forms.TextBox()
        Me.TxtTipoStampante = New System.Windows.Forms.TextBox()
        Me.BtuSalva = New System.Windows.Forms.Button()
        Me.DirSearch = New System.Windows.Forms.FolderBrowserDialog()
        Me.BtuChiudi = New System.Windows.Forms.Button()
        Me.PrtDocumento = New System.Drawing.Printing.PrintDocument()
        Me.ConfiguraTableAdapter = New TellaVik.tellavikdbDataSetTableAdapters.configuraTableAdapter()
        Me.TableAdapterManager = New TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager()
        TipoStampanteLabel = New System.Windows.Forms.Label()
        ColonneLabel = New System.Windows.Forms.Label()
        TxtNumeroCaratteri = New System.Windows.Forms.Label()
        NomeStampanteLabel = New System.Windows.Forms.Label()
        CortesiaLabel = New System.Windows.Forms.Label()
        Cortesia1Label = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TbpAzienda.SuspendLayout()
        CType(Me.ConfiguraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellavikdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TbpAccount.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TbpAvanzate.SuspendLayout()
        Me.TbpMessaggi.SuspendLayout()
        Me.TbpStampante.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TipoStampanteLabel
        '
        TipoStampanteLabel.AutoSize = True
        TipoStampanteLabel.Location = New System.Drawing.Point(106, 88)
        TipoStampanteLabel.Name = "TipoStampanteLabel"
        TipoStampanteLabel.Size = New System.Drawing.Size(85, 13)
        TipoStampanteLabel.TabIndex = 1
        TipoStampanteLabel.Text = "Tipo Stampante:"
        '
        'ColonneLabel
        '
        ColonneLabel.AutoSize = True
        ColonneLabel.Location = New System.Drawing.Point(64, 52)
        ColonneLabel.Name = "ColonneLabel"
        ColonneLabel.Size = New System.Drawing.Size(49, 13)
        ColonneLabel.TabIndex = 3
        ColonneLabel.Text = "Colonne:"
        '
        'TxtNumeroCaratteri
        '
        TxtNumeroCaratteri.AutoSize = True
        TxtNumeroCaratteri.Location = New System.Drawing.Point(62, 82)
        TxtNumeroCaratteri.Name = "TxtNumeroCaratteri"
        TxtNumeroCaratteri.Size = New System.Drawing.Size(46, 13)
        TxtNumeroCaratteri.TabIndex = 5
        TxtNumeroCaratteri.Text = "Caratteri"
        '
        'NomeStampanteLabel
        '
        NomeStampanteLabel.AutoSize = True
        NomeStampanteLabel.Location = New System.Drawing.Point(99, 50)
        NomeStampanteLabel.Name = "NomeStampanteLabel"
        NomeStampanteLabel.Size = New System.Drawing.Size(92, 13)
        NomeStampanteLabel.TabIndex = 8
        NomeStampanteLabel.Text = "Nome Stampante:"
        '
        'CortesiaLabel
        '
        CortesiaLabel.AutoSize = True
        CortesiaLabel.Location = New System.Drawing.Point(84, 44)
        CortesiaLabel.Name = "CortesiaLabel"
        CortesiaLabel.Size = New System.Drawing.Size(99, 13)
        CortesiaLabel.TabIndex = 0
        CortesiaLabel.Text = "Messaggio Cortesia"
        '
        'Cortesia1Label
        '
        Cortesia1Label.AutoSize = True
        Cortesia1Label.Location = New System.Drawing.Point(84, 86)
        Cortesia1Label.Name = "Cortesia1Label"
        Cortesia1Label.Size = New System.Drawing.Size(99, 13)
        Cortesia1Label.TabIndex = 2
        Cortesia1Label.Text = "Messaggio Cortesia"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TbpAzienda)
        Me.TabControl1.Controls.Add(Me.TbpAccount)
        Me.TabControl1.Controls.Add(Me.TbpAvanzate)
        Me.TabControl1.Controls.Add(Me.TbpMessaggi)
        Me.TabControl1.Controls.Add(Me.TbpStampante)
        Me.TabControl1.Location = New System.Drawing.Point(24, 22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(717, 433)
        Me.TabControl1.TabIndex = 0
        '
        'TbpAzienda
        '
        Me.TbpAzienda.Controls.Add(Me.TxtCap)
        Me.TbpAzienda.Controls.Add(Me.TxtProvincia)
        Me.TbpAzienda.Controls.Add(Me.TxtLocalita)
        Me.TbpAzienda.Controls.Add(Me.Label14)
        Me.TbpAzienda.Controls.Add(Me.TxtIndirizzo)
        Me.TbpAzienda.Controls.Add(Me.Label13)
        Me.TbpAzienda.Controls.Add(Me.TxtDenominazione)
        Me.TbpAzienda.Controls.Add(Me.Label12)
        Me.TbpAzienda.Controls.Add(Me.Panel1)
        Me.TbpAzienda.Controls.Add(Me.TxtPartitaIva)
        Me.TbpAzienda.Controls.Add(Me.Label2)
        Me.TbpAzienda.Controls.Add(Me.TxtRagioneSociale)
        Me.TbpAzienda.Controls.Add(Me.Label1)
        Me.TbpAzienda.Location = New System.Drawing.Point(4, 22)
        Me.TbpAzienda.Name = "TbpAzienda"
        Me.TbpAzienda.Padding = New System.Windows.Forms.Padding(3)
        Me.TbpAzienda.Size = New System.Drawing.Size(709, 407)
        Me.TbpAzienda.TabIndex = 0
        Me.TbpAzienda.Text = "Azienda"
        Me.TbpAzienda.UseVisualStyleBackColor = True
        '
        'TxtCap
        '
        Me.TxtCap.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "cap", True))
        Me.TxtCap.Location = New System.Drawing.Point(183, 138)
        Me.TxtCap.Name = "TxtCap"
        Me.TxtCap.Size = New System.Drawing.Size(71, 20)
        Me.TxtCap.TabIndex = 12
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
        'TxtProvincia
        '
        Me.TxtProvincia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Provincia", True))
        Me.TxtProvincia.Location = New System.Drawing.Point(555, 138)
        Me.TxtProvincia.Name = "TxtProvincia"
        Me.TxtProvincia.Size = New System.Drawing.Size(79, 20)
        Me.TxtProvincia.TabIndex = 11
        '
        'TxtLocalita
        '
        Me.TxtLocalita.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Localita", True))
        Me.TxtLocalita.Location = New System.Drawing.Point(266, 138)
        Me.TxtLocalita.Name = "TxtLocalita"
        Me.TxtLocalita.Size = New System.Drawing.Size(261, 20)
        Me.TxtLocalita.TabIndex = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(38, 141)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(121, 13)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "CAP, Località, Provincia"
        '
        'TxtIndirizzo
        '
        Me.TxtIndirizzo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Indirizzo", True))
        Me.TxtIndirizzo.Location = New System.Drawing.Point(183, 112)
        Me.TxtIndirizzo.Name = "TxtIndirizzo"
        Me.TxtIndirizzo.Size = New System.Drawing.Size(451, 20)
        Me.TxtIndirizzo.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(38, 115)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Indirizzi, Civico"
        '
        'TxtDenominazione
        '
        Me.TxtDenominazione.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Descrizione2", True))
        Me.TxtDenominazione.Location = New System.Drawing.Point(183, 58)
        Me.TxtDenominazione.Name = "TxtDenominazione"
        Me.TxtDenominazione.Size = New System.Drawing.Size(451, 20)
        Me.TxtDenominazione.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(38, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Denomonazione"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TxtScadenza)
        Me.Panel1.Controls.Add(Me.TxtContatto)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TxtReferente)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(76, 231)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(558, 153)
        Me.Panel1.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(30, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Scadenza"
        '
        'TxtScadenza
        '
        Me.TxtScadenza.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "scadenza", True))
        Me.TxtScadenza.Location = New System.Drawing.Point(115, 87)
        Me.TxtScadenza.Name = "TxtScadenza"
        Me.TxtScadenza.Size = New System.Drawing.Size(128, 20)
        Me.TxtScadenza.TabIndex = 4
        '
        'TxtContatto
        '
        Me.TxtContatto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "contatto", True))
        Me.TxtContatto.Location = New System.Drawing.Point(115, 54)
        Me.TxtContatto.Name = "TxtContatto"
        Me.TxtContatto.Size = New System.Drawing.Size(387, 20)
        Me.TxtContatto.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Contatto"
        '
        'TxtReferente
        '
        Me.TxtReferente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "referente", True))
        Me.TxtReferente.Location = New System.Drawing.Point(115, 19)
        Me.TxtReferente.Name = "TxtReferente"
        Me.TxtReferente.Size = New System.Drawing.Size(390, 20)
        Me.TxtReferente.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Referente"
        '
        'TxtPartitaIva
        '
        Me.TxtPartitaIva.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "PartitaIva", True))
        Me.TxtPartitaIva.Location = New System.Drawing.Point(183, 86)
        Me.TxtPartitaIva.Name = "TxtPartitaIva"
        Me.TxtPartitaIva.Size = New System.Drawing.Size(451, 20)
        Me.TxtPartitaIva.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Partita Iva / Codice Fiscale"
        '
        'TxtRagioneSociale
        '
        Me.TxtRagioneSociale.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Descrizione", True))
        Me.TxtRagioneSociale.Location = New System.Drawing.Point(183, 32)
        Me.TxtRagioneSociale.Name = "TxtRagioneSociale"
        Me.TxtRagioneSociale.Size = New System.Drawing.Size(451, 20)
        Me.TxtRagioneSociale.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(38, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ragione Sociale"
        '
        'TbpAccount
        '
        Me.TbpAccount.Controls.Add(Me.Panel2)
        Me.TbpAccount.Controls.Add(Me.TxtPassword)
        Me.TbpAccount.Controls.Add(Me.Label7)
        Me.TbpAccount.Controls.Add(Me.TxtApiKey)
        Me.TbpAccount.Controls.Add(Me.Label6)
        Me.TbpAccount.Location = New System.Drawing.Point(4, 22)
        Me.TbpAccount.Name = "TbpAccount"
        Me.TbpAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.TbpAccount.Size = New System.Drawing.Size(709, 407)
        Me.TbpAccount.TabIndex = 1
        Me.TbpAccount.Text = "Account"
        Me.TbpAccount.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.BtuTest)
        Me.Panel2.Controls.Add(Me.TxtServices)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Location = New System.Drawing.Point(35, 137)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(567, 119)
        Me.Panel2.TabIndex = 7
        '
        'BtuTest
        '
        Me.BtuTest.BackColor = System.Drawing.Color.Gray
        Me.BtuTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtuTest.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtuTest.Location = New System.Drawing.Point(444, 63)
        Me.BtuTest.Name = "BtuTest"
        Me.BtuTest.Size = New System.Drawing.Size(76, 29)
        Me.BtuTest.TabIndex = 6
        Me.BtuTest.Text = "Test"
        Me.BtuTest.UseVisualStyleBackColor = False
        '
        'TxtServices
        '
        Me.TxtServices.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "services", True))
        Me.TxtServices.Location = New System.Drawing.Point(154, 24)
        Me.TxtServices.Name = "TxtServices"
        Me.TxtServices.Size = New System.Drawing.Size(367, 20)
        Me.TxtServices.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Services"
        '
        'TxtPassword
        '
        Me.TxtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Password", True))
        Me.TxtPassword.Location = New System.Drawing.Point(188, 96)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.Size = New System.Drawing.Size(368, 20)
        Me.TxtPassword.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(55, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Password"
        '
        'TxtApiKey
        '
        Me.TxtApiKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "apiKey", True))
        Me.TxtApiKey.Location = New System.Drawing.Point(188, 57)
        Me.TxtApiKey.Name = "TxtApiKey"
        Me.TxtApiKey.Size = New System.Drawing.Size(368, 20)
        Me.TxtApiKey.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(54, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "ApiKey"
        '
        'TbpAvanzate
        '
        Me.TbpAvanzate.Controls.Add(Me.LblPercorso)
        Me.TbpAvanzate.Controls.Add(Me.Label11)
        Me.TbpAvanzate.Controls.Add(Me.TxtPrefisso)
        Me.TbpAvanzate.Controls.Add(Me.Label10)
        Me.TbpAvanzate.Controls.Add(Me.BtuPercorso)
        Me.TbpAvanzate.Controls.Add(Me.TxtPercorso)
        Me.TbpAvanzate.Controls.Add(Me.Label9)
        Me.TbpAvanzate.Location = New System.Drawing.Point(4, 22)
        Me.TbpAvanzate.Name = "TbpAvanzate"
        Me.TbpAvanzate.Size = New System.Drawing.Size(709, 407)
        Me.TbpAvanzate.TabIndex = 2
        Me.TbpAvanzate.Text = "Avanzate"
        Me.TbpAvanzate.UseVisualStyleBackColor = True
        '
        'LblPercorso
        '
        Me.LblPercorso.AutoSize = True
        Me.LblPercorso.Location = New System.Drawing.Point(164, 78)
        Me.LblPercorso.Name = "LblPercorso"
        Me.LblPercorso.Size = New System.Drawing.Size(45, 13)
        Me.LblPercorso.TabIndex = 6
        Me.LblPercorso.Text = "Label12"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(183, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(313, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Selezionare il percorso dove vengono scaricati i file da tramettere"
        '
        'TxtPrefisso
        '
        Me.TxtPrefisso.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "prefisso", True))
        Me.TxtPrefisso.Location = New System.Drawing.Point(164, 176)
        Me.TxtPrefisso.Name = "TxtPrefisso"
        Me.TxtPrefisso.Size = New System.Drawing.Size(95, 20)
        Me.TxtPrefisso.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(74, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Prefisso"
        '
        'BtuPercorso
        '
        Me.BtuPercorso.Location = New System.Drawing.Point(412, 137)
        Me.BtuPercorso.Name = "BtuPercorso"
        Me.BtuPercorso.Size = New System.Drawing.Size(84, 26)
        Me.BtuPercorso.TabIndex = 2
        Me.BtuPercorso.Text = "Cerca"
        Me.BtuPercorso.UseVisualStyleBackColor = True
        '
        'TxtPercorso
        '
        Me.TxtPercorso.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "percorso", True))
        Me.TxtPercorso.Location = New System.Drawing.Point(164, 97)
        Me.TxtPercorso.Name = "TxtPercorso"
        Me.TxtPercorso.Size = New System.Drawing.Size(342, 20)
        Me.TxtPercorso.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(59, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Nuovo Percorso"
        '
        'TbpMessaggi
        '
        Me.TbpMessaggi.Controls.Add(Cortesia1Label)
        Me.TbpMessaggi.Controls.Add(Me.TxtMsgCortesia1)
        Me.TbpMessaggi.Controls.Add(CortesiaLabel)
        Me.TbpMessaggi.Controls.Add(Me.TxtMsgCortesia)
        Me.TbpMessaggi.Location = New System.Drawing.Point(4, 22)
        Me.TbpMessaggi.Name = "TbpMessaggi"
        Me.TbpMessaggi.Size = New System.Drawing.Size(709, 407)
        Me.TbpMessaggi.TabIndex = 4
        Me.TbpMessaggi.Text = "Messaggi"
        Me.TbpMessaggi.UseVisualStyleBackColor = True
        '
        'TxtMsgCortesia1
        '
        Me.TxtMsgCortesia1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Cortesia1", True))
        Me.TxtMsgCortesia1.Location = New System.Drawing.Point(189, 83)
        Me.TxtMsgCortesia1.Name = "TxtMsgCortesia1"
        Me.TxtMsgCortesia1.Size = New System.Drawing.Size(383, 20)
        Me.TxtMsgCortesia1.TabIndex = 3
        '
        'TxtMsgCortesia
        '
        Me.TxtMsgCortesia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Cortesia", True))
        Me.TxtMsgCortesia.Location = New System.Drawing.Point(189, 41)
        Me.TxtMsgCortesia.Name = "TxtMsgCortesia"
        Me.TxtMsgCortesia.Size = New System.Drawing.Size(383, 20)
        Me.TxtMsgCortesia.TabIndex = 1
        '
        'TbpStampante
        '
        Me.TbpStampante.Controls.Add(Me.GroupBox2)
        Me.TbpStampante.Controls.Add(Me.GroupBox1)
        Me.TbpStampante.Controls.Add(NomeStampanteLabel)
        Me.TbpStampante.Controls.Add(Me.TxtNomeStampante)
        Me.TbpStampante.Controls.Add(TipoStampanteLabel)
        Me.TbpStampante.Controls.Add(Me.TxtTipoStampante)
        Me.TbpStampante.Location = New System.Drawing.Point(4, 22)
        Me.TbpStampante.Name = "TbpStampante"
        Me.TbpStampante.Size = New System.Drawing.Size(709, 407)
        Me.TbpStampante.TabIndex = 3
        Me.TbpStampante.Text = "Stampante"
        Me.TbpStampante.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RdbColonne80)
        Me.GroupBox2.Controls.Add(Me.RdbColonne58)
        Me.GroupBox2.Controls.Add(TxtNumeroCaratteri)
        Me.GroupBox2.Controls.Add(Me.TxtCaratteri)
        Me.GroupBox2.Controls.Add(ColonneLabel)
        Me.GroupBox2.Controls.Add(Me.TxtColonne)
        Me.GroupBox2.Location = New System.Drawing.Point(109, 133)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(207, 106)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Numero Colonne"
        '
        'RdbColonne80
        '
        Me.RdbColonne80.AutoSize = True
        Me.RdbColonne80.Checked = True
        Me.RdbColonne80.Location = New System.Drawing.Point(119, 16)
        Me.RdbColonne80.Name = "RdbColonne80"
        Me.RdbColonne80.Size = New System.Drawing.Size(37, 17)
        Me.RdbColonne80.TabIndex = 14
        Me.RdbColonne80.TabStop = True
        Me.RdbColonne80.Text = "80"
        Me.RdbColonne80.UseVisualStyleBackColor = True
        '
        'RdbColonne58
        '
        Me.RdbColonne58.AutoSize = True
        Me.RdbColonne58.Location = New System.Drawing.Point(65, 16)
        Me.RdbColonne58.Name = "RdbColonne58"
        Me.RdbColonne58.Size = New System.Drawing.Size(37, 17)
        Me.RdbColonne58.TabIndex = 13
        Me.RdbColonne58.Text = "58"
        Me.RdbColonne58.UseVisualStyleBackColor = True
        '
        'TxtCaratteri
        '
        Me.TxtCaratteri.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Caratteri", True))
        Me.TxtCaratteri.Enabled = False
        Me.TxtCaratteri.Location = New System.Drawing.Point(119, 79)
        Me.TxtCaratteri.Name = "TxtCaratteri"
        Me.TxtCaratteri.Size = New System.Drawing.Size(46, 20)
        Me.TxtCaratteri.TabIndex = 6
        Me.TxtCaratteri.Visible = False
        '
        'TxtColonne
        '
        Me.TxtColonne.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Colonne", True))
        Me.TxtColonne.Enabled = False
        Me.TxtColonne.Location = New System.Drawing.Point(119, 49)
        Me.TxtColonne.Name = "TxtColonne"
        Me.TxtColonne.Size = New System.Drawing.Size(46, 20)
        Me.TxtColonne.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CmbSysPrint)
        Me.GroupBox1.Controls.Add(Me.BtuSelezionaStampante)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(350, 103)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 136)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stampante Predefinita"
        '
        'CmbSysPrint
        '
        Me.CmbSysPrint.FormattingEnabled = True
        Me.CmbSysPrint.Location = New System.Drawing.Point(14, 19)
        Me.CmbSysPrint.Name = "CmbSysPrint"
        Me.CmbSysPrint.Size = New System.Drawing.Size(242, 21)
        Me.CmbSysPrint.TabIndex = 11
        '
        'BtuSelezionaStampante
        '
        Me.BtuSelezionaStampante.Enabled = False
        Me.BtuSelezionaStampante.Location = New System.Drawing.Point(72, 56)
        Me.BtuSelezionaStampante.Name = "BtuSelezionaStampante"
        Me.BtuSelezionaStampante.Size = New System.Drawing.Size(117, 65)
        Me.BtuSelezionaStampante.TabIndex = 10
        Me.BtuSelezionaStampante.Text = "Imposta Stampante Predefinita"
        Me.BtuSelezionaStampante.UseVisualStyleBackColor = True
        '
        'TxtNomeStampante
        '
        Me.TxtNomeStampante.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "Stampante", True))
        Me.TxtNomeStampante.Location = New System.Drawing.Point(197, 47)
        Me.TxtNomeStampante.Name = "TxtNomeStampante"
        Me.TxtNomeStampante.Size = New System.Drawing.Size(287, 20)
        Me.TxtNomeStampante.TabIndex = 9
        '
        'TxtTipoStampante
        '
        Me.TxtTipoStampante.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfiguraBindingSource, "TipoStampnate", True))
        Me.TxtTipoStampante.Location = New System.Drawing.Point(197, 85)
        Me.TxtTipoStampante.Name = "TxtTipoStampante"
        Me.TxtTipoStampante.Size = New System.Drawing.Size(119, 20)
        Me.TxtTipoStampante.TabIndex = 2
        '
        'BtuSalva
        '
        Me.BtuSalva.Location = New System.Drawing.Point(630, 461)
        Me.BtuSalva.Name = "BtuSalva"
        Me.BtuSalva.Size = New System.Drawing.Size(95, 30)
        Me.BtuSalva.TabIndex = 1
        Me.BtuSalva.Text = "Salva"
        Me.BtuSalva.UseVisualStyleBackColor = True
        '
        'BtuChiudi
        '
        Me.BtuChiudi.Location = New System.Drawing.Point(41, 467)
        Me.BtuChiudi.Name = "BtuChiudi"
        Me.BtuChiudi.Size = New System.Drawing.Size(75, 23)
        Me.BtuChiudi.TabIndex = 2
        Me.BtuChiudi.Text = "Chiudi"
        Me.BtuChiudi.UseVisualStyleBackColor = True
        '
        'ConfiguraTableAdapter
        '
        Me.ConfiguraTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CodiceErroreTableAdapter = Nothing
        Me.TableAdapterManager.CodiciIvaTableAdapter = Nothing
        Me.TableAdapterManager.configuraTableAdapter = Me.ConfiguraTableAdapter
        Me.TableAdapterManager.RigheScontrinoTableAdapter = Nothing
        Me.TableAdapterManager.scontrinoTableAdapter = Nothing
        Me.TableAdapterManager.TestaScontrinoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrmConfigura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 506)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtuChiudi)
        Me.Controls.Add(Me.BtuSalva)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "FrmConfigura"
        Me.Text = "Configurazioni"
        Me.TabControl1.ResumeLayout(False)
        Me.TbpAzienda.ResumeLayout(False)
        Me.TbpAzienda.PerformLayout()
        CType(Me.ConfiguraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellavikdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TbpAccount.ResumeLayout(False)
        Me.TbpAccount.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TbpAvanzate.ResumeLayout(False)
        Me.TbpAvanzate.PerformLayout()
        Me.TbpMessaggi.ResumeLayout(False)
        Me.TbpMessaggi.PerformLayout()
        Me.TbpStampante.ResumeLayout(False)
        Me.TbpStampante.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TbpAzienda As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtPartitaIva As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtRagioneSociale As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbpAccount As System.Windows.Forms.TabPage
    Friend WithEvents TbpAvanzate As System.Windows.Forms.TabPage
    Friend WithEvents BtuSalva As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtScadenza As System.Windows.Forms.TextBox
    Friend WithEvents TxtContatto As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtReferente As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtApiKey As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtuTest As System.Windows.Forms.Button
    Friend WithEvents TxtServices As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtuPercorso As System.Windows.Forms.Button
    Friend WithEvents TxtPercorso As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DirSearch As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtPrefisso As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TellavikdbDataSet As TellaVik.tellavikdbDataSet
    Friend WithEvents ConfiguraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfiguraTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.configuraTableAdapter
    Friend WithEvents TableAdapterManager As TellaVik.tellavikdbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BtuChiudi As System.Windows.Forms.Button
    Friend WithEvents LblPercorso As System.Windows.Forms.Label
    Friend WithEvents TbpStampante As System.Windows.Forms.TabPage
    Friend WithEvents TxtCaratteri As System.Windows.Forms.TextBox
    Friend WithEvents TxtColonne As System.Windows.Forms.TextBox
    Friend WithEvents TxtTipoStampante As System.Windows.Forms.TextBox
    Friend WithEvents PrtDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents TxtNomeStampante As System.Windows.Forms.TextBox
    Friend WithEvents BtuSelezionaStampante As System.Windows.Forms.Button
    Friend WithEvents CmbSysPrint As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RdbColonne58 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RdbColonne80 As System.Windows.Forms.RadioButton
    Friend WithEvents TxtLocalita As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtIndirizzo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtDenominazione As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtCap As System.Windows.Forms.TextBox
    Friend WithEvents TxtProvincia As System.Windows.Forms.TextBox
    Friend WithEvents TbpMessaggi As System.Windows.Forms.TabPage
    Friend WithEvents TxtMsgCortesia1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtMsgCortesia As System.Windows.Forms.TextBox
End Class
