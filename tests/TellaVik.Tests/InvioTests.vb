''' <summary>
''' Covers sending receipts to the service: by hand after disarming, automatically while armed, on
''' rejection, with the service unreachable, and against a local HttpListener that answers once. The
''' tests check the scontrino and TestaScontrino rows, the labels on FrmTellaVik, the counters in
''' configura and the sheets returned by Stampe. The Invii folder shows the outcome. A file sent by
''' hand and accepted stays there, while automatic sending and a failed manual send remove it.
''' InviaAMano builds the shared manual path and takes the service address and password so that
''' single tests can change them.
''' </summary>
Public Class InvioTests
    Inherits Banco

    ''' <summary>
    ''' LetturaTests reads the same four lines as CAFFE 2 × 1.20, CORNETTO 1.50, a 0.15 discount and
    ''' 5.00 in cash, for a total of 3.75.
    ''' </summary>
    Private Shared ReadOnly Vendita() As String = {"""CAFFE""2*120H1R", """CORNETTO""150H2R", "10*1M", "500H1T"}

    ''' <summary>Started, disarmed by hand, the receipt read from the list and sent with BtuInviaFile.</summary>
    Private Function InviaAMano(Optional ByVal servizi As String = Servizio, Optional ByVal chiave As String = Password) As FrmTellaVik
        Configura(servizi, chiave)
        Dim principale = Avvia()
        Clicca(principale.BtuRearmServer)
        Scontrino("xonxoff01.txt", Vendita)
        Clicca(principale.BtuTuttiFile)
        principale.LstFile.SelectedIndex = 0
        Clicca(principale.BtuInviaFile)
        Return principale
    End Function

    <Fact>
    Public Sub InvioManualeMostraLaRisposta()
        Dim principale = InviaAMano()
        Assert.True(principale.PnlResponse.Visible AndAlso principale.GrpInfo.Visible)
        ' The progressive must start with "DCW", the current year and a slash, which is 3 + 4 + 1
        ' = 8 characters.
        Assert.Equal("DCW" & Date.Now.Year & "/", principale.Lblprogressivo.Text.Substring(0, 8))
        Assert.Equal("3.75", principale.Lbltotale.Text)
        ' The receipt row numbered 2 and its TestaScontrino head must carry the same progressive
        ' shown on screen, and the file stays in Invii after acceptance.
        Assert.Equal({principale.Lblprogressivo.Text, "3.75", 0L, "Documento accettato"}, Esegui("SELECT progressivo, totale, errore, risposta FROM scontrino WHERE numero = 2").Single())
        Assert.Equal(principale.Lblprogressivo.Text, Esegui("SELECT Progressivo FROM TestaScontrino WHERE IDScontrino = 2").Single()(0))
        Assert.True(File.Exists(Invii & "xonxoff01.txt"))
        Clicca(principale.BtuResponseChiudi)
        Assert.False(principale.PnlResponse.Visible)
    End Sub

    <Fact>
    Public Sub ServerArmatoInviaIFileUnoDopoLAltro()
        Configura()
        Scontrino("xonxoff01.txt", Vendita)
        Scontrino("xonxoff02.txt", """PIZZA""800H1R", "1000H1T")
        Avvia()
        ' Sending is automatic here, so the test waits, with the longer limit of 60, until the
        ' folder is empty and both rows carry a progressive.
        Attendi(Function() Directory.GetFiles(Invii).Length = 0 AndAlso Esegui("SELECT * FROM scontrino WHERE progressivo IS NOT NULL").Count = 2, 60)
        Assert.Equal({New Object() {"xonxoff01.txt", "3.75"}, New Object() {"xonxoff02.txt", "8.00"}}, Esegui("SELECT descrizione, totale FROM scontrino ORDER BY numero"))
        ' Two documents give four sheets, and the second sheet of each pair holds the items and
        ' amounts written with a decimal comma.
        Dim fogli = Stampe(4)
        Assert.Contains("CAFFE", fogli(1))
        Assert.Contains("TOTALE COMPLESSIVO", fogli(1))
        Assert.Contains("3,75", fogli(1))
        Assert.Contains("PIZZA", fogli(3))
        Assert.Contains("2,00", fogli(3))
    End Sub

    <Fact>
    Public Sub RifiutoStampaLErroreEPassaOltre()
        ' A wrong password makes the service reject the document with error 101. Five sheets are
        ' printed, with the warning on sheet 1 and the items on sheet 4. The file is removed, so
        ' sending moves on and TxtFile is left empty.
        Configura(chiave:="sbagliata")
        Scontrino("xonxoff01.txt", Vendita)
        Dim principale = Avvia()
        Attendi(Function() Not File.Exists(Invii & "xonxoff01.txt"))
        Dim fogli = Stampe(5)
        Assert.Equal({101L, "Credenziali di accesso non valide (apiKey o password)"}, Esegui("SELECT errore, risposta FROM scontrino").Single())
        ' Splitting on the warning and subtracting one counts how often it occurs: three parts
        ' mean two warnings.
        Assert.Equal(2, fogli(1).Split({"ATTENZIONE, INVIO ERRATO"}, StringSplitOptions.None).Length - 1)
        Assert.Contains("Credenziali di accesso", fogli(1))
        Assert.Contains("CAFFE", fogli(4))
        Assert.Equal("", principale.TxtFile.Text)
    End Sub

    <Fact>
    Public Sub ServizioIrraggiungibile()
        ' When the request fails, the row is recorded as "Server non Raggiungibile" with errore
        ' 400. The counter reads 3 on screen and in configura, the file is removed, and the first
        ' of two sheets carries the warning.
        Dim principale = InviaAMano("http://127.0.0.1:9/")
        Assert.Equal({"Server non Raggiungibile", 400L}, Esegui("SELECT risposta, errore FROM scontrino WHERE numero = 2").Single())
        Assert.Equal("3", principale.LblNumeratore.Text)
        Assert.Equal(3L, Esegui("SELECT Numeratore FROM configura").Single()(0))
        Assert.False(File.Exists(Invii & "xonxoff01.txt"))
        Assert.Contains("ATTENZIONE, INVIO ERRATO", Stampe(2)(0))
    End Sub

    <Fact>
    Public Sub AccettatoSenzaDataRegistraLInvio()
        ' The listener answers a single request with errorCode 0, a progressive and a total but no
        ' date field. The test closes it after the send and expects those values stored and the
        ' file kept.
        Dim servizio As New Net.HttpListener()
        servizio.Prefixes.Add("http://127.0.0.1:18766/")
        servizio.Start()
        Task.Run(Sub()
                     Dim contesto = servizio.GetContext()
                     Dim corpo = Text.Encoding.UTF8.GetBytes("{""errorCode"":0,""errorMessage"":""Documento accettato"",""progressivo"":""DCW2026/0009"",""totale"":""3.75""}")
                     contesto.Response.OutputStream.Write(corpo, 0, corpo.Length)
                     contesto.Response.Close()
                 End Sub)
        Dim principale = InviaAMano("http://127.0.0.1:18766/")
        servizio.Close()
        Assert.Equal({"DCW2026/0009", "3.75", 0L, "Documento accettato"}, Esegui("SELECT progressivo, totale, errore, risposta FROM scontrino WHERE numero = 2").Single())
        Assert.Equal("DCW2026/0009", principale.Lblprogressivo.Text)
        Assert.True(File.Exists(Invii & "xonxoff01.txt"))
    End Sub

    <Fact>
    Public Sub InfoMostraIlConto()
        Configura()
        Dim principale = Avvia()
        Clicca(principale.BtuRearmServer)
        ' BtuInfo shows the account panel with name, fiscal id and expiry, and the counter reads 2
        ' both on its label and in configura.
        Clicca(principale.BtuInfo)
        Assert.True(principale.GrpBoxInfo.Visible)
        Assert.Equal("Bar Roma snc", principale.LblDenominazione.Text)
        Assert.Equal("01234567890", principale.LblidFiscale.Text)
        Assert.Equal("2027-12-31", principale.LblDataScadenza.Text)
        Assert.Equal("2", principale.LblNumeratore.Text)
        Assert.Equal(2L, Esegui("SELECT Numeratore FROM configura").Single()(0))
    End Sub

    <Fact>
    Public Sub TempoENumeratoreSalvati()
        Configura()
        Dim principale = Avvia()
        Clicca(principale.BtuRearmServer)
        ' A value of 7 becomes a Timer1 interval of 7000 milliseconds. Both values are then saved
        ' to configura, and each save reports the same message.
        principale.TimerVal.Value = 7
        Clicca(principale.BtuTimer)
        Assert.Equal(7000, principale.Timer1.Interval)
        principale.NumeratoreVal.Value = 40
        Clicca(principale.BtuNumeratore)
        Assert.Equal({7L, 40L}, Esegui("SELECT tempo, numero FROM configura").Single())
        Assert.Equal({"Aggiornamento avvenuto con successo", "Aggiornamento avvenuto con successo"}, Messaggi)
    End Sub

    <Fact>
    Public Sub DopoDisattivaIlDocumentoSeguenteNonSovrascriveIlPrecedente()
        ' The first document is sent automatically. After disarming, a second file is selected in
        ' the list, and its new row must take numero and IDScontrino one above the first while the
        ' first row stays unchanged.
        Configura()
        Scontrino("xonxoff01.txt", """ACQUA""100H1R", "100H1T")
        Dim principale = Avvia()
        Attendi(Function() Not File.Exists(Invii & "xonxoff01.txt"))
        Stampe(2)
        Dim primo = Esegui("SELECT descrizione, progressivo, numero, IDScontrino FROM scontrino").Single()
        Clicca(principale.BtuRearmServer)
        Scontrino("xonxoff02.txt", """CAFFE""120H1R", "120H1T")
        Clicca(principale.BtuTuttiFile)
        principale.LstFile.SelectedItem = "xonxoff02.txt"
        Assert.Equal({primo, New Object() {"xonxoff02.txt", DBNull.Value, CLng(primo(2)) + 1, CLng(primo(3)) + 1}},
                     Esegui("SELECT descrizione, progressivo, numero, IDScontrino FROM scontrino ORDER BY numero"))
    End Sub
End Class
