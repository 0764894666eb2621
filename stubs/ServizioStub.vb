' STAND-IN (stubs/): stands in for the fiscal web service that TellaVik calls through
' Azioni.InviaDati (info, smartsale, cancelsmartsale under configura.services) and for the update
' server (tellavik.php version text and the TellaVikAgg.zip package). Neither can be had here.
' It listens on 127.0.0.1 and keeps its documents in memory.
' Use: ServizioStub.exe --porta 8765 --apikey K --password P --denominazione "..." --indirizzo "..."
'      --contratto C --scadenza 2027-12-31 --versione 1.0.0.0 --pacchetto TellaVikAgg.zip
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Class ServizioStub
    Private ReadOnly Opzioni As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Documenti As New Dictionary(Of String, Decimal)
    Private ReadOnly Annullati As New HashSet(Of String)
    Private Ultimo As Integer = 0
    Private ReadOnly Listener As New HttpListener()

    Public Sub New(ByVal args() As String)
        For i As Integer = 0 To args.Length - 2 Step 2
            Opzioni(args(i).TrimStart("-"c)) = args(i + 1)
        Next
        Listener.Prefixes.Add("http://127.0.0.1:" & Opzione("porta", "8765") & "/")
    End Sub

    Public Shared Sub Main(ByVal args() As String)
        Dim servizio As New ServizioStub(args)
        servizio.Avvia()
        Console.WriteLine("ServizioStub in ascolto su " & servizio.Listener.Prefixes.First())
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Private Function Opzione(ByVal nome As String, Optional ByVal predefinito As String = "") As String
        Return If(Opzioni.ContainsKey(nome), Opzioni(nome), predefinito)
    End Function

    ''' <summary>Starts answering on a background thread.</summary>
    Public Sub Avvia()
        Listener.Start()
        Dim ciclo As New Threading.Thread(Sub()
                                              Do While Listener.IsListening
                                                  Try
                                                      Rispondi(Listener.GetContext())
                                                  Catch ex As HttpListenerException
                                                      Exit Do
                                                  End Try
                                              Loop
                                          End Sub)
        ciclo.IsBackground = True
        ciclo.Start()
    End Sub

    Public Sub Ferma()
        Listener.Close()
    End Sub

    Private Sub Rispondi(ByVal contesto As HttpListenerContext)
        Dim parti() As String = contesto.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
        Dim corpo As String
        Using lettore As New StreamReader(contesto.Request.InputStream, Encoding.UTF8)
            corpo = lettore.ReadToEnd()
        End Using
        Dim risposta As Byte()
        If parti.Last() = "tellavik.php" Then
            risposta = Encoding.UTF8.GetBytes("Version=" & Opzione("versione"))
        ElseIf parti.Last() = "TellaVikAgg.zip" AndAlso File.Exists(Opzione("pacchetto")) Then
            risposta = File.ReadAllBytes(Opzione("pacchetto"))
        ElseIf parti.Length >= 3 AndAlso {"info", "smartsale", "cancelsmartsale"}.Contains(parti(0)) Then
            Dim esito As JObject
            SyncLock Documenti
                esito = Servizio(parti, corpo)
            End SyncLock
            contesto.Response.ContentType = "application/json"
            risposta = Encoding.UTF8.GetBytes(esito.ToString())
        Else
            contesto.Response.StatusCode = 404
            risposta = Encoding.UTF8.GetBytes("Not Found")
        End If
        contesto.Response.OutputStream.Write(risposta, 0, risposta.Length)
        contesto.Response.Close()
    End Sub

    Private Shared Function Errore(ByVal codice As Integer, ByVal messaggio As String) As JObject
        Return New JObject(New JProperty("errorCode", codice), New JProperty("errorMessage", messaggio))
    End Function

    Private Shared Function Importo(ByVal documento As JObject, ByVal nome As String) As Decimal
        Dim valore As JToken = documento(nome)
        If valore Is Nothing OrElse valore.ToString() = "" Then Return 0
        Return Decimal.Parse(valore.ToString(), Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Function Servizio(ByVal parti() As String, ByVal corpo As String) As JObject
        If parti(1) <> Opzione("apikey") OrElse parti(2) <> Opzione("password") Then
            Return Errore(101, "Credenziali di accesso non valide (apiKey o password)")
        End If
        Dim oggi As String = Date.Now.ToString("yyyy-MM-dd")
        Dim documento As JObject = Nothing
        If parti(0) <> "info" Then
            Try
                documento = JObject.Parse(corpo)
            Catch ex As Exception
                Return Errore(102, "Richiesta non leggibile: " & ex.Message)
            End Try
        End If
        Select Case parti(0)
            Case "info"
                Return New JObject(New JProperty("errorCode", 0), New JProperty("errorMessage", "OK"),
                                   New JProperty("DataOraServer", Date.Now.ToString("yyyy-MM-dd HH:mm:ss")),
                                   New JProperty("DataScadenza", Opzione("scadenza")),
                                   New JProperty("DocumentiXml", Documenti.Count.ToString()),
                                   New JProperty("VersioneCanale", "1.0"),
                                   New JProperty("contratto", Opzione("contratto")),
                                   New JProperty("denominazione", Opzione("denominazione")),
                                   New JProperty("idFiscale", If(parti.Length > 3, parti(3), "")),
                                   New JProperty("indirizzo", Opzione("indirizzo")))
            Case "smartsale"
                Dim righe As JArray = TryCast(documento("dettaglio"), JArray)
                If righe Is Nothing OrElse righe.Count = 0 Then Return Errore(103, "Dettaglio del documento vuoto")
                Dim totale As Decimal = -Importo(documento, "scontoAbbuono")
                For Each riga As JObject In righe
                    totale += Importo(riga, "quantità") * Importo(riga, "prezzo") - Importo(riga, "valoresconto")
                Next
                Dim pagato As Decimal = 0
                For Each pagamento In {"pagamentoContante", "pagamentoElettronico", "pagamentoTicket", "nonRiscossoPrestazioni", "nonRiscossoCredito"}
                    pagato += Importo(documento, pagamento)
                Next
                If pagato < totale Then Return Errore(104, "Pagamenti (" & pagato & ") inferiori al totale (" & totale & ")")
                Dim progressivo As String = Numera()
                Documenti(progressivo) = totale
                Return Accettato("Documento accettato", progressivo, oggi, totale)
            Case Else
                Dim progressivo As String = documento.Value(Of String)("progressivo")
                If progressivo Is Nothing OrElse Not Documenti.ContainsKey(progressivo) Then Return Errore(105, "Documento " & progressivo & " non trovato")
                If Annullati.Contains(progressivo) Then Return Errore(106, "Documento " & progressivo & " già annullato")
                If Importo(documento, "totale") <> Documenti(progressivo) Then Return Errore(107, "Totale non corrispondente al documento " & progressivo)
                Annullati.Add(progressivo)
                Return Accettato("Annullamento accettato", Numera(), oggi, Documenti(progressivo))
        End Select
    End Function

    Private Function Numera() As String
        Ultimo += 1
        Return "DCW" & Date.Now.Year & "/" & Ultimo.ToString("0000")
    End Function

    Private Shared Function Accettato(ByVal messaggio As String, ByVal progressivo As String, ByVal data As String, ByVal totale As Decimal) As JObject
        Dim esito As JObject = Errore(0, messaggio)
        esito.Add("progressivo", progressivo)
        esito.Add("data", data)
        esito.Add("totale", totale.ToString("0.00", Globalization.CultureInfo.InvariantCulture))
        Return esito
    End Function
End Class
