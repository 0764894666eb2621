' Sends requests to a remote service and returns the reply body as a string, using the module-wide
' settings services, ApiKey and Password, which must be set before InviaDati is called. The URL is
' the base address, then the operation name, key and password as path segments. "info" puts its
' data in the URL; the other operations post it as a form body. Failures never propagate: the
' exception message is returned in place of the reply.
Imports System.IO
Imports System.Net
Imports System.Text

Module Azioni
    Public ApiKey As String = ""
    Public Password As String = ""

    ''' <summary>
    ''' Base URL prefix, joined directly to the operation name, so it needs its own trailing
    ''' separator.
    ''' </summary>
    Public services As String = ""
    Public Percorso As String = ""
    Public PI As String = ""
    Public StringToPrt As String ' dichiarazione variabile globale stringa di stampa
    Public ServerArmato As Integer = 0

    Public idscontrino As Integer = 0
    Public NumeroScontrino As String = ""
    Public J As Integer = 0
    Public IdStampante As Integer = 0

    Public CassettoAperto As Integer = 0


    Public AggiornaGo As Integer = 0

    Public Function InviaDati(ByVal PostData As String, ByVal Operazione As String)
        Dim dataString As String = ""
        Try
            Dim WReq As System.Net.WebRequest
            Dim response As System.Net.WebResponse
            ' An operation not listed leaves dataString empty, so WebRequest.Create throws and its
            ' message is returned.
            Select Case Operazione
                Case "info"
                    ' With services "base/", key "K", password "P" and PostData "x", this gives
                    ' "base/info/K/P/x".
                    dataString = services & Operazione & "/" & ApiKey & "/" & Password & "/" & PostData

                Case "statodocumento"
                    dataString = services & Operazione & "/" & ApiKey & "/" & Password

                Case "smartsale"
                    dataString = services & Operazione & "/" & ApiKey & "/" & Password

                Case "cancelsmartsale"
                    dataString = services & Operazione & "/" & ApiKey & "/" & Password


            End Select

            WReq = WebRequest.Create(dataString)
            If Operazione <> "info" Then
                Dim data As Byte() = Encoding.UTF8.GetBytes(PostData)
                WReq.Method = "POST"
                WReq.ContentType = "application/x-www-form-urlencoded"
                ' Byte count, not character count, because UTF-8 characters can take several
                ' bytes.
                WReq.ContentLength = data.Length
                Using stream = WReq.GetRequestStream()
                    stream.Write(data, 0, data.Length)
                End Using
            End If
            ' An HTTP error status makes GetResponse throw a WebException, so the caller gets its
            ' message instead of a body.
            response = WReq.GetResponse
            Using dataStream As Stream = response.GetResponseStream
                Dim reader As New IO.StreamReader(dataStream)
                Dim responseFromServer As String = reader.ReadToEnd
                Return responseFromServer
            End Using
        Catch exception As Exception
            Return exception.Message
        End Try
    End Function

    'funzione di stampa
    Public Function stampa(ByVal RigaStampa As String)
        Dim stato As String = "OK"
        Return stato
    End Function
End Module
