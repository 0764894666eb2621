Imports TellaVik.tellavikdbDataSetTableAdapters

Public Class DatabaseTests
    Inherits Banco

    ''' <summary>
    ''' Checks that SelezioneIva fills the given table and returns its row count. The code "1R"
    ''' yields one row with Iva "22". "9R" returns 0 and leaves the same table empty, so rows from
    ''' the earlier fill do not survive a fill that finds nothing.
    ''' </summary>
    <Fact>
    Public Sub SelezioneIvaTrovaIlRepartoENullAltro()
        Dim dati As New tellavikdbDataSet()
        Dim iva As New CodiciIvaTableAdapter()
        Assert.Equal(1, iva.SelezioneIva(dati.CodiciIva, "1R"))
        Assert.Equal("22", dati.CodiciIva.Single().Iva)
        Assert.Equal(0, iva.SelezioneIva(dati.CodiciIva, "9R"))
        Assert.Empty(dati.CodiciIva)
    End Sub

    ''' <summary>
    ''' Receipt rows 5 and 6 take different updates, and each update must change only the row picked
    ''' by its last argument. UpdateScontrinoAnn picks its row by the progressive "DCW/1" set just
    ''' before it, and row 6 keeps DBNull in every column its KO update does not set.
    ''' </summary>
    <Fact>
    Public Sub GliAggiornamentiToccanoSoloLaLoroRiga()
        Dim scontrino As New scontrinoTableAdapter()
        scontrino.InsertScontrinoNew(5)
        scontrino.InsertScontrinoNew(6)
        scontrino.UpdateScontrino("xonxoff5", Date.Now, Date.Now, "righe", "{}", "TEST1", 50, 5)
        scontrino.UpdateScontrinoNewKo(Date.Now, 101, "rifiutato", 6)
        scontrino.UpdateScontrinoInvio("accettato", Date.Now, "3.75", "DCW/1", 0, 5)
        scontrino.UpdateScontrinoAnn(True, Date.Now, "DCW/2", "DCW/1")
        Assert.Equal({New Object() {5L, "xonxoff5", 50L, "accettato", 0L, "DCW/1", True, "DCW/2"}, New Object() {6L, DBNull.Value, DBNull.Value, "rifiutato", 101L, DBNull.Value, DBNull.Value, DBNull.Value}},
                     Esegui("SELECT numero, descrizione, IDScontrino, risposta, errore, progressivo, annullato, progressivoann FROM scontrino ORDER BY numero"))
        ' TestaScontrino follows the same rule: only IDScontrino 50 receives the progressive, and
        ' 60 keeps its empty string.
        Dim testa As New TestaScontrinoTableAdapter()
        testa.Insert("", 50, 5, 3.75, 3.75, 0, 5, 1.25, "", Date.Now, 0, "", 0)
        testa.Insert("", 60, 6, 8, 8, 0, 10, 2, "", Date.Now, 0, "", 0)
        testa.UpdateTestaScontrino("DCW/1", Date.Now, 50)
        Assert.Equal({New Object() {50L, "DCW/1"}, New Object() {60L, ""}}, Esegui("SELECT IDScontrino, Progressivo FROM TestaScontrino ORDER BY IDScontrino"))
    End Sub
End Class
