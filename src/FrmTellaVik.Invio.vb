Imports System.IO
Imports System.Threading
Imports System.ComponentModel
Imports Newtonsoft.Json.Linq
Imports System.Net
Partial Public Class FrmTellaVik
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns one line of an input file into 18 fields joined by ';', in the order DescrReparto,
    ''' Prezzo, Quantita, AliquotaIva, ScontoPercentuale, Pagamento, Abbuono, Contante, Elettronico,
    ''' Ticket, NumeroTicket, NonRiscossoPrestazioni, NonRiscossoCredito, CodiceLotteria,
    ''' QuantitaSconto, ValoreSconto, Intestazione, Comando. Every field variable is local, so each
    ''' call starts empty and only J carries over. Ticket, NumeroTicket and NonRiscossoPrestazioni
    ''' are never assigned here, so fields 9 to 11 always come out empty.
    ''' </summary>
    Public Function JsonCrea(riga As String)
        Dim i As Integer
        Dim c As Integer
        Dim strChar As String
        Dim strCharProc As String
        Dim CodiceLotteria As String
        Dim Quantita As String
        Dim AliquotaIva As String
        Dim Id As String
        Dim QuantitaSconto As String
        Dim DescrReparto As String
        Dim Prezzo As String
        Dim Abbuono As String
        Dim Contante As String
        Dim Elettronico As String
        Dim Ticket As String
        Dim NumeroTicket As String
        Dim NonRiscossoPrestazioni As String
        Dim NonRiscossoCredito As String
        Dim Pagamento As String
        Dim TipoPagamento As String
        Dim Intestazione As String
        Dim Comando As String
        Dim RigaLetta As Integer
        Dim VirgolettaAperta As Integer
        Dim ScontoPercentuale As String
        Dim ValoreSconto As String

        ' Only these two start as empty strings. The others start as Nothing, which the final
        ' concatenation renders as empty text.
        ScontoPercentuale = ""
        ValoreSconto = ""
        ' A line made of the single character "j" sets the shared J to 1, and "J" sets it back to
        ' 0. J persists between calls, so it decides whether later lines that contain "@" but not
        ' "@39F" land in field 16 (Intestazione, with a trailing CrLf) or field 17 (Comando).
        If riga.Contains("j") And riga.Length = 1 Then
            J = 1
        End If
        If riga.Contains("J") And riga.Length = 1 Then
            J = 0
        End If
        If riga.Contains("@") Then
            If riga.Contains("@39F") Then
                ' i is raised twice before the first read, so the scan starts at the second
                ' character. It stops at the first double quote or at the end of the line. For
                ' "ABC12"@39F with its quotes it collects ABC12.
                i = 0
                i = i + 1
                Do While i <> riga.Length
                    i = i + 1
                    c = Asc(Mid(riga, i, 1))
                    If c = 34 Then Exit Do
                    CodiceLotteria = CodiceLotteria & Chr(c)
                Loop
                ' RigaLetta = 1 keeps the product, allowance and payment parsing further down from
                ' running on this line.
                RigaLetta = 1
            ElseIf J = 1 Then
                Intestazione = Intestazione & riga & vbCrLf
            Else
                Comando = riga
            End If
        End If
        ' Field 4 is everything before the first '*'. "10*1M" gives "10", which ReadFile applies
        ' as a percentage of the latest product's total.
        If riga.Contains("*1M") Then
            i = 0
            Do While i <> riga.Length
                i = i + 1
                c = Asc(Mid(riga, i, 1))
                If c = 42 Then Exit Do
                ScontoPercentuale = ScontoPercentuale & Chr(c)
            Loop
            RigaLetta = 1
        End If
        ' i is not reset here, so on a line that matched no earlier branch it is still 0. The
        ' outer loop looks for an opening quote and carries on after each 'H' it reaches.
        If Mid(riga, 1, 2) = "0M" Then
            Do
                i = i + 1
                If i > riga.Length Then Exit Do
                strChar = Mid(riga, i, 1)
                If Asc(strChar) = 34 Then
' The label loop skips the quoted text up to its closing quote. If there is no closing quote, Mid
' returns "" past the end and Asc raises ArgumentException.
a:                  i = i + 1
                    strChar = Mid(riga, i, 1)
                    If Asc(strChar) <> 34 Then
                        GoTo a
                    End If
                    ' After the quote, the characters up to '*' become QuantitaSconto and those up
                    ' to 'H' become ValoreSconto. 0M"X"3*50H gives 3 and 50. Neither loop checks
                    ' the length, so both terminators must be present.
                    Do
                        i = i + 1
                        strChar = Mid(riga, i, 1)
                        If Asc(strChar) = 42 Then
                            Exit Do
                        End If
                        QuantitaSconto = QuantitaSconto & Mid(riga, i, 1)
                    Loop
                    Do
                        i = i + 1
                        strChar = Mid(riga, i, 1)
                        If Asc(strChar) = 72 Then
                            Exit Do
                        End If
                        ValoreSconto = ValoreSconto & Mid(riga, i, 1)
                    Loop
                End If
            Loop
            RigaLetta = 1
        End If
        ' RigaLetta is still 0 only when none of the "@39F", "*1M" or "0M" branches ran. The three
        ' checks below are independent of one another. An empty line reaches Mid with a start of
        ' 0, which raises ArgumentException.
        If RigaLetta = 0 Then
            i = riga.Length
            ' A line ending in "R" is a product line. Characters before the first quote and
            ' between the two quotes go into DescrReparto. The second quote ends this scan and
            ' leaves i on it.
            If Mid(riga, i, 1) = "R" Then
                i = 0
                VirgolettaAperta = 0
                Do While i <> riga.Length
                    i = i + 1
                    strChar = Mid(riga, i, 1)
                    If Asc(strChar) = 34 Then
                        If VirgolettaAperta = 0 Then
                            VirgolettaAperta = 1
                            Continue Do
                        Else
                            VirgolettaAperta = 0
                            Exit Do
                        End If
                    End If
                    DescrReparto = DescrReparto & Mid(riga, i, 1)
                Loop
                ' The rest is read as digits followed by a terminator: '*' files Id as the
                ' quantity, 'H' as the price and 'R' as the VAT code. "PANE"2*250H1R gives
                ' Quantita 2, Prezzo 250 and AliquotaIva 1. A line with no '*' leaves Quantita
                ' empty, which ReadFile treats as 1.
                Do While i <> riga.Length
                    i = i + 1
                    strCharProc = Mid(riga, i, 1)
                    Select Case strCharProc
                        Case "*"
                            Quantita = Id
                            Id = ""
                        Case "H"
                            Prezzo = Id
                            Id = ""
                        Case "R"
                            AliquotaIva = Id
                            Id = ""
                        Case Else
                            Id = Id & strCharProc
                    End Select
                Loop
            End If
            i = riga.Length
            ' A line starting with "=" carries Abbuono, the characters from the second position up
            ' to 'H' or the end. "=150H" gives 150, which ReadFile divides by 100.
            If Mid(riga, 1, 1) = "=" Then
                i = 1
                Do
                    i = i + 1
                    If Mid(riga, i, 1) = "H" Or i > riga.Length Then Exit Do
                    Abbuono = Abbuono & Mid(riga, i, 1)
                    strChar = ""
                Loop
            End If
            i = riga.Length
            ' A line ending in "T" is a payment. Pagamento takes the characters up to 'H', and the
            ' character just before the final "T" picks the target. "1000H1T" gives Pagamento 1000
            ' and TipoPagamento 1, so Contante is also 1000. Types 2 and 3 both go to Elettronico
            ' and 4 goes to NonRiscossoCredito. Any other type sets field 5 alone.
            If Mid(riga, i, 1) = "T" Then
                i = 0
                Do
                    i = i + 1
                    If Mid(riga, i, 1) = "H" Or i >= riga.Length Then Exit Do
                    Pagamento = Pagamento & Mid(riga, i, 1)
                Loop
                TipoPagamento = Mid(riga, riga.Length - 1, 1)
                If TipoPagamento = "1" Then
                    Contante = Pagamento
                End If
                If TipoPagamento = "2" Then
                    Elettronico = Pagamento
                End If
                If TipoPagamento = "3" Then
                    Elettronico = Pagamento
                End If
                If TipoPagamento = "4" Then
                    NonRiscossoCredito = Pagamento
                End If
            End If
        End If
        ' The order must match the indexes ReadFile reads from the split result. ReadFile reads up
        ' to index 17, so dropping a field would make it throw.
        JsonCrea = DescrReparto & ";" & Prezzo & ";" & Quantita & ";" & AliquotaIva & ";" & ScontoPercentuale & ";" & Pagamento & ";" & Abbuono & ";" & Contante & ";" & Elettronico & ";" & Ticket & ";" & NumeroTicket & ";" & NonRiscossoPrestazioni & ";" & NonRiscossoCredito & ";" & CodiceLotteria & ";" & QuantitaSconto & ";" & ValoreSconto & ";" & Intestazione & ";" & Comando
    End Function
    ''' <summary>
    ''' Handles at most one file per call. The first name, in the order GetFiles returns them, that
    ''' starts with "xonxoff" is passed to ReadFirstLine and the loop stops. ReadFirstLine prepends
    ''' Percorso itself, so Percorso must end with a separator. The Sleep blocks the calling thread,
    ''' which here is the UI thread.
    ''' </summary>
    Public Sub VerificaFile()
        Dim dir As DirectoryInfo = New DirectoryInfo(Percorso)
        Dim imageFiles As FileInfo() = dir.GetFiles()
        Dim file As FileInfo
        Dim testo As String

        For Each file In imageFiles
            testo = file.Name
            If Microsoft.VisualBasic.Left(testo, 7) = "xonxoff" Then
                Thread.Sleep(900)
                ReadFirstLine(testo)
                Exit For
            End If
        Next
    End Sub
    Public Sub ControllaFile()
        Dim dir As DirectoryInfo = New DirectoryInfo(Percorso)
        Dim imageFiles As FileInfo() = dir.GetFiles()
        Dim file As FileInfo
        Dim testo As String
        ' Clearing first keeps repeated calls from adding duplicate names.
        LstFile.Items.Clear()
        For Each file In imageFiles
            testo = file.Name
            If Microsoft.VisualBasic.Left(testo, 7) = "xonxoff" Then
                LstFile.Items.Add(testo)
            End If

        Next file
    End Sub
    ''' <summary>
    ''' Copies the label values into the shared fields and checks them in order. The first failing
    ''' check shows a message, sets ServerArmato to 0, opens FrmConfigura and returns, so later
    ''' checks are skipped. Password is read from LblRigheScontrino.
    ''' </summary>
    Private Sub VerificaConfigurazione()
        Percorso = LblPercorso.Text
        PI = LblPartitaIva.Text
        ApiKey = LblApiKey.Text
        Password = LblRigheScontrino.Text
        services = LblServices.Text
        ' When the folder is missing, a default one is created under My Documents with a trailing
        ' separator. The method then returns without checking the other values.
        If Directory.Exists(Percorso) = False Then
            Percorso = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\TellaVik\invii\"
            LblPercorso.Text = Percorso
            Directory.CreateDirectory(Percorso)
            MessageBox.Show("Creata cartella di default", "Gestione Configurazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ServerArmato = 0
            FrmConfigura.Show()
            Exit Sub
        End If
        If PI.Length = 0 Then
            MessageBox.Show("Azienda non configurata, P.I/C.F non presente", "Gestione Configurazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ServerArmato = 0
            FrmConfigura.Show()
            Exit Sub
        End If

        If ApiKey.Length = 0 Then
            MessageBox.Show("Chiavi accesso incomplete (ApiKey)", "Gestione Configurazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ServerArmato = 0
            FrmConfigura.Show()
            Exit Sub
        End If

        If Password.Length = 0 Then
            MessageBox.Show("Chiavi accesso incomplete (Password)", "Gestione Configurazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ServerArmato = 0
            FrmConfigura.Show()
            Exit Sub
        End If
        If services.Length = 0 Then
            MessageBox.Show("Servizio AdE non configurato (Services)", "Gestione Configurazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ServerArmato = 0
            FrmConfigura.Show()
            Exit Sub
        End If
    End Sub

    Private Sub FrmTellaVik_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub FrmTellaVik_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Aggiorna can end the process before anything is armed. ServerArmato is set to 1 just before
    ''' VerificaConfigurazione, which can only lower it, and AttivaServer receives the final value.
    ''' </summary>
    Private Sub FrmTellaVik_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RigheScontrinoTableAdapter.Fill(Me.TellavikdbDataSet.RigheScontrino)
        Me.TestaScontrinoTableAdapter.Fill(Me.TellavikdbDataSet.TestaScontrino)
        Me.CodiciIvaTableAdapter.Fill(Me.TellavikdbDataSet.CodiciIva)
        Me.ScontrinoTableAdapter.Fill(Me.TellavikdbDataSet.scontrino)
        Me.ConfiguraTableAdapter.Fill(Me.TellavikdbDataSet.configura)
        ' When the configura table has no rows, a first row is created with Numero and Numeratore
        ' both at 1.
        If Me.ConfiguraTableAdapter.ContaConfigura() = 0 Then
            Me.ConfiguraTableAdapter.InsertConfigura(5)
            Me.ConfiguraTableAdapter.UpdateNumero(1)
            Me.ConfiguraTableAdapter.UpdateNumeratore(1)
            Me.ConfiguraTableAdapter.StampanteUpdate(46, 80, "", "")
        End If
        LblVersione.Text = My.Application.Info.Version.ToString
        Aggiorna()
        ServerArmato = 1
        VerificaConfigurazione()
        ControllaFile()
        AttivaServer(ServerArmato)
    End Sub

    Private Sub BtuTuttiFile_Click(sender As Object, e As EventArgs) Handles BtuTuttiFile.Click
        ControllaFile()
    End Sub

    ''' <summary>
    ''' If TxtFile already holds JSON built by ReadFile on an earlier tick, the timer is turned off
    ''' so no tick overlaps the send. leggirisposta turns it back on only when ServerArmato is 1 or
    ''' when handling the response throws. VerificaFile then runs afterwards, so a file read in this
    ''' tick is sent on the next one.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If TxtFile.Text.Length > 0 Then
            Timer1.Enabled = False
            PrtOpen.Print()
            TxtRisposta.Text = Azioni.InviaDati(TxtFile.Text, "smartsale")
            leggirisposta(TxtRisposta.Text, "smartsale")
        End If
        VerificaFile()
    End Sub

    ''' <summary>
    ''' End stops the process at once, without raising FormClosing or FormClosed.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        End
    End Sub

    Private Sub RipristinaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RipristinaToolStripMenuItem.Click
        Visible = True
        ShowInTaskbar = True
        Show()
    End Sub

    ''' <summary>
    ''' With the server armed, closing only hides the form. Otherwise, after confirmation, the
    ''' application exits at once unless Aggiorna set AggiornaGo to 1 and the network is up. In that
    ''' case the package is downloaded to the same path Aggiorna checks at start-up, and the exit
    ''' happens in wClient_DownloadFileCompleted.
    ''' </summary>
    Private Sub BtuChiudi_Click(sender As Object, e As EventArgs) Handles BtuChiudi.Click
        ' Store the name and URL of the file.
        Dim risp As String
        Dim address As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\tellavik\TellaVikAgg.zip"
        Dim url As New System.Uri(My.Settings.IndirizzoDownload)
        If ServerArmato = 1 Then
            ShowInTaskbar = False
            Hide()
        Else
            risp = MsgBox("Si procede alla disattivazione del servizio di invio", vbQuestion + vbYesNo, "Gestione Applicazione")
            If risp = vbYes Then
                If AggiornaGo = 1 Then
                    If My.Computer.Network.IsAvailable() Then
                        My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\tellavik")
                        wClient.DownloadFileAsync(url, address)
                    Else
                        Application.Exit()
                    End If
                Else
                    Application.Exit()
                End If
            End If
        End If
    End Sub
    Private Sub wClient_DownloadFileCompleted(sender As Object, e As AsyncCompletedEventArgs) Handles wClient.DownloadFileCompleted

        ' e is not inspected, so the application also exits after a failed or cancelled download.
        Thread.Sleep(5000)

        Application.Exit()

    End Sub
    Private Sub BtuTimer_Click(sender As Object, e As EventArgs) Handles BtuTimer.Click
        ' Turning the timer off and on restarts its countdown with the new interval. TimerVal is
        ' in seconds and may be fractional: 2.5 becomes 2500 ms.
        Timer1.Enabled = False
        Timer1.Interval = CInt(TimerVal.Value * 1000)
        Timer1.Enabled = True
        Me.ConfiguraTableAdapter.UpdateTempo(TimerVal.Value)
        MsgBox("Aggiornamento avvenuto con successo", , "Configurazioni")

    End Sub
    ''' <summary>
    ''' ConfTimer.dat is a relative path, resolved against the process's current directory. Its
    ''' first line is read as seconds. A missing file leaves Timer1 untouched, and a non-numeric
    ''' line makes CDec throw.
    ''' </summary>
    Private Sub LeggiConfTimer()
        Dim FILE_NAME As String
        Dim objReader As System.IO.StreamReader
        Dim IfExists As Boolean
        IfExists = File.Exists("ConfTimer.dat")

        If IfExists = True Then
            FILE_NAME = "ConfTimer.dat"
            objReader = New System.IO.StreamReader(FILE_NAME)
            TimerVal.Value = CDec(objReader.ReadLine)
            objReader.Close()
            Timer1.Interval = CInt(TimerVal.Value * 1000)
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RipristinaToolStripMenuItem_DoubleClick(sender As Object, e As EventArgs) Handles RipristinaToolStripMenuItem.DoubleClick
        ShowInTaskbar = True
        WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' AttivaServer receives the opposite of the current ServerArmato.
    ''' </summary>
    Private Sub BtuRearmServer_Click(sender As Object, e As EventArgs) Handles BtuRearmServer.Click
        If ServerArmato = 1 Then
            AttivaServer(0)
        Else
            AttivaServer(1)
        End If
    End Sub

    Private Sub BtuSetUp_Click(sender As Object, e As EventArgs) Handles BtuSetUp.Click
        FrmConfigura.Show()
    End Sub

    Private Sub LstFile_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles LstFile.MouseDoubleClick
        ' The clicked item is ignored. VerificaFile processes the first matching file in the
        ' folder.
        VerificaFile()
    End Sub

    Private Sub BtuInviaFile_Click(sender As Object, e As EventArgs) Handles BtuInviaFile.Click
        ' Unlike Timer1_Tick, this sends without turning off Timer1 and without printing PrtOpen
        ' first.
        If TxtFile.Text.Length > 0 Then
            TxtRisposta.Text = Azioni.InviaDati(TxtFile.Text, "smartsale")
            leggirisposta(TxtRisposta.Text, "smartsale")
        End If
    End Sub

    Private Sub TxtFile_TextChanged(sender As Object, e As EventArgs) Handles TxtFile.TextChanged

    End Sub
    ''' <summary>
    ''' The URL is built by plain concatenation, so services must end with '/', and ApiKey and
    ''' Password travel in the path. For "info", PostData becomes one more path segment and the
    ''' request stays a GET. An unknown operation leaves the URL empty, so WebRequest.Create throws
    ''' and the message lands in TxtRisposta like any other failure.
    ''' </summary>
    Private Sub InviaDati(PostData As String, Operazione As String)
        Dim operatore As String
        TxtRisposta.Text = ""
        operatore = ""
        Try
            Select Case Operazione
                Case "info"
                    operatore = services + Operazione + "/" + ApiKey + "/" + Password + "/" + PostData
                Case "statodocumento"
                    operatore = services + Operazione + "/" + ApiKey + "/" + Password
                Case "smartsale"
                    operatore = services + Operazione + "/" + ApiKey + "/" + Password
                Case "cancelsmartsale"
                    operatore = services + Operazione + "/" + ApiKey + "/" + Password
            End Select
            ' Create a request for the URL.
            Dim request As WebRequest = WebRequest.Create(operatore)
            If Operazione <> "info" Then
                TxtScontrino.Text = PostData
                Dim byteArray() As Byte = System.Text.Encoding.UTF8.GetBytes(PostData)
                request.Method = "POST"
                request.ContentType = "application/x-www-form-urlencoded"
                ' ContentLength must be set before GetRequestStream. It counts UTF-8 bytes, not
                ' characters, so accented text is sized correctly.
                request.ContentLength = byteArray.Length
                ' Get the request stream.
                Using requestStream = request.GetRequestStream()
                    ' Write the data to the request stream.
                    requestStream.Write(byteArray, 0, byteArray.Length)
                End Using
            End If
            ' GetResponse throws WebException on a non-success HTTP status. The exception message,
            ' not the server body, then reaches leggirisposta, which cannot parse it as JSON.
            Dim responsej As WebResponse = request.GetResponse()
            Using streamd As Stream = responsej.GetResponseStream()
                Dim readerj As New StreamReader(streamd)
                Dim responseFromServer As String = readerj.ReadToEnd()
                TxtRisposta.Text = responseFromServer
            End Using
            ' Close the response.
            responsej.Close()
        Catch ex As Exception
            TxtRisposta.Text = ex.Message
        End Try
        leggirisposta(TxtRisposta.Text, Operazione)

    End Sub

    ''' <summary>
    ''' Every parsed response first writes the scontrino row and then acts on the operation. Any
    ''' exception inside the Try, from invalid JSON to a missing key, is handled as an unreachable
    ''' server.
    ''' </summary>
    Private Sub leggirisposta(risposta As String, operazione As String)
        Dim JSO As JObject
        Dim errorMessage As String
        Dim errorCode, data, Progressivo, totale, DataOraServer, DataScadenza, DocumentiXml, VersioneCanale, contratto, denominazione, idFiscale, indirizzo As String
        Dim Numero As Integer
        errorMessage = ""
        errorCode = ""
        data = ""
        totale = ""
        Progressivo = ""
        DataOraServer = ""
        DataScadenza = ""
        DocumentiXml = ""
        VersioneCanale = ""
        contratto = ""
        denominazione = ""
        idFiscale = ""
        indirizzo = ""
        Numero = 0
        ' This conversion runs before the Try, so a non-numeric label raises to the caller instead
        ' of reaching the Catch.
        Numero = LblNumeratore.Text
        Try
            JSO = JObject.Parse(risposta)
            GrpBoxInfo.Visible = False
            GrpInfo.Visible = False
            PnlResponse.Visible = False
            ' A missing errorCode or errorMessage key gives Nothing, and calling ToString on it
            ' throws into the Catch.
            errorCode = JSO.Item("errorCode").ToString
            errorMessage = JSO.Item("errorMessage").ToString
            ' When the response has no data value, the current local time stands in for it as
            ' text.
            If CStr(JSO.Item("data")) Is Nothing Then
                data = Now()
            Else
                data = JSO.Item("data").ToString()
            End If

            ' Both outcomes write the row the same way. An empty NumeroScontrino inserts a new row
            ' and sets NumeroScontrino to "0". Otherwise the row with that number, the one
            ' ReadFile created with InsertScontrinoNew, is updated.
            If CInt(errorCode) = 0 Then
                If NumeroScontrino.Length = 0 Then
                    NumeroScontrino = "0"
                    Me.ScontrinoTableAdapter.Insert(operazione, data, data, Nothing, 0, Nothing, Nothing, Nothing, errorMessage, CInt(errorCode), data, Nothing, False, Nothing, "01/12/1900", risposta, Numero)
                Else
                    Me.ScontrinoTableAdapter.UpdateScontrinoNewKo(data, CInt(errorCode), errorMessage, CInt(NumeroScontrino))
                End If
            Else
                If NumeroScontrino.Length = 0 Then
                    NumeroScontrino = "0"
                    Me.ScontrinoTableAdapter.Insert(operazione, data, data, Nothing, 0, Nothing, Nothing, Nothing, errorMessage, CInt(errorCode), data, Nothing, False, Nothing, "01/12/1900", risposta, Numero)
                Else
                    Me.ScontrinoTableAdapter.UpdateScontrinoNewKo(data, CInt(errorCode), errorMessage, CInt(NumeroScontrino))
                End If

                ' On a non-zero code the error is printed. For smartsale the receipt is printed as
                ' well and TxtFile is cleared, so Timer1_Tick will not resend it, and the method
                ' returns before the Select.
                Conf_Stampa()
                StampaErrore(errorMessage, errorCode)
                If operazione = "smartsale" Then
                    PrtOpen.Print()
                    PrtDocumento.Print()
                    PrtDocumento.Print()
                    TxtFile.Text = ""
                    If ServerArmato = 1 Then
                        DeleteScontrino()
                        Thread.Sleep(1000)
                        Timer1.Enabled = True
                    End If
                    Exit Sub
                End If
            End If

            Select Case operazione
                Case "info"
                    ' Only a successful info call advances Numeratore. NumeroScontrino is cleared
                    ' either way, so the next such response inserts a new row.
                    If CInt(errorCode) = 0 Then
                        DataOraServer = JSO.Item("DataOraServer").ToString
                        DataScadenza = JSO.Item("DataScadenza").ToString
                        DocumentiXml = JSO.Item("DocumentiXml").ToString
                        VersioneCanale = JSO.Item("VersioneCanale").ToString
                        contratto = JSO.Item("contratto").ToString
                        denominazione = JSO.Item("denominazione").ToString
                        idFiscale = JSO.Item("idFiscale").ToString
                        indirizzo = JSO.Item("indirizzo").ToString

                        LblDataOraServer.Text = DataOraServer
                        LblDataScadenza.Text = DataScadenza
                        LblDocumentiXml.Text = DocumentiXml
                        LblVersioneCanale.Text = VersioneCanale
                        LblContratto.Text = contratto
                        LblDenominazione.Text = denominazione
                        LblidFiscale.Text = idFiscale
                        Lblindirizzo.Text = indirizzo

                        PnlResponse.Visible = True
                        GrpBoxInfo.Visible = True
                        Numero = Numero + 1
                        Me.ConfiguraTableAdapter.UpdateNumeratore(Numero)
                        LblNumeratore.Text = Numero.ToString
                        TxtRisposta.Text = ""
                    Else
                        MsgBox(errorMessage, , "Gestione eccezioni")
                    End If
                    NumeroScontrino = ""
                    Exit Sub
                Case "smartsale"
                    ' These keys are read after the row was already written with code 0, so a
                    ' response without them leaves that row and then goes to the Catch.
                    Progressivo = JSO.Item("progressivo").ToString
                    totale = JSO.Item("totale").ToString
                    Lblprogressivo.Text = Progressivo
                    Lbldata.Text = data
                    Lbltotale.Text = totale
                    PnlResponse.Visible = True
                    GrpInfo.Visible = True
                    Me.ScontrinoTableAdapter.UpdateScontrinoInvio(errorMessage, data, totale, Progressivo, CInt(errorCode), CInt(NumeroScontrino))
                    BtuCancellaFile.Enabled = True
                    TxtFile.Text = ""
                    TxtScontrino.Text = ""
                    ' DeleteScontrino, the pause and the restart of Timer1 happen only when the
                    ' server is armed. Otherwise the timer stays off after the send.
                    If ServerArmato = 1 Then
                        DeleteScontrino()
                        Thread.Sleep(1000)
                        Timer1.Enabled = True
                    End If

                    Me.TestaScontrinoTableAdapter.UpdateTestaScontrino(Progressivo, data, Numero)
                    If ServerArmato = 1 Then
                        Conf_Stampa()
                        PrtDocumento.Print()
                    End If


                ' These two operations do nothing beyond the shared row write above.
                Case "statodocumento"

                Case "cancelsmartsale"

            End Select
        Catch ex As Exception
            ' The error is printed with code "404", the row gets a fixed message and code "400",
            ' Numeratore is advanced and Timer1 restarts even when ServerArmato is 0. TxtFile is
            ' cleared, so the receipt is not resent.
            StampaErrore(risposta, "404")

            TxtFile.Text = ""
            TxtScontrino.Text = ""
            PrtDocumento.Print()
            If operazione = "smartsale" Then
                DeleteScontrino()
            End If
            data = Now()
            Me.ScontrinoTableAdapter.UpdateScontrinoInvio("Server non Raggiungibile", data, 0, Nothing, "400", NumeroScontrino)
            Me.TestaScontrinoTableAdapter.UpdateTestaScontrino(Nothing, data, Numero)
            Numero = Numero + 1
            Me.ConfiguraTableAdapter.UpdateNumeratore(Numero)
            LblNumeratore.Text = Numero.ToString
            Thread.Sleep(1000)
            Timer1.Enabled = True
        End Try

    End Sub

End Class
