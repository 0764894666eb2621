Imports System.Reflection
Imports Mono.Data.Sqlite
Imports TellaVik.tellavikdbDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test bench: for each test a new database and receipt folder, fresh default forms, the fiscal
''' service stand-in on 127.0.0.1, message boxes answered as a person would (their texts kept in
''' Messaggi) and the PDFs that the CUPS-PDF queue writes for the prints.
''' </summary>
Public MustInherit Class Banco
    Implements IDisposable

    Public Const Servizio As String = "http://127.0.0.1:18765/"
    Public Const ApiKey As String = "chiave"
    Public Const Password As String = "segreta"
    Private Shared Stub As ServizioStub

    Protected ReadOnly Cartella As String
    Protected ReadOnly Invii As String
    Protected ReadOnly Messaggi As New List(Of String)
    ''' <summary>
    ''' The answer that ChiudiFinestre gives to every message box. A test sets it before the action
    ''' that shows the box.
    ''' </summary>
    Protected Risposta As DialogResult = DialogResult.OK
    Protected Anteprime As Integer = 0
    ''' <summary>
    ''' Counts the timer ticks during which a print preview was seen open. It is never reset, so the
    ''' count carries across previews.
    ''' </summary>
    Private AttesaAnteprima As Integer = 0
    ''' <summary>
    ''' A Windows Forms timer ticks only while the UI thread handles messages: inside
    ''' Application.DoEvents, or inside the message loop of a modal message box. That is why it can
    ''' answer boxes that would otherwise block the test.
    ''' </summary>
    Private ReadOnly Chiudi As New Timer With {.Interval = 100}
    ''' <summary>
    ''' A snapshot of the PDFs that existed before the test. Stampe counts only files that are not
    ''' in it.
    ''' </summary>
    Private ReadOnly PdfPrima As HashSet(Of String)

    Protected Sub New()
        Cartella = Path.Combine(Path.GetTempPath(), "tellavik-" & Guid.NewGuid().ToString("N")) & "/"
        Invii = Cartella & "invii/"
        Directory.CreateDirectory(Invii)
        AppDomain.CurrentDomain.SetData("DataDirectory", Cartella)
        ' The Italian culture makes number and date formatting and parsing follow Italian
        ' conventions, for example a comma as the decimal separator.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        ' The Azioni fields live across tests in the same process, so they are reset here before
        ' each test.
        Azioni.NumeroScontrino = ""
        Azioni.AggiornaGo = 0
        AvviaStub()
        AddHandler Chiudi.Tick, AddressOf ChiudiFinestre
        Chiudi.Start()
        PdfPrima = New HashSet(Of String)(Pdf())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stops the timer before the forms are discarded, so no tick runs against forms that are
        ' being thrown away.
        Chiudi.Stop()
        ChiudiForme()
        Directory.Delete(Cartella, True)
    End Sub

    ''' <summary>Closes the program's forms, as quitting it does; the next Avvia starts it anew.</summary>
    Protected Shared Sub ChiudiForme()
        ' Assigning Nothing to a My.Forms default instance disposes that form. The next read of
        ' the property then creates a new one.
        My.MyProject.Forms.FrmVediInvii = Nothing
        My.MyProject.Forms.FrmConfigura = Nothing
        My.MyProject.Forms.FrmTellaVik = Nothing
    End Sub

    ''' <summary>Restarts the stand-in with its usual account and these options on top.</summary>
    Protected Shared Sub AvviaStub(ParamArray opzioni() As String)
        If Stub IsNot Nothing Then Stub.Ferma()
        Stub = New ServizioStub({"--porta", "18765", "--apikey", ApiKey, "--password", Password, "--denominazione", "Bar Roma snc",
                                 "--indirizzo", "Via Po 1 Roma", "--contratto", "C-42", "--scadenza", "2027-12-31",
                                 "--versione", My.MyProject.Application.Info.Version.ToString()}.Concat(opzioni).ToArray())
        Stub.Avvia()
        For Each indirizzo In {"IndirizzoVersione", "IndirizzoPacchetto", "IndirizzoDownload"}
            My.MySettings.Default(indirizzo) = Servizio & "public/file/aggiornamenti/" & My.MySettings.Default(indirizzo).ToString().Split("/"c).Last()
        Next
    End Sub

    Private Sub ChiudiFinestre(ByVal sender As Object, ByVal e As EventArgs)
        ' Copies OpenForms into a list first, because closing a form changes that collection while
        ' it is being enumerated.
        For Each finestra As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' MessageBoxForm and msgbox_text are the internal names used by Mono's message box. A
            ' box that already has a DialogResult is skipped, so its text is recorded only once.
            If finestra.GetType().Name = "MessageBoxForm" AndAlso finestra.DialogResult = DialogResult.None Then
                Messaggi.Add(CStr(finestra.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(finestra)))
                ' Setting DialogResult on a modal form closes it, and the call that showed the box
                ' returns this value.
                finestra.DialogResult = Risposta
            ElseIf TypeOf finestra Is PrintPreviewDialog AndAlso finestra.Visible Then
                AttesaAnteprima += 1
                ' At 100 ms per tick, a preview stays open for about one second of message
                ' handling before it is closed and counted.
                If AttesaAnteprima Mod 10 = 0 Then
                    Anteprime += 1
                    finestra.Close()
                End If
            End If
        Next
    End Sub

    ''' <summary>Lets the forms run (timers, message boxes) until the condition holds.</summary>
    Protected Shared Sub Attendi(ByVal condizione As Func(Of Boolean), Optional ByVal secondi As Integer = 20)
        ' Polls every 20 ms and handles messages in between, so timers, forms and the message-box
        ' timer all run. The condition is checked once more at the end, so a timeout fails the
        ' test with "tempo scaduto".
        Dim fine As Date = Date.Now.AddSeconds(secondi)
        Do Until condizione() OrElse Date.Now > fine
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(condizione(), "tempo scaduto")
    End Sub

    ''' <summary>The configured settings row, written as FrmTellaVik and FrmConfigura write it.</summary>
    Protected Sub Configura(Optional ByVal servizi As String = Servizio, Optional ByVal chiave As String = Password, Optional ByVal colonne As Integer = 80)
        ' Inserts a row with tempo 5, then sets all rows through the adapter's update methods.
        ' Calling this twice in one test would therefore leave two identical rows.
        Dim configura As New configuraTableAdapter()
        configura.InsertConfigura(5)
        configura.UpdateNumero(1)
        configura.UpdateNumeratore(1)
        configura.StampanteUpdate("46", 80, "PDF", "")
        ' The chiave parameter fills the password, so a test can pass a wrong one. UpdateConfigura
        ' sets percorso to an empty string, and the UPDATE below then replaces it.
        configura.UpdateConfigura("Bar Roma", "01234567890", ApiKey, chiave, servizi, "", "TEST", #12/31/2199#, "Mario", "333", "Bar Roma snc",
                                  "Via Po 1", "00100", "Roma", "RM", "Grazie", "Arrivederci", colonne)
        ' The receipt folder is written directly, with the same value as Invii, so the program
        ' reads receipts from this test's own folder.
        Esegui("UPDATE configura SET percorso = ?", Cartella & "invii/")
    End Sub

    ''' <summary>Opens the main form as the program's start does.</summary>
    Protected Shared Function Avvia() As FrmTellaVik
        ' After ChiudiForme, reading the default instance creates a new form. Show runs its Load
        ' handler, and DoEvents then handles the messages that were queued.
        Dim principale As FrmTellaVik = My.MyProject.Forms.FrmTellaVik
        principale.Show()
        Application.DoEvents()
        Return principale
    End Function

    ''' <summary>A click (or another event: a double click, a window brought to the front) on an enabled control, as a person gives it.</summary>
    Protected Shared Sub Clicca(ByVal controllo As Control, Optional ByVal evento As String = "OnClick")
        ' Fails at once on a disabled control, because a person could not click it.
        Assert.True(controllo.Enabled, controllo.Name & " disattivato")
        ' Events whose name contains "Mouse" get a left-button MouseEventArgs with two clicks at
        ' point (1,1); all others get EventArgs.Empty. The method is looked up by name and exact
        ' argument type, so evento must name a non-public instance method that takes that argument
        ' type.
        Dim argomenti As Object = If(evento.Contains("Mouse"), New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0), EventArgs.Empty)
        controllo.GetType().GetMethod(evento, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {argomenti.GetType()}, Nothing).Invoke(controllo, {argomenti})
        Application.DoEvents()
    End Sub

    Protected Sub Scontrino(ByVal nome As String, ParamArray righe() As String)
        ' Writes a receipt file into the invii folder that Configura set as percorso, one line per
        ' element of righe.
        File.WriteAllLines(Invii & nome, righe)
    End Sub

    ''' <summary>
    ''' Opens its own connection, separate from any adapter, and binds the values as unnamed
    ''' positional parameters, passing Nothing through unchanged. Floating-point results are rounded
    ''' to two decimals: a Single 1.1 that reads back as 1.10000002384186 becomes 1.1, so tests can
    ''' compare exact values.
    ''' </summary>
    Protected Shared Function Esegui(ByVal sql As String, ParamArray valori() As Object) As List(Of Object())
        Dim righe As New List(Of Object())
        Using connessione As New SqliteConnection(My.MySettings.Default.tellavikdbConnectionString)
            connessione.Open()
            Dim comando As New SqliteCommand(sql, connessione)
            For Each valore In valori
                comando.Parameters.Add(New SqliteParameter() With {.Value = valore})
            Next
            Using lettore = comando.ExecuteReader()
                Do While lettore.Read()
                    Dim riga(lettore.FieldCount - 1) As Object
                    lettore.GetValues(riga)
                    For i = 0 To riga.Length - 1
                        If TypeOf riga(i) Is Single OrElse TypeOf riga(i) Is Double Then riga(i) = Math.Round(CDbl(riga(i)), 2)
                    Next
                    righe.Add(riga)
                Loop
            End Using
        End Using
        Return righe
    End Function

    ''' <summary>
    ''' The folder under HOME where the CUPS-PDF queue writes the PDFs.
    ''' </summary>
    Private Shared ReadOnly UscitaPdf As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    Private Shared Function Pdf() As String()
        ' A missing folder counts as one with no PDFs.
        Return If(Directory.Exists(UscitaPdf), Directory.GetFiles(UscitaPdf, "*.pdf"), New String() {})
    End Function

    ''' <summary>Waits for n prints made since the test began; gives their text in print order.</summary>
    Protected Function Stampe(ByVal n As Integer) As List(Of String)
        ' Waits up to 60 seconds for at least n new PDFs, then sorts them by the number after
        ' "job_", numerically, so that job_10 comes after job_9.
        Dim nuovi As Func(Of String()) = Function() Pdf().Where(Function(f) Not PdfPrima.Contains(f)).ToArray()
        Attendi(Function() nuovi().Length >= n, 60)
        Threading.Thread.Sleep(1500)
        Dim testi As New List(Of String)
        For Each documento In nuovi().OrderBy(Function(f) CInt(Text.RegularExpressions.Regex.Match(f, "job_(\d+)").Groups(1).Value))
            ' Runs pdftotext with -layout, writing to standard output. The output is read to the
            ' end before WaitForExit, so a full pipe cannot stall the child process.
            Dim pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & documento & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            testi.Add(pdftotext.StandardOutput.ReadToEnd())
            pdftotext.WaitForExit()
        Next
        ' More new PDFs than n also fails the test, so stray prints are caught.
        Assert.Equal(n, testi.Count)
        Return testi
    End Function
End Class
