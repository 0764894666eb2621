' Reads receipt files from the folder in Percorso, records each one in the database, builds a JSON
' text and a print string from it, and checks for program updates. ReadFirstLine looks at the
' first line of a file to pick a path. "j" goes to LeggiTesto, "a" calls DeleteScontrino and
' prints PrtOpen, and a "99F" line anywhere renames the file through LeggiFattura. Any other file
' is parsed by ReadFile. ReadFile and LeggiTesto both advance the counter shown in LblNumeratore
' and save it through ConfiguraTableAdapter before inserting rows, so every row of one document
' shares that idscontrino. Aggiorna compares a remote version text with the running assembly
' version, then deletes an old package, offers to start a downloaded one, or sets AggiornaGo.
Imports System.IO
Imports System.Net.Sockets
Imports System.Net
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Drawing.Printing
Partial Public Class FrmTellaVik
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads the text at link and returns everything after the "Version=" marker. Text that
    ''' follows the version, such as a line break, is kept in the result.
    ''' </summary>
    Function verificaversione(link As String)
        Dim request As WebRequest = WebRequest.Create(link)
        Dim reponse As WebResponse = request.GetResponse()
        Dim txtrep As StreamReader = New StreamReader(reponse.GetResponseStream())
        Dim Versione As String = txtrep.ReadToEnd()
        Versione = Mid(Versione, Versione.IndexOf("Version=") + 9)
        Return Versione
    End Function

    Private Sub Aggiorna()
        Dim file As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\tellavik\TellaVikAgg.zip"
        Dim Agg As String = My.Settings.IndirizzoPacchetto
        Dim ris As String
        Try
            Dim vers As String = verificaversione(My.Settings.IndirizzoVersione)
            ' The remote text must match the whole version string exactly. Any extra characters
            ' send control to the update branch.
            If vers = My.Application.Info.Version.ToString Then
                ' When the versions match, a package left over from an earlier update is removed.
                If My.Computer.FileSystem.FileExists(file) = True Then
                    My.Computer.FileSystem.DeleteFile(file)
                End If
                Exit Sub
            Else
                If My.Computer.FileSystem.FileExists(file) = True Then
                    ris = MessageBox.Show("E' PRESENTE UN AGGIORNAMENTO, Avviare l'aggiornamento?", "Verifica Aggiornamenti", MessageBoxButtons.YesNo)
                    If ris = DialogResult.Yes Then
                        ' The package is opened through the shell, and End then stops this
                        ' application at once.
                        Process.Start(file)
                        End
                    End If
                Else
                    ' No package has been downloaded yet, so the flag is raised for code elsewhere
                    ' in the class.
                    AggiornaGo = 1
                End If
            End If
        Catch exc As WebException
            ' Only web errors are caught here. File or setting errors propagate to the caller.
            MessageBox.Show(exc.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Parses one receipt file. Each line goes through JsonCrea, and the result is split on ";"
    ''' into at least 18 fields, indexed 0 to 17. Products are collected in parallel arrays during
    ''' the first pass. The second pass writes the "dettaglio" JSON and the RigheScontrino rows,
    ''' then the payment section, StringToPrt and the header row.
    ''' </summary>
    Private Sub ReadFile(ByVal StrFileName As String)
        Dim StrRecord As String = ""
        Dim RigaCampi As String = ""
        Dim prod() As String
        Dim TitoloKey(10) As String
        Dim TitoloPrice(10) As String
        Dim TitoloQty(10) As String
        Dim TitoloIva(10) As String
        Dim TitoloScontoP(10) As String
        Dim TitoloRepart(10) As String
        Dim ImportoPagatoN As Double = 0
        Dim NomeKey As String = ""
        Dim NomeCodeIva As String = ""
        Dim Scontoabbuono As String = ""
        Dim DettaglioAperto As Integer
        Dim ScontoPercentuale As Double = 0
        Dim ImportoPagato As Double = 0
        Dim Pagam As String = ""
        Dim Payment As String = ""
        Dim NumeroTicket As String = ""
        Dim Prezzo As Double
        Dim Lotteria As String = ""
        Dim Codicelotteria As String = ""
        Dim ScontoQuantita As Double = 0
        Dim NonRiscossoPrestazioni As String = ""
        Dim Ticket As String = ""
        Dim Contante As String = ""
        Dim NonRiscosso As Double = 0
        Dim NonRiscossoCredito As String = ""
        Dim ImportoContante As Double = 0
        Dim Messaggi As String = ""
        Dim UltimoProdotto As Integer
        Dim TitoloProdQty As Double = 0
        Dim TitoloPrice2 As Double = 0
        Dim ImportoRiga As Double = 0
        Dim scontoxtot As Double = 0
        Dim Resto As Double = 0
        Dim iptot As Double
        Dim f_linee As Integer
        Dim prefisso As String

        ' An empty name returns before any counter is used up.
        If StrFileName.Length = 0 Then
            Exit Sub
        End If

        ' The line count is only used to size the product arrays.
        f_linee = File.ReadAllLines(Percorso & StrFileName).Length


        'AUMENTO DI 1 IL CONTATORE DELLO SCONTRINO E MEMORIZZO
        idscontrino = CInt(LblNumeratore.Text) + 1
        ' The counter is saved before parsing starts, so it stays used up even if parsing later
        ' throws.
        ConfiguraTableAdapter.UpdateNumeratore(idscontrino)
        LblNumeratore.Text = idscontrino.ToString()


        ' ReDim to f_linee gives f_linee + 1 slots. With at most one product per line,
        ' UltimoProdotto stays in range.
        If f_linee > 10 Then
            ReDim TitoloKey(f_linee)
            ReDim TitoloPrice(f_linee)
            ReDim TitoloQty(f_linee)
            ReDim TitoloIva(f_linee)
            ReDim TitoloScontoP(f_linee)
            ReDim TitoloRepart(f_linee)
        End If

        ' The stream is disposed in the Finally block further down.
        Dim fsFileStream As New FileStream(Percorso & StrFileName, FileMode.Open)

        'VARIABILI INIZIALI A ZERO
        Prezzo = 0
        ' -1 means no product has been read yet, so the first product takes slot 0.
        UltimoProdotto = -1
        DettaglioAperto = 0


        prefisso = LblPrefisso.Text
        ' An empty prefix label falls back to a fixed prefix.
        If LblPrefisso.Text = "" Then prefisso = "APIK"

        ' The date and time parts are joined without zero padding, so the length of the oid varies
        ' with the time.
        Dim OidID = prefisso & Year(Now) & Month(Date.Now) & DateAndTime.Day(Date.Now) & Hour(Now) & Minute(Now) & Second(Now)

        LblNomeFile.Text = StrFileName
        TxtFile.Text = ""
        TxtScontrino.Text = ""
        Dim StrJson = ""
        StrJson = "{" & vbNewLine
        StrJson = StrJson & """oid"":""" & OidID & """," & vbNewLine


        'UPDATE DEL NUMERATORE
        NumeroScontrino = (NumeratoreVal.Value + 1).ToString
        ' NumeroScontrino is a second counter kept in NumeratoreVal and saved with UpdateNumero,
        ' separate from idscontrino.
        NumeratoreVal.Value = CInt(NumeroScontrino)
        ConfiguraTableAdapter.UpdateNumero(NumeroScontrino)
        NumeratoreVal.Value = CInt(NumeroScontrino)


        ' Creates the Scontrino row early. UpdateScontrino fills it in at the end.
        ScontrinoTableAdapter.InsertScontrinoNew(NumeroScontrino)

        Try

            'CREO UN OBJ CON DENTRO IL FSFILESTREAM DI RIFERIMENTO AL FILE IN INPUT
            Using objReader As New StreamReader(fsFileStream)
                Do While objReader.EndOfStream = False

                    'CON AL OBJ FACCIO UNA READLINE FINO AL TERMINE DEL FILE
                    StrRecord = objReader.ReadLine

                    ' The text of every line is also gathered in TxtScontrino, which is later
                    ' stored as the raw receipt.
                    RigaCampi = JsonCrea(StrRecord)
                    TxtScontrino.Text = TxtScontrino.Text & RigaCampi & vbNewLine
                    prod = RigaCampi.Split(";"c)
                    ' Reset on each line, so a percentage discount counts only on the line that
                    ' carries it.
                    ScontoPercentuale = 0


                    'SE PRODOTTO è DIVERSO DA ZERO
                    If prod(0).Length > 0 Then
                        ' Field 0 starts a new product. Field 1 is its price in cents, field 2 its
                        ' quantity (default 1) and field 3 its VAT code.
                        UltimoProdotto = UltimoProdotto + 1
                        TitoloKey(UltimoProdotto) = prod(0)
                        TitoloPrice(UltimoProdotto) = prod(1)
                        TitoloQty(UltimoProdotto) = 1
                        If prod(2).Length > 0 Then TitoloQty(UltimoProdotto) = prod(2)
                        ' Uses the price while it is still in cents. For price "250" and quantity
                        ' "2", iptot is 5. iptot carries over to later lines for field 4.
                        iptot = TitoloPrice(UltimoProdotto) * TitoloQty(UltimoProdotto) / 100
                        TitoloIva(UltimoProdotto) = prod(3)
                        ' Turns cents into units as text: 250 becomes 2.5. The decimal separator
                        ' follows the culture, which is why commas are replaced later.
                        TitoloPrice(UltimoProdotto) = (FormatNumber(CInt(TitoloPrice(UltimoProdotto)), 2) / 100).ToString
                    End If

                    'SCONTO TOTALE SU IMPORTO CON IVA
                    If prod(4).Length > 0 Then
                        ' Field 4 is a percentage of iptot. With 10 and iptot 5, the discount is
                        ' 0.5.
                        Dim scontoiva = CInt(prod(4)) / 100 * iptot
                        ScontoPercentuale = scontoiva.ToString
                    End If


                    If prod(14).Length > 0 Then
                        ' The amount is fields 14 times 15 divided by 100. With 2 and 50, it is 1.
                        Dim maggqty = CInt(prod(14)) * CInt(prod(15)) / 100
                        ScontoQuantita = maggqty.ToString
                    End If

                    ' Both amounts become the discount of the product read most recently and are
                    ' then reset, so they apply to one product only. A discount field must follow
                    ' a product line, because UltimoProdotto is -1 before the first one.
                    If ScontoPercentuale + ScontoQuantita > 0 Then
                        TitoloScontoP(UltimoProdotto) = FormatNumber(ScontoPercentuale + ScontoQuantita, 2)
                        ScontoPercentuale = 0
                        ScontoQuantita = 0
                    End If

                    If prod(5).Length > 0 Then
                        ' Fields 5, 7, 8 and 9 all overwrite Pagam. The last one present, on the last
                        ' line that has it, wins.
                        Pagam = prod(5)
                    End If

                    If prod(6).Length > 0 Then
                        ' Cents to units. The rounding discount is taken off the total after the
                        ' product loop.
                        Scontoabbuono = (CInt(prod(6)) / 100).ToString
                    End If


                    If prod(7).Length > 0 Then
                        ' Cash is kept with two decimals. A value above 0 later produces the
                        ' pagamentoContante entry.
                        Contante = FormatNumber(CInt(prod(7)) / 100, 2)
                        Pagam = Contante
                    End If

                    If prod(8).Length > 0 Then
                        Payment = (CInt(prod(8)) / 100).ToString
                        Pagam = Payment
                    End If

                    ' Field 9 is the ticket amount, kept apart from the electronic Payment.
                    If prod(9).Length > 0 Then
                        Ticket = (CInt(prod(9)) / 100).ToString
                        Pagam = Ticket
                    End If

                    If prod(10).Length > 0 Then
                        ' The ticket number is also divided by 100 before it is written out.
                        NumeroTicket = (CInt(prod(10)) / 100).ToString
                    End If

                    If prod(11).Length > 0 Then
                        NonRiscossoPrestazioni = (CInt(prod(11)) / 100).ToString
                    End If

                    If prod(12).Length > 0 Then
                        NonRiscossoCredito = (CInt(prod(12)) / 100).ToString
                    End If

                    If prod(13).Length > 0 Then
                        Codicelotteria = prod(13)
                    End If

                    If prod(16).Length > 0 Then
                        ' Mid removes the first and the last character. Messages are joined with
                        ' no separator.
                        Messaggi = Messaggi & Mid(prod(16), 2, prod(16).Length - 2)
                    End If

                    If prod(17).Length > 0 Then
                        ' A department line seen before any product is stored in slot 1. It also
                        ' moves UltimoProdotto to 1, so the next product goes to slot 2 and slot 0
                        ' stays empty.
                        If UltimoProdotto < 0 Then UltimoProdotto = 1
                        TitoloRepart(UltimoProdotto) = Mid(prod(17), 2, prod(17).Length - 2)

                    End If

                Loop
            End Using
        Finally
            ' Also closes the stream when creating the reader fails. Disposing it a second time
            ' after Using has no further effect.
            fsFileStream.Dispose()
        End Try


        ' Handles each slot from 0 to UltimoProdotto. The insert below runs for every slot. For an
        ' empty slot, NomeKey, TitoloPrice2 and ImportoRiga keep the values of the previous
        ' product.
        For z As Integer = 0 To UltimoProdotto
            If Not String.IsNullOrEmpty(TitoloKey(z)) Then
                If DettaglioAperto = 0 Then
                    ' The array is opened once and closed after the loop, only when a payment
                    ' field was present.
                    StrJson = StrJson & """dettaglio"":[" & vbNewLine
                    DettaglioAperto = 1
                End If
                StrJson = StrJson & "{" & vbNewLine

                ' Quantity defaults to 1 when the slot is filled, so this branch runs for every
                ' product.
                If TitoloQty(z).Length > 0 Then
                    StrJson = StrJson & """quantità"":""" & Replace(TitoloQty(z), ",", ".") & """," & vbNewLine
                    ' The text quantity is converted to Double here. ImportoRiga uses it below.
                    TitoloProdQty = TitoloQty(z)
                End If

                If TitoloKey(z).Length > 0 Then
                    StrJson = StrJson & """descrizione"":""" & TitoloKey(z) & """," & vbNewLine
                    NomeKey = TitoloKey(z)
                End If

                If TitoloPrice(z).Length > 0 Then
                    ' Running total of quantity times unit price, rounded to two decimals. With 2
                    ' × 2.5, Prezzo grows by 5.00.
                    Prezzo = FormatNumber(Prezzo + TitoloQty(z) * TitoloPrice(z), 2)
                    StrJson = StrJson & """prezzo"":""" & Replace(TitoloPrice(z), ",", ".") & """," & vbNewLine
                    TitoloPrice2 = TitoloPrice(z)
                End If

                ' Reads as (value = "") = False. In VB, Nothing equals "", so only a non-empty
                ' discount enters.
                If TitoloScontoP(z) = vbNullString = False Then
                    Prezzo = Prezzo - FormatNumber(TitoloScontoP(z), 2)
                    StrJson = StrJson & """valoresconto"":""" & Replace(TitoloScontoP(z), ",", ".") & """," & vbNewLine
                    scontoxtot = TitoloScontoP(z)
                End If

                If TitoloIva(z) = vbNullString = False Then

                    ' The VAT code is looked up with "R" appended. The code then reads the result
                    ' from TxtCodiceIva, which must reflect the row just selected.
                    CodiciIvaTableAdapter.SelezioneIva(TellavikdbDataSet.CodiciIva, TitoloIva(z) & "R")
                    ' codiceIva is the last property of the object, so it has no trailing comma.
                    StrJson = StrJson & """codiceIva"":""" & TxtCodiceIva.Text & """" & vbNewLine
                    NomeCodeIva = TxtCodiceIva.Text
                End If

                StrJson = StrJson & "},"

                ' Quantities above 1 are multiplied. Otherwise the line amount is the unit price.
                If TitoloProdQty > 1 Then
                    ImportoRiga = TitoloPrice2 * TitoloProdQty
                Else
                    ImportoRiga = TitoloPrice2
                End If

                If scontoxtot > 0 Then
                    ' The discount is made negative so that its row lowers the receipt amount.
                    scontoxtot = scontoxtot * -1
                End If
            End If

            'SCRIVO LE RIGHE SU TABELLA  RIGHESCONTRINO
            RigheScontrinoTableAdapter.Insert(NomeKey, idscontrino, NumeroScontrino, NomeCodeIva, TitoloPrice2, ImportoRiga, TitoloProdQty, 0)

            If TitoloRepart(z) <> "" Then
                ' A department row carries text only, with all amounts at 0.
                RigheScontrinoTableAdapter.Insert(TitoloRepart(z), idscontrino, NumeroScontrino, 0, 0, 0, 0, 0)
            End If

            If scontoxtot < 0 Then
                ' The discount row uses quantity 1 and the negative amount. The reset keeps it
                ' from repeating on the next slot.
                RigheScontrinoTableAdapter.Insert("Sconto", idscontrino, NumeroScontrino, NomeCodeIva, scontoxtot, scontoxtot, 1, 0)
                scontoxtot = 0
            End If


            TxtFile.Text = TxtFile.Text & StrJson

            ' Cleared after each slot, so every fragment is appended exactly once.
            StrJson = ""
        Next

        ' The detail array is closed, and the totals are written, only when some payment field was
        ' set.
        If Not String.IsNullOrEmpty(Pagam) Then
            StrJson = StrJson & vbNewLine & "]," & vbNewLine
            TxtFile.Text = TxtFile.Text & StrJson
            DettaglioAperto = 0
            StrJson = ""

            If Scontoabbuono.Length > 0 Then
                Prezzo = Prezzo - Scontoabbuono
                StrJson = StrJson & """scontoAbbuono"":""" & Replace(Scontoabbuono, ",", ".") & """," & vbNewLine
            End If

            If Payment.Length > 0 Then
                StrJson = StrJson & """pagamentoElettronico"":""" & Replace(Payment, ",", ".") & """," & vbNewLine
                ImportoPagato = Payment
                ' Amount still due after the electronic payment.
                ImportoPagatoN = Prezzo - Payment
                Resto = Resto - Payment
            End If

            If Ticket.Length <> 0 Then
                StrJson = StrJson & """pagamentoTicket"":""" & Replace(Ticket, ",", ".") & """," & vbNewLine
                ' Ticket amounts add to what has already been paid.
                ImportoPagato = ImportoPagato + Ticket
                ImportoPagatoN = Prezzo - ImportoPagato
                Resto = Resto - Ticket
            End If


            If NumeroTicket.Length <> 0 Then
                StrJson = StrJson & """numeroTicket"":""" & NumeroTicket & """," & vbNewLine
            End If

            If NonRiscossoPrestazioni.Length > 0 Then
                StrJson = StrJson & """nonRiscossoPrestazioni"":""" & Replace(NonRiscossoPrestazioni, ",", ".") & """," & vbNewLine
            End If


            If NonRiscossoCredito.Length > 0 Then
                StrJson = StrJson & """nonRiscossoCredito"":""" & Replace(NonRiscossoCredito, ",", ".") & """," & vbNewLine
                NonRiscosso = NonRiscossoCredito
            Else
                NonRiscosso = 0
            End If


            ' The lottery code is written only together with an electronic payment.
            If Payment.Length > 0 AndAlso Codicelotteria.Length > 0 Then
                StrJson = StrJson & """codiceLotteria"":""" & Codicelotteria & """," & vbNewLine
                Lotteria = Codicelotteria
            End If

            If Contante.Length > 0 Then
                ' Cash covers what is still due. With no other payment, that is the whole Prezzo.
                ' With Prezzo 8 and an electronic 3, it is 5.
                If ImportoPagatoN = 0 Then ImportoPagatoN = Prezzo
                ' Contante is text and is compared as a number.
                If Contante > 0 Then
                    ImportoContante = Contante
                    StrJson = StrJson & """pagamentoContante"":""" & Replace(ImportoPagatoN, ",", ".") & """," & vbNewLine
                    Resto = Resto - ImportoPagatoN
                End If
            End If

            StrJson = StrJson & "}"
            ' Turns Resto into the change due. With a total of 8.00, Contante 10.00 and
            ' no electronic payment, it goes to -8 at the cash step, then -8 + 10 + 0 = 2. A
            ' negative result is clamped to 0.
            Resto = Resto + (ImportoContante + ImportoPagato)
            If Resto < 0 Then Resto = 0

            'Compilazione variabile globale per stampa
            StringToPrt = StringToPrt & vbNewLine
            StringToPrt = StringToPrt & vbNewLine
            StringToPrt = StringToPrt & "Sub Totale               " & Prezzo & vbNewLine
            StringToPrt = StringToPrt & "TOTALE COMPLESSIVO       " & Prezzo & vbNewLine
            StringToPrt = StringToPrt & "di cui IVA                Da-calcolare" & vbNewLine
            ' The "Contante" line prints Pagam, the payment field that was set last.
            StringToPrt = StringToPrt & "Contante                 " & Pagam & vbNewLine
            StringToPrt = StringToPrt & "Resto                    " & Resto & vbNewLine
            If Lotteria.Length > 0 Then
                StringToPrt = StringToPrt & Lotteria & vbNewLine
            End If
        End If

        TxtFile.Text = TxtFile.Text & StrJson


        'CARICO CONTESTUALMENTE SU TABELLA SCONTRINO
        ScontrinoTableAdapter.UpdateScontrino(StrFileName, Date.Now, Date.Now, TxtScontrino.Text, TxtFile.Text, OidID, idscontrino, NumeroScontrino)
        ' Prezzo is passed as both subtotal and total. ImportoContante holds the cash tendered and
        ' Resto the change.
        TestaScontrinoTableAdapter.Insert("", idscontrino, NumeroScontrino, Prezzo, Prezzo, 0, ImportoContante, Resto, Lotteria, Date.Now, NonRiscosso, Messaggi, ImportoPagato)

    End Sub

    'VA A LEGGERE LA FIRST LINE PER VERIFICARE SE è UNA FATTURA o un TESTO
    Private Sub ReadFirstLine(ByVal StrFileName As String)

        ' Chooses how to handle a file from its first line. Every branch closes the stream before
        ' calling a handler, because each handler reopens or renames the same file.
        Dim StrRecord As String = ""

        'creo un filestream
        Dim fsFileStream As New System.IO.FileStream(Percorso & StrFileName, FileMode.Open)
        Dim objReader As StreamReader
        objReader = New StreamReader(fsFileStream)

        LblNomeFile.Text = StrFileName
        'prima lettura della riga
        StrRecord = objReader.ReadLine


        'CREO UN INDICATORE CHE PERMETTA DI ENTRARE SOLO UNA VOLTA NEL TESTO
        If StrRecord = "j" Then
            objReader.Close()
            objReader.Dispose()
            fsFileStream.Dispose()
            LeggiTesto(StrFileName)


            'CREO UN INDICATORE CHE PERMETTA DI PASSARE LO SCOITTO FISCALE O APRIRE NEL TESTO 
        ElseIf StrRecord = "a" Then
            objReader.Close()
            objReader.Dispose()
            fsFileStream.Dispose()
            DeleteScontrino()
            PrtOpen.Print()

            'CREO UN INDICATORE CHE PERMETTA DI PASSARE LO SCOITTO FISCALE O APRIRE NEL TESTO 
        ElseIf StrRecord = "99F" Then
            objReader.Close()
            objReader.Dispose()
            fsFileStream.Dispose()
            LeggiFattura(StrFileName)
        Else
            ' Searches the remaining lines for a "99F" line. Only a file without one is read as a
            ' receipt.
            While objReader.EndOfStream = False
                'CON AL OBJ FACCIO UNA READLINE DI CHECK FINO AL TERMINE DEL FILE
                StrRecord = objReader.ReadLine

                If StrRecord = "99F" Then
                    objReader.Close()
                    objReader.Dispose()
                    fsFileStream.Dispose()
                    LeggiFattura(StrFileName)
                    Exit Sub
                End If

            End While
            ' Closed before ReadFile opens the file again with FileMode.Open.
            objReader.Close()
            objReader.Dispose()
            fsFileStream.Dispose()

            'LETTURA SCONTRINO ---------------------------------------------------------------------------------
            ReadFile(StrFileName)
        End If

    End Sub

    ''' <summary>
    ''' Stores every usable line of a text document as a row with no amounts, then prints it. The
    ''' counter is advanced the same way as in ReadFile.
    ''' </summary>
    Private Sub LeggiTesto(ByVal StrFilename As String)
        Dim ActLineo As String = ""

        Dim fsFileStream As New System.IO.FileStream(Percorso & StrFilename, FileMode.Open)

        idscontrino = CInt(LblNumeratore.Text) + 1
        ConfiguraTableAdapter.UpdateNumeratore(idscontrino)
        LblNumeratore.Text = idscontrino.ToString()

        ' Text documents do not use the receipt number sequence and are saved under "0".
        NumeroScontrino = "0"

        LblNomeFile.Text = StrFilename
        Try
            Using objReader = New StreamReader(fsFileStream)
                Do While objReader.EndOfStream = False
                    ActLineo = objReader.ReadLine
                    ' Lines of 5 characters or fewer are skipped.
                    If ActLineo.Length > 5 Then
                        ' Drops the first character and the last two. A 7-character line keeps
                        ' characters 2 to 5.
                        ActLineo = Mid(ActLineo, 2, ActLineo.Length - 3)
                        If ActLineo <> vbNullString Then
                            'SCRIVO IL CONTENUTO NEL DATABASE
                            RigheScontrinoTableAdapter.Insert(ActLineo, idscontrino, NumeroScontrino, 0, 0, 0, 1, 0)
                        End If
                    End If
                Loop
                objReader.Close()
            End Using
        Finally
            fsFileStream.Dispose()
        End Try
        ' After the rows are written, DeleteScontrino runs, then both print jobs start.
        DeleteScontrino()
        PrtOpen.Print()
        PrtRicevuta.Print()

    End Sub

    ''' <summary>
    ''' Marks an invoice by renaming it in the same folder with a "Fatt_" prefix. RenameFile throws
    ''' if a file with that name already exists.
    ''' </summary>
    Private Sub LeggiFattura(ByVal StrFileName As String)

        Dim NewFileName = "Fatt_" & StrFileName
        My.Computer.FileSystem.RenameFile(Percorso & StrFileName, NewFileName)
    End Sub
End Class
