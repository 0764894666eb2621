Imports System.Reflection

Public Class VediInviiTests
    Inherits Banco

    ''' <summary>A document sent through the stand-in, then FrmVediInvii opened and its row clicked and double-clicked.</summary>
    Private Function InviatoEAperto() As FrmVediInvii
        Configura()
        Dim principale = Avvia()
        Clicca(principale.BtuRearmServer)
        Scontrino("xonxoff01.txt", """CAFFE""2*120H1R", """CORNETTO""150H2R", "10*1M", "500H1T")
        Clicca(principale.BtuTuttiFile)
        principale.LstFile.SelectedIndex = 0
        Clicca(principale.BtuInviaFile)
        Clicca(principale.BtuVediInvio)
        Dim vedi As FrmVediInvii = My.MyProject.Forms.FrmVediInvii
        ' OnActivated is raised through this Clicca overload, and the test then waits until the
        ' grid has rows before selecting one.
        Clicca(vedi, "OnActivated")
        Attendi(Function() vedi.DtGridScontrini.Rows.Count > 0)
        vedi.DtGridScontrini.CurrentCell = vedi.DtGridScontrini.Rows(0).Cells(1)
        For Each evento In {"OnCellClick", "OnCellDoubleClick"}
            ' The grid's protected OnCellClick and OnCellDoubleClick are invoked by reflection on
            ' column 1 of row 0, the cell made current above. This loads the details of receipt 2
            ' with status "OK".
            GetType(DataGridView).GetMethod(evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vedi.DtGridScontrini, {New DataGridViewCellEventArgs(1, 0)})
        Next
        Assert.Equal("2", vedi.LblId.Text)
        Assert.True(vedi.PnlDettagli.Visible)
        Assert.Equal("OK", vedi.LblAdE.Text)
        Return vedi
    End Function

    <Fact>
    Public Sub AnnullamentoAccettato()
        Dim vedi = InviatoEAperto()
        Dim progressivo = vedi.TxtProgressivo.Text
        ' Cancelling the accepted document sends the total 3.75 and today's date in yyyy-MM-dd
        ' form. The row is marked annullato with a new DCW progressive that differs from the
        ' original, and the message must end with the original progressive, matched word for word.
        Clicca(vedi.BtuAnnullaInvio)
        Assert.Contains("""totale"":""3.75""", vedi.TxtTracciatoJson.Text)
        Assert.Contains("""data"":""" & Date.Now.ToString("yyyy-MM-dd") & """", vedi.TxtTracciatoJson.Text)
        Assert.Equal("ANN", vedi.LblAdE.Text)
        Dim riga = Esegui("SELECT annullato, progressivoann FROM scontrino WHERE progressivo = ?", progressivo).Single()
        Assert.Equal(True, CBool(riga(0)))
        Assert.StartsWith("DCW", CStr(riga(1)))
        Assert.NotEqual(progressivo, riga(1))
        Assert.Equal("Annullamento eseguito con seuccesso" & progressivo, Messaggi.Last())
    End Sub

    <Fact>
    Public Sub AnnullamentoRifiutato()
        Dim vedi = InviatoEAperto()
        ' A total of 9,99 does not match, so the cancellation is refused. The status stays OK, and
        ' a second row named cancelsmartsale is stored with error 107 and no cancel progressive.
        vedi.TxtTotaleScontrino.Text = "9,99"
        Clicca(vedi.BtuAnnullaInvio)
        Assert.StartsWith("Totale non corrispondente", Messaggi.Last())
        Assert.Equal("OK", vedi.LblAdE.Text)
        Assert.Equal({New Object() {"xonxoff01.txt", 0L, DBNull.Value}, New Object() {"cancelsmartsale", 107L, DBNull.Value}},
                     Esegui("SELECT descrizione, errore, progressivoann FROM scontrino ORDER BY ID"))
        ' Pointing the shared Azioni.services at an address where the request fails gives a
        ' "refused" message and writes no further row.
        Azioni.services = "http://127.0.0.1:9/"
        Clicca(vedi.BtuAnnullaInvio)
        Assert.Contains("refused", Messaggi.Last())
        Assert.Equal("OK", vedi.LblAdE.Text)
        Assert.Equal(2, Esegui("SELECT * FROM scontrino").Count)
    End Sub

    <Fact>
    Public Sub RistampaConPrezziEInvisibili()
        Dim vedi = InviatoEAperto()
        ' The first print shows prices, totals and the progressive. After ChkBoxPrezzoInvisibile
        ' is checked, the second print shows dashes in their place and no 3,75.
        Clicca(vedi.BtuStampa)
        vedi.ChkBoxPrezzoInvisibile.Checked = True
        Clicca(vedi.BtuStampa)
        Dim fogli = Stampe(2)
        For Each testo In {"CAFFE", "CORNETTO", "2,40", "TOTALE COMPLESSIVO", "3,75", "registrato all'agenzia", vedi.TxtProgressivo.Text}
            Assert.Contains(testo, fogli(0))
        Next
        Assert.Contains("CAFFE", fogli(1))
        Assert.Contains("-------", fogli(1))
        Assert.DoesNotContain("3,75", fogli(1))
    End Sub
End Class
