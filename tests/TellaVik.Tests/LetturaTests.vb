Imports System.Reflection

Public Class LetturaTests
    Inherits Banco

    ''' <summary>The program started and disarmed by hand; the file listed and clicked in LstFile.</summary>
    Private Function Leggi(ByVal nome As String, ParamArray righe() As String) As FrmTellaVik
        Configura()
        Dim principale = Avvia()
        Clicca(principale.BtuRearmServer)
        Scontrino(nome, righe)
        Clicca(principale.BtuTuttiFile)
        ' The list must hold only the file just written before it is selected.
        Assert.Equal({nome}, principale.LstFile.Items.Cast(Of String)())
        principale.LstFile.SelectedItem = nome
        Return principale
    End Function

    <Fact>
    Public Sub ScontrinoConDueVenditeScontoEContanti()
        ' Worked total: 2 × 1.20 + 1.50 − 0.15 = 3.75; with 5.00 in cash, the change is 1.25, as
        ' stored in TestaScontrino.
        Dim principale = Leggi("xonxoff01.txt", """CAFFE""2*120H1R", """CORNETTO""150H2R", "10*1M", "500H1T")
        Dim json = principale.TxtFile.Text
        ' Line endings are normalised to CRLF before the test checks that the JSON opens with an
        ' oid starting "TEST".
        Assert.StartsWith("{" & vbCrLf & """oid"":""TEST", json.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf))
        For Each campo In {"""quantità"":""2""", """descrizione"":""CAFFE""", """prezzo"":""1.2""", """codiceIva"":""22""",
                           """descrizione"":""CORNETTO""", """valoresconto"":""0.15""", """codiceIva"":""10""", """pagamentoContante"":""3.75"""}
            Assert.Contains(campo, json)
        Next
        Assert.Contains("CAFFE;120;2;1;", principale.TxtScontrino.Text)
        Assert.Equal("2", principale.LblNumeratore.Text)
        ' Reading a file moves both numero and Numeratore from 1, the value NomeVuotoNonLeggeNulla
        ' sees without a read, to 2. The receipt row keeps the JSON exactly as shown in TxtFile.
        Assert.Equal({2L, 2L}, Esegui("SELECT numero, Numeratore FROM configura").Single())
        Dim scontrino = Esegui("SELECT descrizione, numero, IDScontrino, righeinvio FROM scontrino").Single()
        Assert.Equal({"xonxoff01.txt", 2L, 2L, json}, scontrino)
        ' The discount is stored as its own row with a negative price of −0.15, one tenth of the
        ' CORNETTO's 1.50, and carries the same VAT code 10.
        Assert.Equal({New Object() {"CAFFE", "22", 1.2, 2.4, 2.0}, New Object() {"CORNETTO", "10", 1.5, 1.5, 1.0}, New Object() {"Sconto", "10", -0.15, -0.15, 1.0}},
                     Esegui("SELECT Descrizione, iva, Prezzo, Importo, Quantita FROM RigheScontrino WHERE IDScontrino = 2 ORDER BY ID"))
        Assert.Equal({3.75, 5.0, 1.25}, Esegui("SELECT Totale, Contante, Resto FROM TestaScontrino WHERE IDScontrino = 2").Single())
    End Sub

    <Fact>
    Public Sub PagamentoElettronicoConCodiceLotteria()
        ' An electronic payment of 8 replaces the cash field. The lottery code goes into both the
        ' JSON and TestaScontrino, and the change is 0.
        Dim principale = Leggi("xonxoff02.txt", """PIZZA""800H1R", """ABCD1234""@39F", "800H2T")
        Assert.Contains("""pagamentoElettronico"":""8""", principale.TxtFile.Text)
        Assert.Contains("""codiceLotteria"":""ABCD1234""", principale.TxtFile.Text)
        Assert.DoesNotContain("pagamentoContante", principale.TxtFile.Text)
        Assert.Equal({"ABCD1234", 8.0, 0.0}, Esegui("SELECT Lotteria, Elettronico, Resto FROM TestaScontrino").Single())
    End Sub

    <Fact>
    Public Sub AbbuonoToltoUnaVoltaDalResto()
        Configura()
        ' PANINO 2 × 3.50 plus ACQUA 1.00 is 8.00, and the expected total of 7.50 reflects a 0.50
        ' allowance. The change from 10.00 is 2.50, so the allowance is taken off only once and
        ' not again from the change.
        Scontrino("xonxoff06.txt", """PANINO""2*350H2R", """ACQUA""100H1R", "=50H", "1000H1T")
        Avvia()
        Attendi(Function() Not File.Exists(Invii & "xonxoff06.txt"))
        Assert.Matches("Resto +2,50", Stampe(2)(1))
        Assert.Equal({7.5, 10.0, 2.5}, Esegui("SELECT Totale, Contante, Resto FROM TestaScontrino").Single())
    End Sub

    <Fact>
    Public Sub RigheSenzaHNonBloccanoLaLettura()
        Dim principale As FrmTellaVik = My.MyProject.Forms.FrmTellaVik
        ' JsonCrea runs on a separate task with a five-second wait, so a loop that never ends on
        ' these lines fails the test instead of hanging it. Field 6 of the first result must hold
        ' 50.
        Dim campi = Task.Run(Function() {principale.JsonCrea("=50"), principale.JsonCrea("1T")})
        Assert.True(campi.Wait(5000), "JsonCrea non termina")
        Assert.Equal("50", campi.Result(0).Split(";"c)(6))
    End Sub

    <Fact>
    Public Sub TestoStampaIlPreconto()
        ' This document prints a preconto with its text lines, stores them as RigheScontrino rows
        ' under IDScontrino 2 and is removed from Invii.
        Leggi("xonxoff03.txt", "j", """Tavolo 4 coperti 2"";", """2 Pizze margherita"";")
        Assert.False(File.Exists(Invii & "xonxoff03.txt"))
        Assert.Equal({"Tavolo 4 coperti 2", "2 Pizze margherita"}, Esegui("SELECT Descrizione FROM RigheScontrino WHERE IDScontrino = 2 ORDER BY ID").Select(Function(r) r(0)))
        Dim ricevuta = Stampe(2)(1)
        Assert.Contains("STAMPA PRECONTO", ricevuta)
        Assert.Contains("Tavolo 4 coperti 2", ricevuta)
        Assert.Contains("2 Pizze margherita", ricevuta)
    End Sub

    <Fact>
    Public Sub CassettoApertoSenzaDocumento()
        ' This file is removed with no receipt row written, and one sheet is printed.
        Leggi("xonxoff04.txt", "a")
        Assert.False(File.Exists(Invii & "xonxoff04.txt"))
        Assert.Empty(Esegui("SELECT * FROM scontrino"))
        Stampe(1)
    End Sub

    <Fact>
    Public Sub FatturaLasciataDaParte()
        ' This document is renamed with a "Fatt_" prefix and left in the folder, and no receipt
        ' row is written.
        Leggi("xonxoff05.txt", """LAVORO""10000H1R", "99F", "10000H1T")
        Assert.Equal({Invii & "Fatt_xonxoff05.txt"}, Directory.GetFiles(Invii))
        Assert.Empty(Esegui("SELECT * FROM scontrino"))
    End Sub

    <Fact>
    Public Sub NomeVuotoNonLeggeNulla()
        Configura()
        Dim principale = Avvia()
        ' ReadFile is private, so reflection calls it with an empty name; both counters stay at 1
        ' and no row is written.
        GetType(FrmTellaVik).GetMethod("ReadFile", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(principale, {""})
        Assert.Equal({1L, 1L}, Esegui("SELECT numero, Numeratore FROM configura").Single())
        Assert.Empty(Esegui("SELECT * FROM scontrino"))
    End Sub
End Class
