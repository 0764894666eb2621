' Lists the sent receipts, shows one receipt's details with a coloured status badge, sends a
' cancellation request as JSON and prints a summary receipt. A single click narrows the scontrino
' table to the clicked ID and copies its IDScontrino into LblId, which the print handler later
' converts and uses to refill the row and header tables. BtuAnnullaInvio_Click builds the JSON
' from text boxes, hands it to Azioni.InviaDati and passes the returned text to leggirisposta.
' leggirisposta either records a failed reply through ScontrinoTableAdapter.Insert or marks the
' receipt cancelled. Printing starts from BtuStampa_Click and is drawn entirely in
' PrtDocumento_PrintPage from labels and the two detail grids, so a row must be clicked before
' printing.
Imports Newtonsoft.Json.Linq
Public Class FrmVediInvii
    ''' <summary>
    ''' Holds TxtProgressivo's text as captured when a cancellation starts; leggirisposta receives
    ''' it as a parameter of the same name, which hides this field inside that method.
    ''' </summary>
    Dim progressivo As String = ""

    Private Sub FrmVediInvii_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs every time the form is activated, so the full scontrino table is reloaded and any
        ' narrowing done by CellClick is lost when the user returns to this form.
        Me.ScontrinoTableAdapter.Fill(Me.TellavikdbDataSet.scontrino)

    End Sub
    Private Sub FrmVediInvii_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These three tables are filled only once, at load; the print handler later refills
        ' RigheScontrino and TestaScontrino for a single receipt.
        Me.RigheScontrinoTableAdapter.Fill(Me.TellavikdbDataSet.RigheScontrino)
        Me.TestaScontrinoTableAdapter.Fill(Me.TellavikdbDataSet.TestaScontrino)
        Me.ConfiguraTableAdapter.Fill(Me.TellavikdbDataSet.configura)
        ' PrtDocumento is passed to StampaMono.Usa once, before any print can start.
        StampaMono.Usa(PrtDocumento)
    End Sub

    Private Sub BtuChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuChiudi.Click
        ' Hides rather than closes, so this instance and its loaded tables stay alive for the next
        ' Show.
        Me.Hide()
        FrmTellaVik.Show()
    End Sub

    ''' <summary>
    ''' Cell indexes follow the column order given in the designer, not the order shown on screen.
    ''' Column 0 is ID and column 17 is the hidden IDScontrino. The table is refilled to the clicked
    ''' ID, and LblId then receives the IDScontrino that the print routine converts to an Integer.
    ''' Both handlers follow the cell's click: Mono raises no content click for text cells.
    ''' </summary>
    Private Sub DtGridScontrini_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DtGridScontrini.CellClick
        Dim id, val As Integer
        ' The clicked row's ID is read with CurrentRow, so it depends on the current row having
        ' moved to the clicked cell before this handler runs.
        id = DtGridScontrini.CurrentRow.Cells(0).Value
        ' After this refill the grid shows only the row with this ID, which is why BtuHide and
        ' BtuRipristinarecord refill the whole table again.
        Me.ScontrinoTableAdapter.ScontrinoId(Me.TellavikdbDataSet.scontrino, id)
        ' The cell text is converted to Integer on assignment, so an empty or non-numeric
        ' IDScontrino makes this handler throw before LblId is updated.
        val = DtGridScontrini.CurrentRow.Cells(17).Value.ToString
        LblId.Text = val

    End Sub

    '************************SELEZIONE SCONTRINO**********************
    Private Sub DtGridScontrini_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DtGridScontrini.CellDoubleClick
        ' The details panel is shown over the list; BtuHide_Click hides it and restores the full
        ' table.
        PnlDettagli.Visible = True
        '************************INdicazione AdE*******************************
        If TxtErrore.Text = "0" Then
            LblAdE.BackColor = Color.Green
            LblAdE.Text = "OK"
        Else
            LblAdE.BackColor = Color.Red
            LblAdE.Text = "KO"
        End If
        If TxtProgressivoAnn.Text.Length > 0 Then
            LblAdE.BackColor = Color.Yellow
            LblAdE.Text = "ANN"
        End If

        '*****************CARICO GLI INVII********************
        DbGridRigheScontrino.Text = DtGridScontrini.CurrentRow.Cells(0).Value.ToString


    End Sub

    Private Sub BtuHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuHide.Click
        ' Refilling before hiding puts back every receipt that CellClick had filtered out.
        Me.ScontrinoTableAdapter.Fill(Me.TellavikdbDataSet.scontrino)
        PnlDettagli.Visible = False
    End Sub

    Private Sub BtuTraciato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuTraciato.Click
        ' PnlTraciati is the panel where TxtTracciatoJson, filled during a cancellation, can be
        ' read.
        PnlTraciati.Visible = True

    End Sub

    Private Sub BtuHideJson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuHideJson.Click
        PnlTraciati.Visible = False

    End Sub

    Private Sub BtuAnnullaInvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuAnnullaInvio.Click

        ' Captured before the prompts, so the value sent is the progressive shown when the button
        ' was pressed.
        progressivo = TxtProgressivo.Text

        Dim anno, mese, giorno As String
        Dim data_reset As String
        ' The text is parsed as a date by Year, Month and Day using the current culture; text that
        ' is not a date makes these calls throw before any prompt.
        data_reset = TxtDataInvio.Text
        ':''''''''''imposto la data yyyy-mm-gg'''''''''''''''''''''''''''''''''

        anno = Year(data_reset).ToString & "-"
        'imposto il mese
        If Month(data_reset) < 10 Then
            mese = "0" & Month(data_reset).ToString & "-"
        Else
            mese = Month(data_reset).ToString & "-"
        End If
        'imposto i giorni
        If DateAndTime.Day(data_reset) < 10 Then
            giorno = "0" & DateAndTime.Day(data_reset).ToString
        Else
            giorno = DateAndTime.Day(data_reset).ToString
        End If
        data_reset = anno & mese & giorno
        Dim msgbox_confema As String

        'sostituisco la virgola con il punto
        Dim totalecorretto As String = Replace(TxtTotaleScontrino.Text, ",", ".", , , vbBinaryCompare)
        ' The MsgBox result is kept as text and compared back to MsgBoxResult.Ok, which works
        ' through the implicit conversion between the enum and its numeric string.
        msgbox_confema = MsgBox("Si conferma l'annullamento dello scontrino selezionato", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, "Annulamento Invii")
        ' Both prompts must be answered OK before anything is sent.
        If msgbox_confema = MsgBoxResult.Ok Then
            msgbox_confema = MsgBox("Si procede all'annulamento dello scontrino" & progressivo, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Annulamento Invii")
            If msgbox_confema = MsgBoxResult.Ok Then
                Dim StringWithDownload, tracciato As String
                ' formatto il testo come json
                StringWithDownload = "{" & vbCrLf & """progressivo"":""" & progressivo & """," & vbCrLf & """data"":""" & data_reset & """," & vbCrLf & """totale"":""" & totalecorretto & """" & vbCrLf & "}"
                ' The request is shown in the JSON panel before sending, so it stays visible even
                ' if the reply is an error.
                TxtTracciatoJson.Text = StringWithDownload
                'invio i dati come stringa json
                tracciato = Azioni.InviaDati(StringWithDownload, "cancelsmartsale")
                ' The captured progressive is passed along so the update can name the receipt that
                ' was sent, whatever progressive the reply contains.
                leggirisposta(tracciato, "cancelsmartsale", progressivo)

            End If
        End If
    End Sub

    ''' <summary>
    ''' The reply must be a JSON object carrying errorCode and errorMessage. A missing key makes the
    ''' indexer return Nothing, and ToString then throws. A reply that is not JSON, such as the
    ''' error text of an unreachable service, is shown as the error and nothing is recorded.
    ''' </summary>
    Private Sub leggirisposta(ByVal risposta As String, ByVal operazione As String, ByVal progressivo As String)

        'elabora messagigio JSON dall'API
        Dim jo As JObject
        ' Only JSON syntax errors are caught here; a failure from a missing key later in this
        ' method is not handled.
        Try
            jo = JObject.Parse(risposta)
        Catch ex As Newtonsoft.Json.JsonReaderException
            MsgBox(risposta, MsgBoxStyle.Critical, "Gestione errori")
            Exit Sub
        End Try
        Dim errorMessage As String = ""
        Dim errorCode As String = ""
        Dim data As String = ""
        Dim progressivoann, dataann As String
        progressivoann = ""
        dataann = ""
        Dim totale As String = ""


        'Carico il dato scontrino
        If data <> "" Then
            data = jo("data").ToString
        Else
            data = Now()
        End If
        'controllo il codice di errore
        errorCode = jo("errorCode").ToString
        'controllo stato del servizio
        errorMessage = jo("errorMessage").ToString

        ' Any code other than the string "0" counts as a failure, including a numeric 0 that JSON
        ' formats differently.
        If errorCode <> "0" Then
            'caichiamo l'errore 
            errorMessage = jo("errorMessage").ToString
            ' A failure is stored as a new scontrino row holding the operation name, the current
            ' time, the error message and code, the raw reply and Azioni.idscontrino, so the
            ' failed attempt appears in the list after the next refill.
            Me.ScontrinoTableAdapter.Insert(operazione, data, data, Nothing, 0, Nothing, Nothing, Nothing, errorMessage, errorCode, data, Nothing, False, Nothing, CDate("01/12/1900"), risposta, Azioni.idscontrino)
            MsgBox(errorMessage, MsgBoxStyle.Critical, "Gestione errori")
            Exit Sub
        End If


        ' Only a successful reply gets here, and each case reads its own keys, which must all be
        ' present.
        Select Case operazione
            Case "cancelsmartsale"
                ' These values come from the reply rather than from what was sent, so the stored
                ' cancellation data is whatever the service answered.
                progressivoann = jo("progressivo").ToString
                dataann = jo("data").ToString
                totale = jo("totale").ToString

                'inserisco l'annullamento nel database
                Me.ScontrinoTableAdapter.UpdateScontrinoAnn(True, dataann, progressivoann, progressivo)
                MsgBox("Annullamento eseguito con seuccesso" & progressivo, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Gestione Invii")
                ' Sets the badge the same way CellDoubleClick does when a cancellation progressive
                ' exists, so it shows ANN without reopening the row.
                LblAdE.BackColor = Color.Yellow
                LblAdE.Text = "ANN"

            Case "statodocumento"
                progressivo = jo("progressivo").ToString
                data = jo("Data").ToString
                totale = jo("totale").ToString
        End Select


    End Sub

    Private Sub PnlDettagli_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PnlDettagli.Paint

    End Sub

    Private Sub TxtErrore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtErrore.TextChanged

    End Sub

    Private Sub ErroreLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtuRipristinarecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuRipristinarecord.Click
        ' Reloads every receipt, undoing the single-row filter applied by CellClick.
        Me.ScontrinoTableAdapter.Fill(Me.TellavikdbDataSet.scontrino)
    End Sub
    '******************************************STAMPA DELLO SCONTRINO**************************************************
    Private Sub PrtDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrtDocumento.PrintPage

        '*******************VARIABILI GENERALI STAMPANTE**************
        Dim vnomefontstampa As String = "Courier Narrow"
        ' valign is the running top edge of the next line, in the page's units, and every drawn
        ' line moves it down.
        Dim valign As Integer = 5 'margine sopra
        ' The line step is the form font's height times 1.2; with a height of 15 each line moves
        ' valign down by 18.
        Dim vlinejump As Single = 1.2
        Dim vgrandezza_carattere As Integer = 11
        Dim vcarattere_piccolo As Integer = 10
        Dim vcarattere_medio As Integer = 11
        Dim offset_font_descrizione As Integer = 9
        ' distanza_margine is the left margin for left-aligned text and is also subtracted before
        ' centring.
        Dim distanza_margine As Integer = 15
        Dim margine_prezzo As Integer = 15
        Dim distanza_iva As Integer = 10
        '---------------------------------------------------------------
        Dim profileX As Integer = 35 'dimensione di X riga di caratteri en spazi da scorrere
        Dim col_end As Integer = 45  'colonna di fine caratteri
        '-----------------------------------
        Dim align, alignless As Integer

        '************************************************************************************
        If LblColonne.Text = "58" Then
            vgrandezza_carattere = 8
            vcarattere_piccolo = 8
            vcarattere_medio = 7
            offset_font_descrizione = 7
            distanza_margine = 5
            margine_prezzo = 40
            distanza_iva = 0
            profileX = 20
            col_end = 32
        End If
        '*********************************************************
        Dim descrizione, quantita, prezzo, prezzounitario As String
        Dim totalebuono, importo, contante, resto, scontrincodescrizione, elettronico As String
        Dim txtscontrino, scontrinoriga, nscontrino, datascontrino, scontrinodescrizione As String
        descrizione = ""
        quantita = ""
        prezzo = ""
        importo = ""
        contante = ""
        resto = ""
        scontrincodescrizione = ""
        txtscontrino = ""
        scontrinoriga = ""
        nscontrino = ""
        datascontrino = ""
        scontrinodescrizione = ""
        elettronico = ""
        '*******************IMPOSTO LE STRINGHE********************************
        Dim id_scontrino As Integer = LblId.Text
        ' Mid keeps at most col_end characters and returns shorter text unchanged.
        Dim denominazione As String = Mid(LblDenominazione.Text, 1, col_end)
        Dim desc_scontr As String = Mid(LblDescrizione.Text, 1, col_end)
        Dim indirizzo_neg As String = Mid(LblVia.Text, 1, col_end)
        Dim citta_neg As String = Mid(Lblcap.Text & " " & LblLocalita.Text & " " & LblProvincia.Text, 1, col_end)
        Dim partitaiva As String = "Part. Iva " & LblPartitaIva.Text
        Dim stampadiriepilogo As String = "STAMPA di  RIEPILOGO"
        Dim vendita As String = "di vendita o prestazione"
        '******************************************************
        e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
        '*************scelgo il font dell'intestazione********************************
        Dim schontrinofont As New Font(vnomefontstampa, vgrandezza_carattere, FontStyle.Bold)
        '***********************SCONTRINO O INTESTAZIONE DEL DOCUMENTO***************************************************

        '********************************DATI DELL INTESTAZIONE********************************
        '*******PRIMA RIGA DESCRIZIONE*******************
        Dim sngPageWidth As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth As Single = e.Graphics.MeasureString(denominazione, schontrinofont).Width
        ' Centring formula used for every centred line: with a page of 300, text 200 wide and
        ' margin 15 the left edge is (300 - 200 - 15) / 2 = 42.5, which CInt rounds to 42.
        align = CInt((sngPageWidth - sngTextWidth - distanza_margine) / 2)

        e.Graphics.DrawString(denominazione, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        'imposto l'altezza dello spazio del carattere
        Dim rigaLeft As Integer = Me.Font.GetHeight(e.Graphics)
        ' valign is an Integer, so each step is rounded; a height of 13 gives 15.6, which adds 16.
        valign = valign + (rigaLeft * vlinejump)

        '**************************************SECONDA RIGA NOM E DELLA STAZIONE****************
        Dim sngPageWidth1 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth1 As Single = e.Graphics.MeasureString(desc_scontr, schontrinofont).Width
        align = CInt((sngPageWidth1 - sngTextWidth1 - distanza_margine) / 2)
        e.Graphics.DrawString(desc_scontr, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        'imposto l'altezza dello spazio del carattere
        rigaLeft = Me.Font.GetHeight(e.Graphics)
        valign = valign + (rigaLeft * vlinejump)

        '*******************************DESCRIZIONE TERZA RIGA INDIRIZO ****************************************
        schontrinofont = New Font(vnomefontstampa, vcarattere_piccolo, FontStyle.Bold)
        '' imposto la misurazione a seconda della grandezza dela foglio invoco l'oggetto e.PageSettings.PaperSize.Width

        Dim sngPageWidth6 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth6 As Single = e.Graphics.MeasureString(indirizzo_neg, schontrinofont).Width
        align = CInt((sngPageWidth6 - sngTextWidth6 - distanza_margine) / 2)
        e.Graphics.DrawString(indirizzo_neg, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        'imposto l'altezza dello spazio del carattere
        rigaLeft = Me.Font.GetHeight(e.Graphics)
        valign = valign + (rigaLeft * vlinejump)

        '*******************************DESCRIZIONE QUARTA RIGA CITTA ****************************************
        schontrinofont = New Font(vnomefontstampa, vcarattere_piccolo, FontStyle.Bold)

        Dim sngPageWidth7 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth7 As Single = e.Graphics.MeasureString(citta_neg, schontrinofont).Width
        align = CInt((sngPageWidth7 - sngTextWidth7 - distanza_margine) / 2)
        e.Graphics.DrawString(citta_neg, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        'imposto l'altezza dello spazio del carattere
        rigaLeft = Me.Font.GetHeight(e.Graphics)
        valign = valign + (rigaLeft * vlinejump)

        '***********************COdice P.iva*******************************
        schontrinofont = New Font(vnomefontstampa, vcarattere_piccolo, FontStyle.Bold)

        Dim sngPageWidth8 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth8 As Single = e.Graphics.MeasureString(partitaiva, schontrinofont).Width
        align = CInt((sngPageWidth8 - sngTextWidth8 - distanza_margine) / 2)
        e.Graphics.DrawString(partitaiva, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        'imposto l'altezza dello spazio del carattere
        rigaLeft = Me.Font.GetHeight(e.Graphics)
        ' The extra 20 leaves a gap between the shop header and the summary title.
        valign = valign + 20 + (rigaLeft * vlinejump)
        '************************PARTE INTESTAZIONE************************************************
        '********************SECONDA PARTE DELLO SCONTRINO*************************************

        Dim sngPageWidth9 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth9 As Single = e.Graphics.MeasureString(stampadiriepilogo, schontrinofont).Width
        align = CInt((sngPageWidth9 - sngTextWidth9 - distanza_margine) / 2)
        e.Graphics.DrawString(stampadiriepilogo, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        'imposto l'altezza dello spazio del carattere
        rigaLeft = Me.Font.GetHeight(e.Graphics)
        valign = valign + (rigaLeft * vlinejump)

        '***********************************************************************************

        Dim sngPageWidth10 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth10 As Single = e.Graphics.MeasureString(vendita, schontrinofont).Width
        align = CInt((sngPageWidth10 - sngTextWidth10 - distanza_margine) / 2)
        e.Graphics.DrawString(vendita, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        'imposto l'altezza dello spazio del caraterre
        rigaLeft = Me.Font.GetHeight(e.Graphics)
        ' Another extra 20 separates the title from the column headings.
        valign = valign + 20 + (rigaLeft * vlinejump)


        '******************STAMPO SUL SUPPORTO CARTA**********

        schontrinofont = New Font(vnomefontstampa, vcarattere_medio, FontStyle.Regular)
        '***************************INTESTAZIONE GRIGLIA ********************************
        e.Graphics.DrawString("DESCRIZIONE", schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
        Dim sngPageWidth69 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth69 As Single = e.Graphics.MeasureString("PREZZO(€)", schontrinofont).Width
        ' Right alignment: the text ends margine_prezzo before the paper's right edge, the same
        ' rule used for every price and total below.
        align = CInt((sngPageWidth69 - sngTextWidth69 - margine_prezzo))
        e.Graphics.DrawString("PREZZO(€)", schontrinofont, Brushes.Black, align, valign, New StringFormat)
        Dim sngPageWidth60 As Single = align
        Dim sngTextWidth60 As Single = e.Graphics.MeasureString("IVA", schontrinofont).Width
        ' alignless is the left edge of a column placed distanza_iva to the left of the price
        ' heading; the loop resets align to it after each price.
        align = CInt(sngPageWidth60 - sngTextWidth60 - distanza_iva)
        alignless = align
        ' Both tables are refilled for id_scontrino before the row and header grids are read
        ' below.
        Me.RigheScontrinoTableAdapter.SelectIdScontrino(Me.TellavikdbDataSet.RigheScontrino, id_scontrino)
        Me.TestaScontrinoTableAdapter.SelectIdScontrino(Me.TellavikdbDataSet.TestaScontrino, id_scontrino)

        '****************************************************************************************
        rigaLeft = Me.Font.GetHeight(e.Graphics)
        ' The 10 adds a gap under the column headings before the first item.
        valign = valign + 10 + (rigaLeft * vlinejump)

        '*********GESTIONE STAPA SCONTRINO DI RIEPILOGO****************
        '**************************************************************************************
        schontrinofont = New Font(vnomefontstampa, offset_font_descrizione, FontStyle.Regular)

        '''STAMPO TUTTA LA TABELLA DELLE DESCRIZIONI DEGLI ARTICOLI
        For i As Integer = 0 To DbGridRigheScontrino.Rows.Count - 1
            ' As in FrmTellaVik the grid has no new-row placeholder (Mono's grid drops the rows
            ' refilled under one), so every row is a line of the receipt. Cells 1, 5, 6
            ' and 7 are Descrizione, Prezzo, Importo and Quantita, in the grid's column order.
            descrizione = Mid(DbGridRigheScontrino.Rows(i).Cells(1).Value, 1, profileX)
            ' Both amounts are formatted with two decimals in the current culture before the
            ' hidden-price check may replace them.
            prezzo = FormatNumber(DbGridRigheScontrino.Rows(i).Cells(6).Value, 2).ToString
            prezzounitario = FormatNumber(DbGridRigheScontrino.Rows(i).Cells(5).Value, 2).ToString
            If ChkBoxPrezzoInvisibile.Checked = True Then
                'imposto il prezzo invisibile per gli scontrini da contare
                prezzounitario = "-------"
                prezzo = "-------"
            End If
            'aggiungo qualora la quantita sia maggiore di 1 la riga che intica quantita' e costo singolo
            quantita = DbGridRigheScontrino.Rows(i).Cells(7).Value.ToString
            ' quantita is text compared with a number, so it is converted for the test. For 3
            ' units at 4,00 a line "3 x 4,00" is printed first, then quantita becomes 1 so the
            ' description line below still gets the row amount.
            If quantita > 1 Then
                '*********************CREO RIGA CON I DETTAGLI DELLA RIGA****************************
                'stringa che intica quantita' e costo singolo
                e.Graphics.DrawString(quantita & " x " & prezzounitario, schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
                valign = valign + (rigaLeft * vlinejump)
                quantita = 1
                '*********************************************************************************
            End If
            'STAMPO LA DESCRIZIONE IN PRIMO PIANO
            e.Graphics.DrawString(descrizione, schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
            'stampo il prezzo in secondo piano,invece gli articoli con stesso articolo che avranno quantita' maggiore vengono elencati e costo singolo vengono considerati invisibili cioe' hanno prezzo 0
            If quantita > 0 Then
                Dim sngPageWidth21 As Single = e.PageSettings.PaperSize.Width
                Dim sngTextWidth21 As Single = e.Graphics.MeasureString(prezzo, schontrinofont).Width
                ' The amount is right-aligned by the same rule as the price heading, so values end
                ' at one column whatever their length.
                align = sngPageWidth21 - sngTextWidth21 - margine_prezzo
                e.Graphics.DrawString(prezzo, schontrinofont, Brushes.Black, align, valign, New StringFormat)
                align = alignless
            End If
            '****************************************************
            'interlinea tra le righe
            valign = valign + (rigaLeft * vlinejump)
        Next

        ' Reads the first header row, so the header grid must hold at least one row or this
        ' throws.
        totalebuono = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(5).Value, 2).ToString
        importo = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(6).Value, 2).ToString
        contante = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(7).Value, 2).ToString
        resto = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(8).Value, 2).ToString
        scontrincodescrizione = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(11).Value, 2).ToString
        elettronico = FormatNumber(DbGridTestaScontrino.Rows(0).Cells(13).Value, 2).ToString
        ' With the box ticked every total and payment is replaced by dashes, like the item prices
        ' above.
        If ChkBoxPrezzoInvisibile.Checked = True Then
            'imposto il prezzo invisibile per gli scontrini da contare
            totalebuono = "----------"
            importo = "----------"
            contante = "----------"
            resto = "----------"
            scontrincodescrizione = "----------"
            elettronico = "----------"
        End If

        'TOTALE
        valign = valign + 5 + (rigaLeft * vlinejump)

        schontrinofont = New Font(vnomefontstampa, vcarattere_medio, FontStyle.Bold)
        e.Graphics.DrawString("TOTALE COMPLESSIVO", schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
        Dim sngPageWidth200 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth200 As Single = e.Graphics.MeasureString(totalebuono, schontrinofont).Width
        align = sngPageWidth200 - sngTextWidth200 - margine_prezzo
        e.Graphics.DrawString(totalebuono, schontrinofont, Brushes.Black, align, valign, New StringFormat)

        rigaLeft = Me.Font.GetHeight(e.Graphics)
        valign = valign + 5 + (rigaLeft * vlinejump)

        '*******************INSERISCO I PAGAMENTI****************

        If contante.Length > 0 Then
            e.Graphics.DrawString("Pagamento Contante", schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
            Dim sngPageWidth201 As Single = e.PageSettings.PaperSize.Width
            Dim sngTextWidth201 As Single = e.Graphics.MeasureString(contante, schontrinofont).Width
            align = sngPageWidth201 - sngTextWidth201 - margine_prezzo
            e.Graphics.DrawString(contante, schontrinofont, Brushes.Black, align, valign, New StringFormat)
            rigaLeft = Me.Font.GetHeight(e.Graphics)
            valign = valign + (rigaLeft * vlinejump)
        End If

        If elettronico.Length > 0 Then
            e.Graphics.DrawString("Pagamento Elettronico", schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
            Dim sngPageWidth202 As Single = e.PageSettings.PaperSize.Width
            Dim sngTextWidth202 As Single = e.Graphics.MeasureString(elettronico, schontrinofont).Width
            align = sngPageWidth202 - sngTextWidth202 - margine_prezzo
            e.Graphics.DrawString(elettronico, schontrinofont, Brushes.Black, align, valign, New StringFormat)
            rigaLeft = Me.Font.GetHeight(e.Graphics)
            valign = valign + (rigaLeft * vlinejump)
        End If

        If resto.Length > 0 Then
            e.Graphics.DrawString("Resto", schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
            Dim sngPageWidth203 As Single = e.PageSettings.PaperSize.Width
            Dim sngTextWidth203 As Single = e.Graphics.MeasureString(resto, schontrinofont).Width
            align = sngPageWidth203 - sngTextWidth203 - margine_prezzo
            e.Graphics.DrawString(resto, schontrinofont, Brushes.Black, align, valign, New StringFormat)
            rigaLeft = Me.Font.GetHeight(e.Graphics)
            valign = valign + (rigaLeft * vlinejump)
        End If


        ' This block draws without moving valign; the step after End If moves down past it.
        If scontrincodescrizione.Length > 0 Then
            e.Graphics.DrawString("NonRiscosso", schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
            Dim sngPageWidth204 As Single = e.PageSettings.PaperSize.Width
            Dim sngTextWidth204 As Single = e.Graphics.MeasureString(scontrincodescrizione, schontrinofont).Width
            align = sngPageWidth204 - sngTextWidth204 - margine_prezzo
            e.Graphics.DrawString(scontrincodescrizione, schontrinofont, Brushes.Black, align, valign, New StringFormat)
            rigaLeft = Me.Font.GetHeight(e.Graphics)

        End If
        valign = valign + 10 + (rigaLeft * vlinejump)
        ' These five values are read as text from the same first header row; they decide which
        ' message lines are printed below.
        txtscontrino = DbGridTestaScontrino.Rows(0).Cells(9).Value.ToString
        scontrinoriga = DbGridTestaScontrino.Rows(0).Cells(2).Value.ToString
        nscontrino = DbGridTestaScontrino.Rows(0).Cells(3).Value.ToString
        datascontrino = DbGridTestaScontrino.Rows(0).Cells(10).Value.ToString
        scontrinodescrizione = DbGridTestaScontrino.Rows(0).Cells(12).Value.ToString


        '************************STAMPO MESSAGGI*******************************
        schontrinofont = New Font(vnomefontstampa, vcarattere_piccolo, FontStyle.Regular)
        rigaLeft = Me.Font.GetHeight(e.Graphics)


        ' The lottery code line prints only when that cell is not empty.
        If txtscontrino.Length > 0 Then
            e.Graphics.DrawString("Codice Lotteria : " & txtscontrino, schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
            valign = valign + 5 + (rigaLeft * vlinejump)
        End If
        ' A non-empty value here prints three fixed centred lines followed by the value itself,
        ' centred on its own line.
        If scontrinoriga.Length > 0 Then
            Dim testo As String = "registrato all'agenzia"
            Dim sngPageWidth100 As Single = e.PageSettings.PaperSize.Width
            Dim sngTextWidth100 As Single = e.Graphics.MeasureString(testo, schontrinofont).Width
            align = CInt((sngPageWidth100 - sngTextWidth100 - distanza_margine) / 2)
            e.Graphics.DrawString(testo, schontrinofont, Brushes.Black, align, valign, New StringFormat)
            valign = valign + (rigaLeft * vlinejump)
            testo = "delle entrate il"
            Dim sngPageWidth300 As Single = e.PageSettings.PaperSize.Width
            Dim sngTextWidth300 As Single = e.Graphics.MeasureString(testo, schontrinofont).Width
            align = CInt((sngPageWidth300 - sngTextWidth300 - distanza_margine) / 2)
            e.Graphics.DrawString(testo, schontrinofont, Brushes.Black, align, valign, New StringFormat)
            valign = valign + (rigaLeft * vlinejump)
            testo = "documento commerciale"
            Dim sngPageWidth2000 As Single = e.PageSettings.PaperSize.Width
            Dim sngTextWidth2000 As Single = e.Graphics.MeasureString(testo, schontrinofont).Width
            align = CInt((sngPageWidth2000 - sngTextWidth2000 - distanza_margine) / 2)
            e.Graphics.DrawString(testo, schontrinofont, Brushes.Black, align, valign, New StringFormat)
            valign = valign + (rigaLeft * vlinejump)
            '*********************************************************************************
            'NUMERO DI TRANZACIONE
            Dim sngPageWidth3 As Single = e.PageSettings.PaperSize.Width
            Dim sngTextWidth3 As Single = e.Graphics.MeasureString(scontrinoriga, schontrinofont).Width
            align = CInt((sngPageWidth3 - sngTextWidth3 - distanza_margine) / 2)
            e.Graphics.DrawString(scontrinoriga, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        End If

        ' The step runs whether or not the block above printed, so the date always sits at least
        ' one line below.
        valign = valign + (rigaLeft * vlinejump)

        '*******************DATA DELLO SCONTRINO*****************************************************

        Dim sngPageWidth5 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth5 As Single = e.Graphics.MeasureString(datascontrino, schontrinofont).Width
        align = CInt((sngPageWidth5 - sngTextWidth5 - distanza_margine) / 2)
        e.Graphics.DrawString(datascontrino, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        valign = valign + 5 + (rigaLeft * vlinejump)


        ' Text longer than two characters is printed as a multi-line message where each "@" starts
        ' a new line.
        If scontrinodescrizione.Length > 2 Then
            ' The separators are counted before they are replaced, since the count sets how far
            ' valign moves afterwards.
            Dim matches As System.Text.RegularExpressions.MatchCollection =
            System.Text.RegularExpressions.Regex.Matches(scontrinodescrizione, "@")


            scontrinodescrizione = Replace(scontrinodescrizione, "@", vbNewLine)
            ' One DrawString call draws every message line, so valign is advanced separately by
            ' the loop below.
            e.Graphics.DrawString(scontrinodescrizione, schontrinofont, Brushes.Black, distanza_margine, valign, New StringFormat)
            'STAMPO UNA SPAZIATURA IN BASE AI MESAAGGI DA STAMAPARE

            For i As Integer = 0 To matches.Count - 1
                ' imposto per ogni separatore uno spazio
                valign = valign + (rigaLeft * vlinejump)
            Next i
        End If
        '*********************FINE MESSAGGI****************************
        valign = valign + 5 + (rigaLeft * vlinejump)

        schontrinofont = New Font(vnomefontstampa, offset_font_descrizione, FontStyle.Regular)
        rigaLeft = Me.Font.GetHeight(e.Graphics)


        ' Both fixed footer lines are centred with the description font size.
        Dim documento As String = "a richiesta l'invio copia"
        Dim documento1 As String = "dall'Agenzia Entrate"

        Dim sngPageWidth11 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth11 As Single = e.Graphics.MeasureString(documento, schontrinofont).Width
        align = CInt((sngPageWidth11 - sngTextWidth11 - distanza_margine) / 2)
        e.Graphics.DrawString(documento, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        valign = valign + (rigaLeft * vlinejump)

        Dim sngPageWidth12 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth12 As Single = e.Graphics.MeasureString(documento1, schontrinofont).Width
        align = CInt((sngPageWidth12 - sngTextWidth12 - distanza_margine) / 2)
        e.Graphics.DrawString(documento1, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        valign = valign + 5 + (rigaLeft * vlinejump)



        schontrinofont = New Font(vnomefontstampa, vcarattere_piccolo, FontStyle.Regular)
        rigaLeft = Me.Font.GetHeight(e.Graphics)
        Dim sngPageWidth1400 As Single = e.PageSettings.PaperSize.Width
        ' The two courtesy lines are taken from labels on the form and centred like the header.
        Dim sngTextWidth1400 As Single = e.Graphics.MeasureString(LblCortesia.Text, schontrinofont).Width
        align = CInt((sngPageWidth1400 - sngTextWidth1400 - distanza_margine) / 2)
        e.Graphics.DrawString(LblCortesia.Text, schontrinofont, Brushes.Black, align, valign, New StringFormat)
        valign = valign + (rigaLeft * vlinejump)

        Dim sngPageWidth14 As Single = e.PageSettings.PaperSize.Width
        Dim sngTextWidth14 As Single = e.Graphics.MeasureString(LblCortesia1.Text, schontrinofont).Width
        align = CInt((sngPageWidth14 - sngTextWidth14 - distanza_margine) / 2)
        ' e.HasMorePages is never set, so each print job is a single page and anything drawn below
        ' the page edge is lost.
        e.Graphics.DrawString(LblCortesia1.Text, schontrinofont, Brushes.Black, align, valign, New StringFormat)

    End Sub


    Private Sub BtuStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtuStampa.Click
        ' The preview control is linked to the document, but printing goes straight to the printer
        ' through Print, which raises PrintPage.
        PrtPreview.Document = PrtDocumento
        PrtDocumento.Print()
    End Sub

    Private Sub PrtPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrtPreview.Load

    End Sub
End Class
