Public Class LetturaTests
    Inherits Banco

    ''' <summary>The program started by hand: configured, server disarmed, the file read on a click.</summary>
    Private Function Leggi(ByVal nome As String, ParamArray righe() As String) As FrmTellaVik
        Configura()
        Dim principale = Avvia()
        Clicca(principale.BtuRearmServer)
        Scontrino(nome, righe)
        Clicca(principale.BtuTuttiFile)
        Assert.Contains(nome, principale.LstFile.Items.Cast(Of String)())
        principale.LstFile.SelectedItem = nome
        Return principale
    End Function

    <Fact>
    Public Sub ScontrinoConScontoEContanti()
        Dim principale = Leggi("xonxoff01.txt", """CAFFE""2*120H1R", """CORNETTO""150H2R", "10*1M", "500H1T")
        Throw New Exception(principale.TxtFile.Text & vbLf & principale.TxtScontrino.Text)
    End Sub
End Class
