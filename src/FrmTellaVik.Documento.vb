' Drives a receipt-sending form: it saves a numbering value, requests info from a remote service
' and interprets the reply, deletes receipt files, switches a server mode that runs Timer1 while
' locking manual controls, and prints receipts. Printing starts when a button points PrtPreview at
' PrtDocumento and shows the dialog, which raises PrtDocumento_PrintPage. That handler reloads the
' row and header tables for the shared idscontrino and draws their values, read from the two
' grids, top to bottom. StampaErrore builds the shared StringToPrt text and prints PrtErrore
' directly. Percorso with LblNomeFile.Text, ServerArmato and CassettoAperto are form state shared
' with other parts of the class.
Imports System.Text.RegularExpressions

Partial Public Class FrmTellaVik
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the current NumeratoreVal value through the configuration adapter's UpdateNumero,
    ''' then shows a confirmation message.
    ''' </summary>
    Private Sub BtuNumeratore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuNumeratore.Click
        ConfiguraTableAdapter.UpdateNumero(NumeratoreVal.Value)
        MsgBox("Aggiornamento avvenuto con successo", MsgBoxStyle.OkOnly, "Configurazioni")
    End Sub

    ''' <summary>
    ''' Sends the "info" request built from PI, keeps the raw reply visible in TxtRisposta, and
    ''' passes the same text to leggirisposta with the matching "info" tag so it is read as an info
    ''' reply.
    ''' </summary>
    Private Sub BtuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuInfo.Click
        TxtRisposta.Text = Azioni.InviaDati(PI, "info")
        leggirisposta(TxtRisposta.Text, "info")
    End Sub

    ''' <summary>
    ''' Opens the sent-items form without blocking this one.
    ''' </summary>
    Private Sub BtuVediInvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuVediInvio.Click
        FrmVediInvii.Show()
    End Sub

    ''' <summary>
    ''' SelectedItem is used directly, so a selection must exist when this fires; the item's text is
    ''' taken as the file name whose first line is read.
    ''' </summary>
    Private Sub LstFile_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstFile.SelectedIndexChanged
        ReadFirstLine(LstFile.SelectedItem.ToString)
    End Sub

    ''' <summary>
    ''' Empties the reply text and hides all three reply containers together, so the next request
    ''' starts from a blank panel.
    ''' </summary>
    Private Sub BtuResponseChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuResponseChiudi.Click
        TxtRisposta.Text = ""
        GrpBoxInfo.Visible = False
        GrpInfo.Visible = False
        PnlResponse.Visible = False
    End Sub

    ''' <summary>
    ''' The path is a plain string join, so Percorso must already end with a directory separator.
    ''' ControllaFile runs afterwards so the file list reflects the deletion.
    ''' </summary>
    Private Sub DeleteScontrino()
        My.Computer.FileSystem.DeleteFile(Percorso + LblNomeFile.Text)
        ControllaFile()
    End Sub

    ''' <summary>
    ''' Same deletion as DeleteScontrino, plus a confirmation message. The delete button stays
    ''' disabled until other code enables it again, so the same name cannot be deleted twice.
    ''' </summary>
    Private Sub BtuCancellaFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuCancellaFile.Click
        My.Computer.FileSystem.DeleteFile(Percorso + LblNomeFile.Text)
        MsgBox("Scontrino cancelalto con successo", MsgBoxStyle.Information, "Gestione Invii")
        BtuCancellaFile.Enabled = False
        ControllaFile()
    End Sub

    ''' <summary>
    ''' Double-clicking the tray icon brings the form back on screen.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Show()

    End Sub

    ''' <summary>
    ''' Attiva = 1 arms the server and any other value disarms it; ServerArmato mirrors this as 1 or
    ''' 0. Arming starts Timer1 and disables every manual control listed, so manual sending or setup
    ''' cannot run while the timer is working. Disarming reverses each of these and also sets
    ''' ShowInTaskbar to True, which the arming branch leaves unchanged.
    ''' </summary>
    Public Sub AttivaServer(ByVal Attiva As Integer)
        If Attiva = 1 Then
            ServerArmato = 1
            BtuRearmServer.Text = "Disattiva Server"
            BtuRearmServer.BackColor = Color.Green

            Timer1.Enabled = True
            BtuTuttiFile.Enabled = False
            LstFile.Enabled = False
            TimerVal.Enabled = False
            BtuTimer.Enabled = False
            NumeratoreVal.Enabled = False
            BtuNumeratore.Enabled = False
            BtuSetUp.Enabled = False
            GrpBox.Enabled = False
            BtuInviaFile.Enabled = False
            BtuPreStampa.Enabled = False

        Else
            ServerArmato = 0
            BtuRearmServer.Text = "Attiva Server"
            BtuRearmServer.BackColor = Color.Red
            Timer1.Enabled = False
            BtuTuttiFile.Enabled = True
            LstFile.Enabled = True
            TimerVal.Enabled = True
            BtuTimer.Enabled = True
            NumeratoreVal.Enabled = True
            BtuNumeratore.Enabled = True
            BtuSetUp.Enabled = True
            GrpBox.Enabled = True
            BtuInviaFile.Enabled = True
            Me.ShowInTaskbar = True
            BtuPreStampa.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog renders the preview, which raises PrtDocumento_PrintPage to draw the receipt.
    ''' </summary>
    Private Sub BtuStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuStampa.Click
        PrtPreview.Document = PrtDocumento
        Conf_Stampa()
        PrtPreview.ShowDialog()
    End Sub

    ''' <summary>
    ''' Points the preview at the error document instead of the receipt document.
    ''' </summary>
    Private Sub Conf_StampaErrore()
        PrtPreview.Document = PrtErrore
    End Sub

    Private Sub Conf_Stampa()
        PrtPreview.Document = PrtDocumento
    End Sub

    ''' <summary>
    ''' Draws a single receipt page. Spostamento_Y is a running vertical cursor that each block
    ''' advances after drawing. HasMorePages is never set, so everything goes on one page. The
    ''' defaults apply unless LblColonne shows "58", which selects the narrower layout below.
    ''' </summary>
    Private Sub PrtDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrtDocumento.PrintPage
        Dim Lettera As String = "Courier Narrow"
        Dim Spostamento_Y As Integer = 5
        Dim Interlinea As Single = 1.2
        Dim LetteraDimTitolo As Integer = 11
        Dim LetteraDimDatitolo As Integer = 10
        Dim LetteraDimApie As Integer = 11
        Dim LetteraDimApieLEGGERO As Integer = 9
        Dim PiedeLeft As Integer = 15
        Dim PiedeRight As Integer = 15
        Dim MarginRight As Integer = 10
        Dim lunghezzadescrizione As Integer = 35
        Dim LunghezzaRiga As Integer = 45

        ' The 58 layout uses smaller fonts, a 32-character header width, 20-character descriptions
        ' and a wider right margin.
        If LblColonne.Text = "58" Then
            LetteraDimTitolo = 8
            LetteraDimDatitolo = 8
            LetteraDimApie = 7
            LetteraDimApieLEGGERO = 7
            PiedeLeft = 5
            PiedeRight = 40
            MarginRight = 0
            lunghezzadescrizione = 20
            LunghezzaRiga = 32
        End If

        Dim PrintFont As Font

        Dim StrDescrizione As String = ""

        Dim StrCausale As String = ""
        Dim StrPrezzo As String = ""
        Dim StrPrezzo1 As String = ""
        Dim StrImponibile As String = ""
        Dim StrContanti As String = ""
        Dim StrResto As String = ""
        Dim StrElettronico As String = ""
        Dim CodiceLotteria As String = ""
        Dim Agenzia As String = ""
        Dim StrCodiceFiscale As String = ""
        Dim Indirizzo As String = ""
        Dim NonRiscosso As String = ""
        Dim CodiceBarre As String = ""

        'variabilli di stampa della riga titolo
        Dim Str1 As String
        Dim Str2 As String
        Dim Str3 As String
        Dim Str4 As String
        Dim Str5 As String
        Dim Str6 As String
        Dim Str7 As String


        ' Mid cuts each header line to LunghezzaRiga characters (45, or 32 on the 58
        ' roll). Shorter text is returned whole.
        Str1 = Mid(LblDenominazione.Text, 1, LunghezzaRiga)
        Str2 = Mid(LblDescrizione.Text, 1, LunghezzaRiga)
        Str3 = Mid(LblVia.Text, 1, LunghezzaRiga)
        Str4 = Mid(Lblcap.Text & " " & LblLocalita.Text & " " & LblProvincia.Text, 1, LunghezzaRiga)
        Str5 = "Part. Iva " & LblPartitaIva.Text
        Str6 = "STAMPA di  RIEPILOGO"
        Str7 = "di vendita o prestazione"

        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias

        '(1)-STAMPA DENOMINAZIONE
        Dim Str1_w As Single

        PrintFont = New Font(Lettera, LetteraDimTitolo, FontStyle.Bold)
        Str1_w = e.Graphics.MeasureString(Str1, PrintFont).Width
        Dim StrPosizione_w As Integer
        ' Centring: the free width minus PiedeLeft, halved. Example: paper width 300, text width
        ' 100, PiedeLeft 15 gives (300 - 100 - 15) / 2 = 92.5. Assigning this to the Integer
        ' rounds it to even, giving 92.
        StrPosizione_w = ((e.PageSettings.PaperSize.Width - Str1_w - PiedeLeft) / 2)
        e.Graphics.DrawString(Str1, PrintFont, Brushes.Black, StrPosizione_w, Spostamento_Y)
        Dim StrH As Integer
        ' Line height comes from the form's own font, not PrintFont, so line spacing does not follow
        ' the print font size.
        StrH = Me.Font.GetHeight(e.Graphics)
        ' Spostamento_Y is an Integer, so each step is rounded. Example: StrH 13 gives 13 * 1.2 =
        ' 15.6, and 5 + 15.6 = 20.6 is stored as 21.
        Spostamento_Y = Spostamento_Y + StrH * Interlinea
        '(2)-STAMPA DESCRIZIONE
        Dim Str2_w As Single

        ' The description line reuses the bold title font from the name line.
        Str2_w = e.Graphics.MeasureString(Str2, PrintFont).Width
        StrPosizione_w = ((e.PageSettings.PaperSize.Width - Str2_w - PiedeLeft) / 2)
        e.Graphics.DrawString(Str2, PrintFont, Brushes.Black, StrPosizione_w, Spostamento_Y)
        StrH = Me.Font.GetHeight(e.Graphics)
        Spostamento_Y = Spostamento_Y + StrH * Interlinea

        '(3)-STAMPA VIA
        Dim Str3_w As Single

        PrintFont = New Font(Lettera, LetteraDimDatitolo, FontStyle.Bold)
        Str3_w = e.Graphics.MeasureString(Str3, PrintFont).Width
        StrPosizione_w = ((e.PageSettings.PaperSize.Width - Str3_w - PiedeLeft) / 2)
        e.Graphics.DrawString(Str3, PrintFont, Brushes.Black, StrPosizione_w, Spostamento_Y)
        StrH = Me.Font.GetHeight(e.Graphics)
        Spostamento_Y = Spostamento_Y + StrH * Interlinea

        '(4)-STAMPA LOCALITA
        Dim Str4_w As Single

        PrintFont = New Font(Lettera, LetteraDimDatitolo, FontStyle.Bold)
        Str4_w = e.Graphics.MeasureString(Str4, PrintFont).Width
        StrPosizione_w = ((e.PageSettings.PaperSize.Width - Str4_w - PiedeLeft) / 2)
        e.Graphics.DrawString(Str4, PrintFont, Brushes.Black, StrPosizione_w, Spostamento_Y)
        StrH = Me.Font.GetHeight(e.Graphics)
        Spostamento_Y = Spostamento_Y + StrH * Interlinea

        '(5)-STAMPA PARTITA IVA
        Dim Str5_w As Single

        PrintFont = New Font(Lettera, LetteraDimDatitolo, FontStyle.Bold)
        Str5_w = e.Graphics.MeasureString(Str5, PrintFont).Width
        StrPosizione_w = ((e.PageSettings.PaperSize.Width - Str5_w - PiedeLeft) / 2)
        e.Graphics.DrawString(Str5, PrintFont, Brushes.Black, StrPosizione_w, Spostamento_Y)
        StrH = Me.Font.GetHeight(e.Graphics)
        ' The extra 20 units leave a gap between the company header and the summary title.
        Spostamento_Y = Spostamento_Y + 20 + StrH * Interlinea

        '(6)-STAMPA SCONTRINO DI CASSA
        Dim Str6_w As Single
        ' This keeps the PrintFont created for the VAT line.
        Str6_w = e.Graphics.MeasureString(Str6, PrintFont).Width
        StrPosizione_w = ((e.PageSettings.PaperSize.Width - Str6_w - PiedeLeft) / 2)

        e.Graphics.DrawString(Str6, PrintFont, Brushes.Black, StrPosizione_w, Spostamento_Y)
        StrH = Me.Font.GetHeight(e.Graphics)
        Spostamento_Y = Spostamento_Y + StrH * Interlinea

        '(7)-La stampa non valida ai fini fiscali
        Dim Str7_w As Single
        Str7_w = e.Graphics.MeasureString(Str7, PrintFont).Width
        StrPosizione_w = ((e.PageSettings.PaperSize.Width - Str7_w - PiedeLeft) / 2)
        e.Graphics.DrawString(Str7, PrintFont, Brushes.Black, StrPosizione_w, Spostamento_Y)
        StrH = Me.Font.GetHeight(e.Graphics)
        Spostamento_Y = Spostamento_Y + 20 + StrH * Interlinea


        '-STAMPA DESCRIZIONE CAUSALE

        PrintFont = New Font(Lettera, LetteraDimApie, FontStyle.Regular)
        e.Graphics.DrawString("DESCRIZIONE", PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)
        Dim Cont1 As Integer

        'CALCOLO DELL'IMPONIBILE
        Dim Str11_w As Single
        Dim PosizionePrezzo As Integer

        Str11_w = e.Graphics.MeasureString("PREZZO(€)", PrintFont).Width
        ' Right-aligned column: x = paper width - text width - PiedeRight, so the text ends
        ' PiedeRight units from the right edge. Every amount below uses this same formula.
        PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeRight))
        e.Graphics.DrawString("PREZZO(€)", PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)

        Dim PosizionePrezzoIva As Integer = PosizionePrezzo
        Str11_w = e.Graphics.MeasureString("IVA", PrintFont).Width
        ' PosizioneGuidaIva sits left of the price header, offset by the width of "IVA" plus
        ' MarginRight.
        PosizionePrezzo = ((PosizionePrezzoIva) - Str11_w - MarginRight)
        Dim PosizioneGuidaIva As Integer = PosizionePrezzo
        '----------------------------  PREPARA TABELLE DI STAMPA-----------------------------
        RigheScontrinoTableAdapter.SelectIdScontrino(TellavikdbDataSet.RigheScontrino, idscontrino)
        TestaScontrinoTableAdapter.SelectIdScontrino(TellavikdbDataSet.TestaScontrino, idscontrino)



        ' '-------------------------- STAMPO LE RIGHE DEL CORPO SCONTRINO--------------------------

        StrH = Me.Font.GetHeight(e.Graphics)
        Spostamento_Y = Spostamento_Y + 10 + StrH * Interlinea
        PrintFont = New Font(Lettera, LetteraDimApieLEGGERO, FontStyle.Regular)

        ' Row cells used: 1 = description, cut to lunghezzadescrizione characters; 5 = unit price;
        ' 6 = line amount; 7 = quantity. With no rows the loop is skipped and only the header and
        ' totals print.
        For Cont1 = 0 To DbGridRigheScontrino.Rows.Count - 1
            StrDescrizione = Mid(CStr(DbGridRigheScontrino.Rows(Cont1).Cells(1).Value), 1, lunghezzadescrizione)
            StrPrezzo = FormatNumber(DbGridRigheScontrino.Rows(Cont1).Cells(6).Value, 2)
            StrPrezzo1 = FormatNumber(DbGridRigheScontrino.Rows(Cont1).Cells(5).Value, 2)
            Dim No_Quanti As String = DbGridRigheScontrino.Rows(Cont1).Cells(7).Value.ToString
            ' No_Quanti is a string, so VB converts it to a number for the comparison. Example:
            ' quantity 3 prints "3 x 12.50" on its own line, then the description with the line
            ' amount. Setting No_Quanti to 1 makes the amount test below pass. A quantity of 0 or
            ' less prints the description without an amount.
            If No_Quanti > 1 Then
                ' la quantità è maggiorre a 1 stampo solo una riga relativa al singolo prezzo
                e.Graphics.DrawString(No_Quanti & " x " & StrPrezzo1, PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)
                Spostamento_Y = Spostamento_Y + StrH * Interlinea
                No_Quanti = 1
            End If
            e.Graphics.DrawString(StrDescrizione, PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)

            If No_Quanti > 0 Then
                Str11_w = e.Graphics.MeasureString(StrPrezzo, PrintFont).Width
                PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeRight))
                e.Graphics.DrawString(StrPrezzo, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
                PosizionePrezzo = PosizioneGuidaIva
            End If

            Spostamento_Y = Spostamento_Y + StrH * Interlinea
        Next
        ' ' -------------------------FINE STAMPA RIGHE------------------------------

        StrImponibile = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(5).Value, 2)
        StrCausale = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(6).Value, 2)
        StrContanti = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(7).Value, 2)
        StrResto = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(8).Value, 2)
        NonRiscosso = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(11).Value, 2)
        StrElettronico = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(13).Value, 2)
        Spostamento_Y = Spostamento_Y + 5 + StrH * Interlinea

        ' --------------------STAMPA  TOTALE SCONTRINO-------------------------

        PrintFont = New Font(Lettera, LetteraDimApie, FontStyle.Bold)
        ' The total line uses the bold footer font, which the payment lines below keep.
        e.Graphics.DrawString("TOTALE COMPLESSIVO", PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)

        Str11_w = e.Graphics.MeasureString(StrImponibile, PrintFont).Width
        PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeRight))
        e.Graphics.DrawString(StrImponibile, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)

        ' --------------------FINE STAMPA  TOTALE SCONTRINO---------------------
        StrH = Me.Font.GetHeight(e.Graphics)
        Spostamento_Y = Spostamento_Y + 5 + StrH * Interlinea

        ' -----------------------MODALITA DI PAGAMENTO----------------------

        'Modalita Contante
        If StrContanti.Length > 0 Then
            ' Each payment line puts its label at PiedeLeft and its amount right-aligned.
            e.Graphics.DrawString("Pagamento Contante", PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)
            Str11_w = e.Graphics.MeasureString(StrContanti, PrintFont).Width
            PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeRight))
            e.Graphics.DrawString(StrContanti, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)

            StrH = Me.Font.GetHeight(e.Graphics)
            Spostamento_Y = Spostamento_Y + StrH * Interlinea
        End If

        'Pagamento Elettronico
        If StrElettronico.Length > 0 Then
            e.Graphics.DrawString("Pagamento Elettronico", PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)
            Str11_w = e.Graphics.MeasureString(StrElettronico, PrintFont).Width
            PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeRight))
            e.Graphics.DrawString(StrElettronico, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)

            StrH = Me.Font.GetHeight(e.Graphics)
            Spostamento_Y = Spostamento_Y + StrH * Interlinea
        End If

        'Stampa il Resto
        If StrResto.Length > 0 Then
            e.Graphics.DrawString("Resto", PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)
            Str11_w = e.Graphics.MeasureString(StrResto, PrintFont).Width
            PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeRight))
            e.Graphics.DrawString(StrResto, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)

            StrH = Me.Font.GetHeight(e.Graphics)
            Spostamento_Y = Spostamento_Y + StrH * Interlinea
        End If
        'Stampa il NonRiscosso
        If NonRiscosso.Length > 0 Then
            ' This block does not move Spostamento_Y itself; the 10-unit gap that follows the
            ' payment section moves past it.
            e.Graphics.DrawString("NonRiscosso", PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)
            Str11_w = e.Graphics.MeasureString(NonRiscosso, PrintFont).Width
            PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeRight))
            e.Graphics.DrawString(NonRiscosso, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
            StrH = Me.Font.GetHeight(e.Graphics)
        End If

        ' -----------------------------FINE MODALITA DI PAGAMENTO---------------------------------



        ' -----------STAMPA  CODICE LOTTERIA E DATI DELLA TRASMISSIONE-------------

        Spostamento_Y = Spostamento_Y + 10 + StrH * Interlinea
        ' Cells 9, 1, 10 and 12 give the lottery code, agency text, barcode text and address.
        ' DBNull.ToString returns an empty string, so empty database fields skip the Length tests
        ' below.
        CodiceLotteria = DbGridTestaScontrino.Rows(0).Cells(9).Value.ToString
        Agenzia = DbGridTestaScontrino.Rows(0).Cells(1).Value.ToString
        StrCodiceFiscale = DbGridTestaScontrino.Rows(0).Cells(3).Value.ToString
        CodiceBarre = DbGridTestaScontrino.Rows(0).Cells(10).Value.ToString
        Indirizzo = DbGridTestaScontrino.Rows(0).Cells(12).Value.ToString
        PrintFont = New Font(Lettera, LetteraDimDatitolo, FontStyle.Regular)
        StrH = Me.Font.GetHeight(e.Graphics)

        If CodiceLotteria.Length > 0 Then
            e.Graphics.DrawString("Codice Lotteria : " & CodiceLotteria, PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)
            Spostamento_Y = Spostamento_Y + 5 + StrH * Interlinea
        End If

        ' Prints three fixed centred lines and then the agency value. The cursor is not advanced
        ' after the agency value, because the step right after this block does it.
        If Agenzia.Length > 0 Then
            Dim StrRge As String = "registrato all'agenzia"
            Str11_w = e.Graphics.MeasureString(StrRge, PrintFont).Width
            PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
            e.Graphics.DrawString(StrRge, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
            Spostamento_Y = Spostamento_Y + StrH * Interlinea

            StrRge = "delle entrate il"
            Str11_w = e.Graphics.MeasureString(StrRge, PrintFont).Width
            PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
            e.Graphics.DrawString(StrRge, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
            Spostamento_Y = Spostamento_Y + StrH * Interlinea

            StrRge = "documento commerciale"
            Str11_w = e.Graphics.MeasureString(StrRge, PrintFont).Width
            PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
            e.Graphics.DrawString(StrRge, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
            Spostamento_Y = Spostamento_Y + StrH * Interlinea

            Str11_w = e.Graphics.MeasureString(Agenzia, PrintFont).Width
            PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
            e.Graphics.DrawString(Agenzia, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)


        End If
        ' This step always runs, so a blank line remains where the agency text would be when there
        ' is none.
        Spostamento_Y = Spostamento_Y + StrH * Interlinea

        ' The barcode value is printed as centred text in the current regular font.
        Str11_w = e.Graphics.MeasureString(CodiceBarre, PrintFont).Width
        PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
        e.Graphics.DrawString(CodiceBarre, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
        Spostamento_Y = Spostamento_Y + 5 + StrH * Interlinea

        ' "@" marks a line break in the address. Matches are counted before the replace so the
        ' cursor moves once per break. Example: "Via A@Town" has one "@", so two lines are drawn,
        ' one step is added here and the step after the block covers the second line. Addresses of
        ' 2 characters or fewer are skipped.
        If Indirizzo.Length > 2 Then
            Dim mc As System.Text.RegularExpressions.MatchCollection

            mc = Regex.Matches(Indirizzo, "@")
            ' Cr_Lf(perché SB Replace non ha l'opzione RegularExpression

            Indirizzo = Replace(Indirizzo, "@", vbCrLf)
            e.Graphics.DrawString(Indirizzo, PrintFont, Brushes.Black, PiedeLeft, Spostamento_Y)

            For Cont1 = 0 To mc.Count - 1
                Spostamento_Y = Spostamento_Y + StrH * Interlinea
            Next
        End If
        Spostamento_Y = Spostamento_Y + 5 + StrH * Interlinea
        PrintFont = New Font(Lettera, LetteraDimApieLEGGERO, FontStyle.Regular)
        StrH = Me.Font.GetHeight(e.Graphics)
        ' Two fixed centred lines in the small font close the fiscal section.
        Dim Riga1 As String = "a richiesta l'invio copia"
        Dim Riga2 As String = "dall'Agenzia Entrate"
        Str11_w = e.Graphics.MeasureString(Riga1, PrintFont).Width
        PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
        e.Graphics.DrawString(Riga1, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
        Spostamento_Y = Spostamento_Y + StrH * Interlinea
        Str11_w = e.Graphics.MeasureString(Riga2, PrintFont).Width
        PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
        e.Graphics.DrawString(Riga2, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
        Spostamento_Y = Spostamento_Y + 5 + StrH * Interlinea

        PrintFont = New Font(Lettera, LetteraDimDatitolo, FontStyle.Regular)
        StrH = Me.Font.GetHeight(e.Graphics)
        ' The courtesy messages come from the two labels and are centred with the same PiedeLeft
        ' formula as the header.
        Str11_w = e.Graphics.MeasureString(LblCortesia.Text, PrintFont).Width
        PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
        e.Graphics.DrawString(LblCortesia.Text, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
        Spostamento_Y = Spostamento_Y + StrH * Interlinea
        Str11_w = e.Graphics.MeasureString(LblCortesia1.Text, PrintFont).Width
        PosizionePrezzo = ((e.PageSettings.PaperSize.Width - Str11_w - PiedeLeft) / 2)
        e.Graphics.DrawString(LblCortesia1.Text, PrintFont, Brushes.Black, PosizionePrezzo, Spostamento_Y)
        '-------------------- FINE STAMPA QUALE COREDO---------------------------


        CassettoAperto = 0

    End Sub

    Private Sub BtuPreStampa_Click(sender As System.Object, e As System.EventArgs) Handles BtuPreStampa.Click
        PrtPreview.Document = PrtDocumento
        Conf_Stampa()
        PrtPreview.ShowDialog()
    End Sub
    ''' <summary>
    ''' Builds the error text in StringToPrt: a fixed warning line, the error number, then the
    ''' message cut into 30-character lines. Example: a 65-character message starts chunks at 1, 31
    ''' and 61, giving lines of 30, 30 and 5 characters. An empty message adds no lines, because the
    ''' loop from 1 to 0 does not run.
    ''' </summary>
    Private Sub StampaErrore(MessaggioErrore As String, NumErrore As String)
        Dim Start As Integer
        Dim End_Rec As Integer
        Dim MessaggioErrore4Riga As String = ""
        StringToPrt = "ATTENZIONE, INVIO ERRATO " & vbCrLf
        StringToPrt += NumErrore & vbCrLf
        ' se la lunghezza dell'errore è  maggiore di 30 spezza la stampa per non
        ' andare in overloading nel cassetto

        End_Rec = MessaggioErrore.Length
        For Start = 1 To End_Rec Step 30
            MessaggioErrore4Riga += Mid(MessaggioErrore, Start, 30) & vbCrLf
        Next
        StringToPrt += MessaggioErrore4Riga

        ' Print sends PrtErrore straight to the printer as two copies without showing the preview;
        ' assigning the preview document only changes what a later preview would show.
        PrtPreview.Document = PrtErrore
        PrtErrore.PrinterSettings.Copies = 2
        PrtErrore.Print()
    End Sub
    ''' <summary>
    ''' Fills the header table through FillBy and shows any exception's message in a message box
    ''' instead of letting it propagate. There is no Handles clause, so this runs only if it is
    ''' attached to an event elsewhere.
    ''' </summary>
    Private Sub FillByToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.TestaScontrinoTableAdapter.FillBy(Me.TellavikdbDataSet.TestaScontrino)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
