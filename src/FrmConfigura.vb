' Edits the stored configuration: it fills the configura table through ConfiguraTableAdapter,
' lists the installed printers with the default preselected, and writes company, service and
' printer values back. A save also copies several values into shared fields on Azioni and sets a
' restart flag. Closing then terminates the application if that flag is set, or else hides this
' form and shows FrmTellaVik. The column radio buttons and TxtColonne keep each other in step,
' pairing 58 columns with 32 characters and 80 with 46.
Imports System.Drawing.Printing

Public Class FrmConfigura

    ''' <summary>
    ''' Stays 0 until BtuSalva_Click completes and sets it to 1. BtuChiudi_Click reads it to choose
    ''' between ending the process and returning to FrmTellaVik.
    ''' </summary>
    Private Riavvia As Integer = 0
    Private Sub BtuPercorso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuPercorso.Click
        If DirSearch.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TxtPercorso.Text = DirSearch.SelectedPath
            ' Mid starting at Length returns the last character, so the chosen folder is always
            ' kept ending in a backslash.
            If Mid(TxtPercorso.Text, TxtPercorso.Text.Length, 1) <> "\" Then
                TxtPercorso.Text = TxtPercorso.Text & "\"
            End If
        End If
    End Sub

    Private Sub FrmConfigura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConfiguraTableAdapter.Fill(TellavikdbDataSet.configura)
        LblPercorso.Text = Azioni.Percorso
        Dim printer As String
        CmbSysPrint.Items.Clear()
        ' Each entry in InstalledPrinters is a printer name string. The list is cleared first so
        ' only the current set appears.
        For Each printer In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            CmbSysPrint.Items.Add(printer)
        Next printer
        Dim printer2 As String
        printer2 = GetDefaultPrinter()
        CmbSysPrint.Text = printer2
    End Sub

    Function GetDefaultPrinter() As String
        ' A new PrinterSettings targets the system default printer, so PrinterName here is that
        ' printer's name.
        Dim objDoc As New PrinterSettings()
        Return objDoc.PrinterName
    End Function

    Private Sub BtuSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuSalva.Click
        ' TabPages(4) requires at least five tab pages, or this indexer throws.
        TabControl1.TabPages(1).Show()
        TabControl1.TabPages(2).Show()
        TabControl1.TabPages(3).Show()
        TabControl1.TabPages(4).Show()
        ' An expiry that IsDate rejects is replaced in the visible box with a far-future value
        ' before CDate reads it below.
        If IsDate(TxtScadenza.Text) = False Then
            TxtScadenza.Text = "31/12/2199"
        End If
        ' Forces a trailing slash only on a non-empty address; for example, "api" becomes "api/".
        If TxtServices.Text.Length > 0 AndAlso (Mid(TxtServices.Text, TxtServices.Text.Length, 1)) <> "/" Then
            TxtServices.Text = TxtServices.Text & "/"
        End If
        ' An empty column count defaults to the 80-column pairing, as in BtuSelezionaStampante.
        If TxtColonne.Text.Length = 0 Then
            TxtColonne.Text = "80" : TxtCaratteri.Text = "46"
        End If
        ' Eighteen values are sent in one update. CInt throws on a non-numeric column count, which
        ' stops the handler before the message, the refill and the Azioni assignments.
        ConfiguraTableAdapter.UpdateConfigura(TxtRagioneSociale.Text, TxtPartitaIva.Text, TxtApiKey.Text, TxtPassword.Text, TxtServices.Text, TxtPercorso.Text, TxtPrefisso.Text, CDate(TxtScadenza.Text), TxtReferente.Text, TxtContatto.Text, TxtDenominazione.Text, TxtIndirizzo.Text, TxtCap.Text, TxtLocalita.Text, TxtProvincia.Text, TxtMsgCortesia.Text, TxtMsgCortesia1.Text, CInt(TxtColonne.Text))
        MsgBox("Aggiornamento avvenuto con successo", , "Configurazioni")
        ConfiguraTableAdapter.Fill(TellavikdbDataSet.configura)
        ' A typed path never goes through BtuPercorso_Click, so the trailing backslash is enforced
        ' again before Azioni.Percorso takes the value.
        If TxtPercorso.Text.Length > 0 AndAlso Mid(TxtPercorso.Text, TxtPercorso.Text.Length, 1) <> "\" Then
            TxtPercorso.Text = TxtPercorso.Text & "\"
        End If
        Azioni.Percorso = TxtPercorso.Text
        Azioni.PI = TxtPartitaIva.Text
        Azioni.ApiKey = TxtApiKey.Text
        Azioni.Password = TxtPassword.Text
        Azioni.services = TxtServices.Text
        Riavvia = 1
    End Sub

    Private Sub BtuChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuChiudi.Click
        ' End stops the process at once rather than closing the forms one by one.
        If Riavvia = 1 Then
            MsgBox("Riavvio necessario per applicare le modifiche", MsgBoxStyle.Critical, "Gestione settaggi")
            End
        Else
            Me.Hide()
            FrmTellaVik.Show()
        End If
    End Sub

    Private Sub TbpAvanzate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbpAvanzate.Click

    End Sub

    Private Sub TbpAvanzate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbpAvanzate.GotFocus

    End Sub

    Private Sub BtuSelezionaStampante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuSelezionaStampante.Click
        ' Printer settings are saved separately from BtuSalva_Click. The combo choice is copied
        ' into TxtNomeStampante so it is the value written.
        TxtNomeStampante.Text = CmbSysPrint.Text
        If TxtColonne.Text.Length = 0 Then
            TxtColonne.Text = "80" : TxtCaratteri.Text = "46"
        End If
        ConfiguraTableAdapter.StampanteUpdate(TxtCaratteri.Text, CInt(TxtColonne.Text), TxtNomeStampante.Text, TxtTipoStampante.Text)
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbpStampante.Click

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub RdbColonne58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbColonne58.CheckedChanged
        If RdbColonne58.Checked Then
            ' Setting TxtColonne fires TxtColonne_TextChanged, which checks this same radio again.
            ' Because it is already checked, the events do not loop.
            TxtColonne.Text = "58" : TxtCaratteri.Text = "32"
        End If
    End Sub

    Private Sub RdbColonne80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbColonne80.CheckedChanged
        If RdbColonne80.Checked Then
            TxtColonne.Text = "80" : TxtCaratteri.Text = "46"
        End If
    End Sub

    Private Sub TxtColonne_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtColonne.TextChanged
        ' Only exactly "58" or "80" moves the radio selection. Any other value leaves the previous
        ' radio checked.
        If TxtColonne.Text = "58" Then
            RdbColonne58.Checked = True
        End If

        If TxtColonne.Text = "80" Then
            RdbColonne80.Checked = True
        End If
    End Sub

    Private Sub DirSearch_HelpRequest(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirSearch.HelpRequest

    End Sub
End Class
