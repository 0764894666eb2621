Imports System.Drawing.Imaging

Partial Class FrmTellaVik
    Inherits System.Windows.Forms.Form

    Friend WithEvents CodiciIvaTableAdapter As TellaVik.tellavikdbDataSetTableAdapters.CodiciIvaTableAdapter
    Friend WithEvents CodiciIvaBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents TxtCodeiceIva As System.Windows.Forms.TextBox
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
